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
End Module
