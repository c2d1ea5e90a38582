Option Compare Text
#Region "imports" 
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Data
Imports System.Text
Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports System.Type
Imports System.IO
#End Region
''' <summary>
'''     Advanced Textbox control used for GUI Text manipulation/validation and formating (used mainly for input with property grids)
''' </summary>
''' <remarks>
''' </remarks>
''' 
<Serializable(), ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\AnyTextBox.bmp")> _
Partial Public Class TextInputbox
    Inherits TextBox

#Region "Declarations" 
    ''' <summary>
    '''      Sets the DataType Constraint. 
    ''' </summary>
    ''' <remarks>Use this for straight-forward expressions. For complex checks use the RegEx expression (RegExCheck)</remarks> 
    Private m_DefaultValue As Object
    Private m_DefaultValueStr As String
    ''' <summary>
    '''     Sets the RegEx Constraint. 
    ''' </summary>
    ''' <remarks>It is an expression meant to define what is okay or not okay</remarks>
    Private m_RegExCheck As String
    ''' <summary>
    '''     Sets the Extended Constraint 
    ''' </summary>
    ''' <remarks> Use this to check for Files, Directories, File Overwrites</remarks>
    Private m_ExtendedCheck As Globals.ExtendedCheck
    ''' <summary>
    '''     Color used when cell is not in error (default = gray)
    ''' </summary>
    Private m_NormalBackColor As Color
    ''' <summary>
    '''     Color used when cell is in error (default = red))
    ''' </summary>
    Private m_ErrorBackColor As Color
    ''' <summary>
    '''     Color used when cell is not in error (default = gray)
    ''' </summary>
    Private m_NormalForeColor As Color
    ''' <summary>
    '''     Color used when cell is in error (default = red)
    ''' </summary>
    Private m_ErrorForeColor As Color
    ''' <summary>
    ''' Indicates the error state and is also used to change the error status after a new value has been typed in.
    ''' </summary>
    ''' <remarks>The state is maintained in the Text property. Default = false.</remarks>
    Private m_Error As Boolean
    ''' <summary>
    ''' Holds the last error state that was reported, so ErrorStatusChanged fires only when the
    ''' state flips and not on every validation.
    ''' </summary>
    Private m_OldError As Boolean
    ''' <summary>
    '''     Sets whether the Data-constraints must be checked automatically
    ''' </summary>
    ''' <remarks>You can also force the data-check manually via your own triggers</remarks>
    Private m_Autovalidate As Boolean
    ''' <summary>
    '''     Used to identify the right Regex Expression
    ''' </summary>
    ''' <remarks></remarks>
    Private m_RegExVerify As String()
    ''' <summary>
    '''     Used to determine to datatype to be used during editing
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DataType As Globals.DataTypes
    ''' <summary>
    '''     Used to determine to basetype convertions to be used
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BaseType As TypeCode

    ''' <summary>
    ''' These back the custom events. They are created in the constructor before
    ''' InitializeComponent, which sets Text and so raises TextValueChanged through these lists.
    ''' </summary>
    Private eventshandlers As ArrayList
    Private ValueChangeeventshandlers As ArrayList
#End Region

#Region "Events" 
    Public Delegate Sub ErrorValue(ByVal myself As Object, ByVal bError As Boolean)
    Public Delegate Sub ValueChange(ByVal myself As Object, ByVal e As EventArgs)

    ''' <summary>
    '''     Signifies whether an Error has been detected or not. 
    ''' </summary>
    ''' <remarks>Could be used for example simply enable or disable the OK button</remarks>
    Public Custom Event ErrorStatusChanged As ErrorValue
        AddHandler(ByVal value As ErrorValue)
            ' ArrayList accepts duplicates, so a handler added twice is invoked twice per
            ' raise, and one removal drops only one copy.
            eventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As ErrorValue)
            eventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal bError As Boolean)
            ' Handlers run in the order they were added, and Me is always passed as the
            ' sender. The loop runs over a copy, so a handler may add or remove handlers.
            For Each handler As ErrorValue In eventshandlers.ToArray()
                handler.Invoke(Me, bError)
            Next
        End RaiseEvent
    End Event
    ''' <summary>
    '''     Signifies that a value change has been detected
    ''' </summary>
    ''' <remarks></remarks>
    Public Custom Event TextValueChanged As ValueChange
        AddHandler(ByVal value As ValueChange)
            ValueChangeeventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As ValueChange)
            ValueChangeeventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal e As EventArgs)
            For Each handler As ValueChange In ValueChangeeventshandlers.ToArray()
                ' e is always Nothing, so handlers must not read it.
                handler.Invoke(Me, Nothing)
            Next
        End RaiseEvent
    End Event
