Imports MyControls

Public Class TextInputboxTests
    ''' <summary>
    ''' Builds an autovalidating box and appends each error status it reports to got, so tests can
    ''' count status transitions.
    ''' </summary>
    Private Function Box(ByVal got As List(Of Boolean)) As TextInputbox
        Dim b As New TextInputbox With {.Autovalidate = True}
        AddHandler b.ErrorStatusChanged, Sub(s, bError) got.Add(bError)
        Return b
    End Function

    <Fact>
    Sub Autovalidate_ChecksTheDatatypePatternOnEveryChange()
        Dim got As New List(Of Boolean)
        Dim b = Box(got)
        Dim values As New List(Of String)
        AddHandler b.TextValueChanged, Sub(s, e) values.Add(s.Text)
        Using f As Form = Host(b)
            b.datatype = Globals.DataTypes.UnsignedInt8
            ' 255 fits UnsignedInt8; 256 then moves the box into error and paints ErrorBackColor.
            b.Text = "255"
            b.Text = "256"
            Assert.True(b.isError)
            Assert.Equal(b.ErrorBackColor, b.BackColor)
            ' 300 keeps the box in error, and the test expects no second True event, so
            ' ErrorStatusChanged is expected only when the status flips; 0 clears it.
            b.Text = "300"
            b.Text = "0"
            Assert.False(b.isError)
            Assert.Equal(b.NormalBackColor, b.BackColor)
        End Using
        Assert.Equal({True, False}, got)
        ' TextValueChanged, unlike ErrorStatusChanged, is expected for every assignment, valid or
        ' not.
        Assert.Equal({"255", "256", "300", "0"}, values)
    End Sub

    <Fact>
    Sub ValidateData_RegExExtendedChecksAndMaxLength()
        Dim b As New TextInputbox
        Using f As Form = Host(b)
            Dim check = Function(text As String) As Boolean
                            b.Text = text
                          Return b.ValidateData()
                        End Function
            b.RegExCheck = "^[a-c]+$"
            Assert.True(check("abc"))
            Assert.False(check("abd"))
            ' The pattern needs at least one letter, so empty text fails until EmptyIsOkay admits
            ' it; a single space is still rejected.
            Assert.False(check(""))
            b.ValueExtendedCheck = Globals.ExtendedCheck.EmptyIsOkay
            Assert.True(check(""))
            Assert.False(check(" "))
            ' With the pattern cleared, only the extended check decides the following cases.
            b.RegExCheck = ""
            ' GetTempFileName creates the file, so it exists on disk for FileExistsRequirement.
            Dim file = IO.Path.GetTempFileName()
            b.ValueExtendedCheck = Globals.ExtendedCheck.FileExistsRequirement
            Assert.True(check(file))
            Assert.False(check(file & ".missing"))
            b.ValueExtendedCheck = Globals.ExtendedCheck.ParentDirectoryExists
            Assert.True(check(IO.Path.Combine(IO.Path.GetTempPath(), "new.txt")))
            ' The parent here is the ".missing" path, which was never created.
            Assert.False(check(IO.Path.Combine(file & ".missing", "new.txt")))
            b.ValueExtendedCheck = Globals.ExtendedCheck.DirectoryExists
            Assert.True(check(IO.Path.GetTempPath()))
            ' An existing file is not accepted as a directory.
            Assert.False(check(file))
            b.ValueExtendedCheck = Globals.ExtendedCheck.NoZero
            Assert.True(check("2.5"))
            Assert.False(check("0.0"))
            ' Non-numeric text fails NoZero just as a zero value does.
            Assert.False(check("zero"))
            b.ValueExtendedCheck = Globals.ExtendedCheck.None
            b.MaxLength = 3
            Assert.True(check("123"))
            ' Text set in code is expected to be rejected by ValidateData once it is longer than
            ' MaxLength.
            Assert.False(check("1234"))
        End Using
    End Sub

    <Fact>
    Sub Datatypes_StandAtTheirPatterns()
        Dim b As New TextInputbox
        ' Sets the datatype before the text so that validation runs against the new pattern.
        Dim accepts = Function(t As Globals.DataTypes, text As String) As Boolean
                          b.datatype = t
                          b.Text = text
                          Return b.ValidateData()
                      End Function
        Using f As Form = Host(b)
            Assert.True(accepts(Globals.DataTypes.Double, "-1.5"))
            Assert.False(accepts(Globals.DataTypes.UnsignedLong, "-1.5"))
            Assert.True(accepts(Globals.DataTypes.SignedInteger, "-15"))
            Assert.False(accepts(Globals.DataTypes.SignedInteger16, "360"))
            Assert.True(accepts(Globals.DataTypes.SingleFloat, "0.25"))
            ' SignedByte is expected to reject 200 and 150 but accept 100.
            Assert.False(accepts(Globals.DataTypes.SignedByte, "200"))
            Assert.False(accepts(Globals.DataTypes.SignedByte, "150"))
            Assert.True(accepts(Globals.DataTypes.SignedByte, "100"))
            Assert.False(accepts(Globals.DataTypes.VelociraptorFileSave, "a|b"))
            ' After VelociraptorFileSave was selected, BaseType is expected to report String.
            Assert.Equal(TypeCode.String, b.BaseType)
            Assert.True(accepts(Globals.DataTypes.ObjectType, "anything"))
            ' The custom pattern stays set while the datatype changes, and "y" is expected to
            ' fail.
            b.RegExCheck = "^x$"
            Assert.False(accepts(Globals.DataTypes.SignedLong, "y"))
        End Using
    End Sub
End Class
