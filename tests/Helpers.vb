<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Puts a control on a shown form, as a host does, and pumps its messages.</summary>
Module Helpers
    Function Host(ByVal c As Control) As Form
        Dim f As New Form
        f.Controls.Add(c)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Pumps messages until done() is true or ms milliseconds have passed.</summary>
    Function PumpUntil(ByVal done As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim limit As Date = Now.AddMilliseconds(ms)
        While Not done() AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return done()
    End Function

    ' A named part of a control, found by name as UI automation would.
    Function Part(ByVal c As Control, ByVal name As String) As Object
        Return c.Controls.Find(name, True)(0)
    End Function

    ' Clicks a control the way the mouse does, through its OnClick.
    Sub Click(ByVal c As Control)
        Fire(c, "OnClick", EventArgs.Empty)
    End Sub

    ' Raises a mouse or keyboard event on a control through its protected On... method.
    Sub Fire(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ' Runs action, answering each modal dialog it opens with result, after running choose if given;
    ' returns the last dialog answered.
    Function Answering(ByVal result As DialogResult, ByVal action As Action, Optional ByVal choose As Action = Nothing) As Form
        Dim answered As Form = Nothing
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each d As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If d.Modal Then
                                            answered = d
                                            If choose IsNot Nothing Then choose()
                                            d.DialogResult = result
                                        End If
                                    Next
                                End Sub
        answer.Start()
        action()
        answer.Stop()
        Return answered
    End Function
End Module