#End Region

#Region "Properties" 

#Region "Data"
    ''' <summary>
    '''     Sets the DataType Constraint. 
    ''' </summary>
    ''' <remarks>Use this for straight-forward expressions. For complex checks use the RegEx expression (RegExCheck)</remarks> 
    <Category("Behavior")> _
    Public Property DefaultValue As Object
        Get
            Return Me.m_DefaultValue
        End Get
        Set(ByVal value As Object)
            Me.m_DefaultValue = value
        End Set
    End Property


    ''' <summary>
    '''     Sets the RegEx Constraint. 
    ''' </summary>
    ''' <remarks>It is an expression meant to define what is okay or not okay</remarks>
    <Category("Format")> _
    Public Property RegExCheck As String
        Get
            Return Me.m_RegExCheck
        End Get
        Set(ByVal value As String)
            Me.m_RegExCheck = value
        End Set
    End Property
    ''' <summary>
    '''     Sets the datatype and corresponding Regex Constraint which will be used when validating the input. 
    ''' </summary>
    ''' <remarks>Use this for straight-forward expressions. For complex checks use the RegEx expression (RegExCheck)</remarks> 
    <Category("Format")> _
    Public Property datatype() As Globals.DataTypes
        Get
            Return Me.m_DataType
        End Get
        Set(ByVal value As Globals.DataTypes)
            Me.m_DataType = value
            Try
                ' The enum value is used as an index into m_RegExVerify, so the order of that
                ' array must match the order of DataTypes. An index outside the array is
                ' caught and keeps the previous RegExCheck. Setting datatype overwrites any
                ' custom RegExCheck, so a custom pattern must be assigned after datatype.
                RegExCheck = m_RegExVerify(CInt(m_DataType))
            Catch ex As Exception
                'Do nothing
            End Try
            ' Data types without a case here keep whatever BaseType was set before.
            Select Case m_DataType
                Case Globals.DataTypes.ObjectType
                    BaseType = TypeCode.Object
                Case Globals.DataTypes.Double
                    BaseType = TypeCode.Double
                Case Globals.DataTypes.Int8
                    BaseType = TypeCode.Byte
                Case Globals.DataTypes.VelociraptorFileOpen
                    BaseType = TypeCode.String
                Case Globals.DataTypes.VelociraptorFileSave
                    BaseType = TypeCode.String
                Case Globals.DataTypes.DirectoryType
                    BaseType = TypeCode.String
                Case Globals.DataTypes.SingleFloat
                    BaseType = TypeCode.Double
                Case Globals.DataTypes.UnsignedInt8
                    BaseType = TypeCode.Byte
                Case Globals.DataTypes.SignedInteger16
                    BaseType = TypeCode.Int64
                Case Globals.DataTypes.SignedByte
                    BaseType = TypeCode.Double
                Case Globals.DataTypes.SignedInteger
                    BaseType = TypeCode.Int64

                Case Globals.DataTypes.SingleFloatNotZero
                    BaseType = TypeCode.Double
            End Select

        End Set
    End Property

    ''' <summary>
    '''     Sets the datatype and corresponding Regex Constraint which will be used when validating
    '''     the input. 
    ''' </summary>
    ''' <remarks>Use this for straight-forward expressions. For complex checks use the RegEx expression (RegExCheck)</remarks> 
    <Category("Format")> _
    Public Property BaseType As TypeCode
        Get
            Return Me.m_BaseType
        End Get
        Set(ByVal value As TypeCode)
            Me.m_BaseType = value
        End Set
    End Property

    ''' <summary>
    '''     Sets the Extended Constraint 
    ''' </summary>
    ''' <remarks> Use this to check for Files, Directories, File Overwrites</remarks>
    <Category("Behavior")> _
    Public Property ValueExtendedCheck As Globals.ExtendedCheck
        Get
            Return Me.m_ExtendedCheck
        End Get
        Set(ByVal value As Globals.ExtendedCheck)
            Me.m_ExtendedCheck = value
        End Set
    End Property
    ''' <summary>
    '''     Sets whether the Data-constraints must be checked automatically
    ''' </summary>
    ''' <remarks>You can also force the data-check manually via your own triggers</remarks>
    <Category("Behavior")> _
    Public Property Autovalidate As Boolean
        Get
            Return Me.m_Autovalidate
        End Get
        Set(ByVal value As Boolean)
            Me.m_Autovalidate = value
        End Set
    End Property
#End Region

#Region "Appearance" 

    ''' <summary>
    '''     Color used when cell is not in error (default = gray)
    ''' </summary>
    <Category("Appearance")> _
    Public Property NormalBackColor As Color
        Get
            Return Me.m_NormalBackColor
        End Get
        Set(ByVal value As Color)
            Me.m_NormalBackColor = value
        End Set
    End Property
    ''' <summary>
    '''     Color used when cell is in error (default = red))
    ''' </summary>
    <Category("Appearance")> _
    Public Property ErrorBackColor As Color
        Get
            Return Me.m_ErrorBackColor
        End Get
        Set(ByVal value As Color)
            Me.m_ErrorBackColor = value
        End Set
    End Property
    ''' <summary>
    '''     Color used when cell is not in error (default = gray)
    ''' </summary>
    <Category("Appearance")> _
    Public Property NormalForeColor As Color
        Get
            Return Me.m_NormalForeColor
        End Get
        Set(ByVal value As Color)
            Me.m_NormalForeColor = value
        End Set
    End Property
    ''' <summary>
    '''     Color used when cell is in error (default = red)
    ''' </summary>
    <Category("Appearance")> _
    Public Property ErrorForeColor As Color
        Get
            Return Me.m_ErrorForeColor
        End Get
        Set(ByVal value As Color)
            Me.m_ErrorForeColor = value
        End Set
    End Property
    ''' <summary>
    ''' Indicates the error state and is also used to change the error status after a new value has been typed in.
    ''' </summary>
    ''' <remarks>The state is maintained in the Text property. Default = false.</remarks>
    <Category("Behavior")> _
    Public Property isError As Boolean
        Get
            Return Me.m_Error
        End Get
        Set(ByVal value As Boolean)
            ' The state and the event are updated even when the box is disabled. Only the
            ' colour change is skipped, so a disabled box keeps its current colours.
            m_Error = value
            ' Set the new back color.
            ' Make sure the cell is available for error changes. 
            If m_Error Then
                If Me.Enabled Then
                    Me.BackColor = Me.ErrorBackColor
                    Me.ForeColor = Me.ErrorForeColor
                End If
            Else
                If Me.Enabled Then
                    Me.BackColor = Me.NormalBackColor
                    Me.ForeColor = Me.NormalForeColor
                End If
            End If
            ' Compared against the last reported state, so assigning the same value twice
            ' raises the event only once.
            If m_OldError <> m_Error Then
                RaiseEvent ErrorStatusChanged(Me, m_Error)
            End If
            m_OldError = m_Error


        End Set
    End Property

#End Region

#End Region

#Region "Methods" 
    ''' <summary>
    '''      Constructor for the Control
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        Me.m_DefaultValue = 0.0
        Me.m_DefaultValueStr = "0.0"
        Me.m_RegExCheck = ""
        Me.m_ExtendedCheck = Globals.ExtendedCheck.None
        ' Captures the stock TextBox colours so that clearing an error restores them.
        Me.m_NormalBackColor = Me.BackColor
        Me.m_ErrorBackColor = System.Drawing.Color.IndianRed
        Me.m_NormalForeColor = Me.ForeColor
        Me.m_ErrorForeColor = System.Drawing.Color.White
        Me.m_Error = False
        Me.m_OldError = False
        Me.m_Autovalidate = False
        ' Indexed by the DataTypes value; see the datatype setter. As examples, pattern 0
        ' accepts "-1.5", "+.5" and "3."; pattern 4 accepts whole numbers from 0 to 359;
        ' pattern 5 accepts 0 to 255; pattern 6 accepts "1", "1.00", "0.25" and ".5"; pattern 7
        ' accepts whole numbers from 0 to 100.
        Me.m_RegExVerify = New String() {"^(([+-]?\d+(\.\d*)?)|([+-]?(\d*\.)?\d+))$", _
                                        "^((\d+(\.\d*)?)|((\d*\.)?\d+))$", _
                                        "^[-+]?\b\d+\b$", _
                                        "^(?<!\S)\d+(?!\S)$", _
                                        "^((3[0-5][0-9])|(2[0-9][0-9])|(1[0-9][0-9])|([0-9][0-9])|([0-9]))$", _
                                        "^((2[5][0-5])|(2[0-4][0-9])|(1[0-9][0-9])|(1[0-9][0-9])|([0-9][0-9])|([0-9]))$", _
                                        "^((1)|(1\.0+)|(((0\.)|(\.))\d*))$", _
                                        "^((100)|([0-9][0-9])|([0-9]))$", _
                                        "^[^/?*<>|]+$", _
                                        "^[^/?*<>|]+$", _
                                        "^[^/?*<>|]+$", _
                                        "^.*$"}


        ' Assigning the field bypasses the datatype setter. RegExCheck therefore stays empty
        ' and BaseType keeps its default TypeCode.Empty until datatype is assigned.
        Me.m_DataType = Globals.DataTypes.SignedLong
        Me.eventshandlers = New ArrayList
        Me.ValueChangeeventshandlers = New ArrayList
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.m_OldError = Me.m_Error
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: pattern, then extended check, then length. Each stage
    ''' runs only if the earlier stages passed. Besides returning the result, this updates the
    ''' colours, the error state and the event, and it moves focus into the box on failure.
    ''' </summary>
    Public Function ValidateData() As Boolean
        Dim retval As Boolean = True
        ' An empty pattern skips the pattern stage entirely. The Regex is rebuilt on every
        ' call, so a changed RegExCheck takes effect on the next validation.
        If Not m_RegExCheck = "" Then
            Dim InputCheck As New System.Text.RegularExpressions.Regex(m_RegExCheck)
            If Not InputCheck.IsMatch(Me.Text) Then
                Select Case m_ExtendedCheck
                    ' Only a truly empty string is excused; whitespace-only text still fails
                    ' the pattern.
                    Case Globals.ExtendedCheck.EmptyIsOkay
                        If Me.Text = "" Then
                            retval = True
                        Else
                            retval = False
                        End If
                    Case Else
                        retval = False
                End Select
            End If
        End If
        If retval Then
            Select Case m_ExtendedCheck
                Case Globals.ExtendedCheck.FileExistsRequirement
                    ' Whitespace-only text fails even if a file with that name could be
                    ' resolved.
                    If Not IO.File.Exists(Me.Text) Or Trim(Me.Text) = "" Then
                        retval = False
                    End If
                Case Globals.ExtendedCheck.ParentDirectoryExists
                    Try
                        ' Any exception while resolving the parent path, such as an invalid
                        ' path, counts as a failed check.
                        If Not IO.Directory.Exists(My.Computer.FileSystem.GetParentPath(Me.Text)) Then
                            retval = False
                        End If
                    Catch ex As Exception
                        retval = False
                    End Try
                Case Globals.ExtendedCheck.DirectoryExists
                    If Not IO.Directory.Exists(Me.Text) Then
                        retval = False
                    End If
                Case Globals.ExtendedCheck.NotZeroRequirement
                    Try
                        ' CDbl parses in the current culture. Text that does not parse counts
                        ' as failure, as do "0", "0.0" and "-0".
                        If CDbl(Me.Text) = 0.0 Then
                            retval = False
                        End If

                    Catch ex As Exception
                        retval = False
                    End Try
                Case Else

            End Select
        End If
        ' Do length check.
        If retval Then

            ' TextBox limits only typed input to MaxLength, so Text assigned from code can
            ' exceed it and is caught here.
            If Me.Text.Length > Me.MaxLength Then
                retval = False
            End If

        End If
        ' When the box is disabled, neither colours nor error state change, but the result is
        ' still returned.
        If Not retval Then
            If Me.Enabled Then
                Me.BackColor = Me.ErrorBackColor
                Me.ForeColor = Me.ErrorForeColor
                m_Error = True
                If m_OldError <> m_Error Then
                    RaiseEvent ErrorStatusChanged(Me, m_Error)
                    m_OldError = m_Error
                End If
                ' With Autovalidate on, every failing keystroke pulls focus back here, so the
                ' user cannot leave a box that holds invalid text.
                Me.Focus()
            End If
        Else
            If Me.Enabled Then
                Me.ForeColor = Me.NormalForeColor
                Me.BackColor = Me.NormalBackColor
                m_Error = False
                If m_OldError <> m_Error Then
                    RaiseEvent ErrorStatusChanged(Me, m_Error)
                    m_OldError = m_Error
                End If
            End If
        End If
        Return retval
    End Function

    ''' <summary>
    ''' TextValueChanged is raised even when validation fails, so listeners should check isError
    ''' before using Text.
    ''' </summary>
    Private Sub EvaluateData(ByVal sender As Object, ByVal e As EventArgs) Handles Me.TextChanged
        If m_Autovalidate Then
            ValidateData()
        End If
        ' No automatic value check... Just generate data
        RaiseEvent TextValueChanged(Me, Nothing)

    End Sub
    ''' <summary>
    ''' On every key down or key up, the data is evaluated again.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InpKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, Me.KeyUp
        ' KeyDown, KeyUp and TextChanged all lead here. One keystroke that changes the text
        ' validates and raises TextValueChanged up to three times, and a key that changes
        ' nothing, such as an arrow, still triggers it twice.
        EvaluateData(sender, e)
    End Sub
#End Region

End Class
