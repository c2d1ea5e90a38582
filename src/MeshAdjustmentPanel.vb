' A user control that hosts the mesh transformation buttons and receives its service objects
' through properties: object info, matrix builder, messaging, mesh manipulator, rippler and
' cloner. Each service setter stores the object and switches a small indicator picture between the
' tinycheckon and tinycheckoff images. The manipulator, rippler and cloner setters also route
' their TransformationStarted, TransformationCompleted and TransformationError events to
' TransStarted, TransFinished and TransError, and load the service's settings into the panel. The
' constructor builds the layout, the hover button list and six enable/disable rows, and sets
' m_Loading, which MeshAdj_Load clears once it has enabled the buttons whose inputs are valid.
' Option Compare Text makes every string comparison in the file case-insensitive.
Option Compare Text

Partial Public Class MeshAdjustmentPanel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents btnMatrixReset As System.Windows.Forms.Button
    ''' <summary>
    ''' The six imgInterface pictures are status indicators; each service property setter below sets
    ''' its picture to tinycheckon or tinycheckoff.
    ''' </summary>
    Friend WithEvents imgInterfaceMessenger As System.Windows.Forms.PictureBox
    Friend WithEvents imgInterFaceCloner As System.Windows.Forms.PictureBox
    Friend WithEvents imgInterfaceRippler As System.Windows.Forms.PictureBox
    Friend WithEvents imgInterfaceMeshManipulator As System.Windows.Forms.PictureBox
    Friend WithEvents imgInterfaceMatrixBuilder As System.Windows.Forms.PictureBox
    Friend WithEvents imgInterfaceObjectInfo As System.Windows.Forms.PictureBox
    Private WithEvents m_ToolTip As System.Windows.Forms.ToolTip = New System.Windows.Forms.ToolTip()

    <System.ComponentModel.Category("Behavior")> _
    Public Property HelpKeyword() As String
        Get
            Return m_HelpKeyword
        End Get
        Set(ByVal Value As String)
            ' Under Option Compare Text this comparison ignores case, so a new value that differs
            ' only in case is not stored and the button visibility is not recomputed.
            If Value <> Me.m_HelpKeyword Then
                Me.m_HelpKeyword = Value

                'this way we will "allow" context help provider to do its stuff without needing to add the help provider to the control!
                If Me.m_HelpKeyword <> "" And Me.m_HelpNamespace <> "" Then
                    btnAdjObjHelp.Visible = True
                Else
                    btnAdjObjHelp.Visible = False
                End If

            End If
        End Set
    End Property
    <System.ComponentModel.Category("Behavior")> _
    Public Property HelpNamespace() As String
        Get
            Return Me.m_HelpNamespace
        End Get
        Set(ByVal Value As String)
            If Me.m_HelpNamespace <> Value Then
                Me.m_HelpNamespace = Value
                ' The namespace is passed on to HelpProvider1, while the keyword is only kept in
                ' the field.
                Me.HelpProvider1.HelpNamespace = Value
                ' Same visibility rule as the HelpKeyword setter, written as one Boolean
                ' expression.
                btnAdjObjHelp.Visible = Me.m_HelpKeyword <> "" And Me.m_HelpNamespace <> ""
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Appearance")> _
   Public Property PanelHeight() As Integer
        Get
            Return pObjAdj.Height
        End Get
        Set(ByVal Value As Integer)
            ' The early exit compares against pObjAdj only, so when pObjAdj already has the value,
            ' Me.Height is left as it is even if it differs.
            If Value = pObjAdj.Height Then Exit Property
            pObjAdj.Height = Value
            Me.Height = Value
        End Set
    End Property

    Private m_ButtonsDisabled As Boolean = False
    <System.ComponentModel.Category("Appearance")> _
    Public ReadOnly Property ButtonsDisabled() As Boolean
        Get
            Return m_ButtonsDisabled
        End Get
    End Property


    Private m_SingleTransformMode As Boolean = True
    <System.ComponentModel.Category("Appearance")> _
    Public Property SingleTransformMode() As Boolean

        Get
            Return m_SingleTransformMode
        End Get
        Set(ByVal value As Boolean)
            ' Exiting when the value is unchanged avoids rewriting bSingleTransform.Checked;
            ' otherwise the flag and the checkbox are kept equal.
            If m_SingleTransformMode = value Then Exit Property
            m_SingleTransformMode = value
            bSingleTransform.Checked = m_SingleTransformMode

        End Set
    End Property
    <System.ComponentModel.Category("Data")> _
    <CLSCompliant(False)> _
    Public Property ObjectInfo() As VOBJLibInterfaces.IObjectInfo
        Get
            Return objinfo
        End Get
        Set(ByVal value As VOBJLibInterfaces.IObjectInfo)

            ' Both branches assign value, so objinfo always ends up holding the new value, Nothing
            ' included.
            If objinfo Is Nothing Then
                objinfo = value
            ElseIf Not Object.Equals(objinfo, value) Then
                objinfo = value
            End If

            If Not objinfo Is Nothing Then
                Try
                    ' Reading FX acts as a probe of the object: if the property throws, the Catch
                    ' shows the off indicator instead of letting the exception leave the setter.
                    If objinfo.FX <> "" Then
                        'nothing
                    End If
                    imgInterfaceObjectInfo.Image = tinycheckon.Image
                Catch ex As Exception
                    imgInterfaceObjectInfo.Image = tinycheckoff.Image
                End Try
            Else
                imgInterfaceObjectInfo.Image = tinycheckoff.Image
            End If

        End Set
    End Property
    <CLSCompliant(False)> _
    <System.ComponentModel.Category("Behavior")> _
    Public Property TransformationMatrixBuilder() As VOBJLibInterfaces.IMatrixBuilder
        Get
            Return matrixbuilder
        End Get
        Set(ByVal value As VOBJLibInterfaces.IMatrixBuilder)
            If matrixbuilder Is Nothing Then
                matrixbuilder = value
            ElseIf Not Object.Equals(matrixbuilder, value) Then
                matrixbuilder = value
            End If

            If Not matrixbuilder Is Nothing Then
                Try
                    ' Assigning the builder resets its Scale to the unit vector (1,1,1). If
                    ' BuildVector or the assignment throws, the builder stays stored but its
                    ' indicator shows off.
                    matrixbuilder.Scale = matrixbuilder.BuildVector(1, 1, 1)
                    imgInterfaceMatrixBuilder.Image = tinycheckon.Image
                Catch ex As Exception
                    imgInterfaceMatrixBuilder.Image = tinycheckoff.Image
                End Try
            Else
                imgInterfaceMatrixBuilder.Image = tinycheckoff.Image
            End If
        End Set
    End Property

    <CLSCompliant(False)> _
    <System.ComponentModel.Category("Behavior")> _
    Public Property MessageAgent() As VOBJLibInterfaces.IMessaging
        Get
            Return messenger
        End Get
        Set(ByVal value As VOBJLibInterfaces.IMessaging)
            If messenger Is Nothing Then
                messenger = value
            ElseIf Not Object.Equals(messenger, value) Then
                messenger = value
            End If

            ' The messenger indicator depends only on whether a messenger is set.
            If Not messenger Is Nothing Then
                Try
                    imgInterfaceMessenger.Image = tinycheckon.Image

                Catch ex As Exception
                    imgInterfaceMessenger.Image = tinycheckoff.Image
                End Try
            Else
                imgInterfaceMessenger.Image = tinycheckoff.Image
            End If

        End Set
    End Property


    <CLSCompliant(False)> _
    <System.ComponentModel.Category("Behavior")> _
    Public Property meshTransformer() As VOBJLibInterfaces.IMeshManipulator
        Get
            Return transformer
        End Get
        Set(ByVal value As VOBJLibInterfaces.IMeshManipulator)
            If transformer Is Nothing Then
                transformer = value
            Else
                ' Detaching from the previous manipulator before replacing it stops the old object
                ' from calling TransStarted, TransFinished or TransError on this panel.
                RemoveHandler transformer.TransformationStarted, AddressOf TransStarted
                RemoveHandler transformer.TransformationCompleted, AddressOf TransFinished
                RemoveHandler transformer.TransformationError, AddressOf TransError
                transformer = value
            End If

            If Not transformer Is Nothing Then
                ' RemoveHandler does nothing for a delegate that is not attached. Removing before
                ' adding therefore leaves exactly one subscription per event, even when the same
                ' instance is assigned twice.
                RemoveHandler transformer.TransformationStarted, AddressOf TransStarted
                RemoveHandler transformer.TransformationCompleted, AddressOf TransFinished
                RemoveHandler transformer.TransformationError, AddressOf TransError
                AddHandler transformer.TransformationStarted, AddressOf TransStarted
                AddHandler transformer.TransformationCompleted, AddressOf TransFinished
                AddHandler transformer.TransformationError, AddressOf TransError
            End If


            If Not transformer Is Nothing Then
                Try
                    ' An exception from SetAdjustmentSettings only switches the indicator off; the
                    ' event handlers attached above stay in place.
                    SetAdjustmentSettings(transformer.Settings)
                    imgInterfaceMeshManipulator.Image = tinycheckon.Image
                Catch ex As Exception
                    imgInterfaceMeshManipulator.Image = tinycheckoff.Image
                End Try
            Else
                imgInterfaceMeshManipulator.Image = tinycheckoff.Image
            End If

        End Set
    End Property
    <CLSCompliant(False)> _
       <System.ComponentModel.Category("Behavior")> _
    Public Property meshRippler() As VOBJLibInterfaces.IRippleMesh
        Get
            Return rippler
        End Get
        Set(ByVal value As VOBJLibInterfaces.IRippleMesh)
            If rippler Is Nothing Then
                rippler = value
            Else
                ' Same detach, reattach and settings-load sequence as meshTransformer, with
                ' RippleSettings loaded through SetRippleSettings.
                RemoveHandler rippler.TransformationStarted, AddressOf TransStarted
                RemoveHandler rippler.TransformationCompleted, AddressOf TransFinished
                RemoveHandler rippler.TransformationError, AddressOf TransError
                rippler = value
            End If

            If Not rippler Is Nothing Then
                RemoveHandler rippler.TransformationStarted, AddressOf TransStarted
                RemoveHandler rippler.TransformationCompleted, AddressOf TransFinished
                RemoveHandler rippler.TransformationError, AddressOf TransError
                AddHandler rippler.TransformationStarted, AddressOf TransStarted
                AddHandler rippler.TransformationCompleted, AddressOf TransFinished
                AddHandler rippler.TransformationError, AddressOf TransError
            End If

            If Not rippler Is Nothing Then
                Try
                    SetRippleSettings(rippler.RippleSettings)
                    imgInterfaceRippler.Image = tinycheckon.Image
                Catch ex As Exception
                    imgInterfaceRippler.Image = tinycheckoff.Image
                End Try
            Else
                imgInterfaceRippler.Image = tinycheckoff.Image
            End If

        End Set
    End Property
    <CLSCompliant(False)> _
     <System.ComponentModel.Category("Behavior")> _
    Public Property meshCloner() As VOBJLibInterfaces.ICloneMesh
        Get
            Return cloner
        End Get
        Set(ByVal value As VOBJLibInterfaces.ICloneMesh)

            If cloner Is Nothing Then
                cloner = value
            Else
                ' Same detach, reattach and settings-load sequence as meshTransformer, with
                ' CloneSettings loaded through SetCloneSettings.
                RemoveHandler cloner.TransformationStarted, AddressOf TransStarted
                RemoveHandler cloner.TransformationCompleted, AddressOf TransFinished
                RemoveHandler cloner.TransformationError, AddressOf TransError
                cloner = value
            End If

            If Not cloner Is Nothing Then
                RemoveHandler cloner.TransformationStarted, AddressOf TransStarted
                RemoveHandler cloner.TransformationCompleted, AddressOf TransFinished
                RemoveHandler cloner.TransformationError, AddressOf TransError
                AddHandler cloner.TransformationStarted, AddressOf TransStarted
                AddHandler cloner.TransformationCompleted, AddressOf TransFinished
                AddHandler cloner.TransformationError, AddressOf TransError
            End If

            If Not cloner Is Nothing Then

                Try
                    ' Goes through the meshCloner getter, which returns the cloner just assigned
                    ' above.
                    SetCloneSettings(Me.meshCloner.CloneSettings)
                    imgInterFaceCloner.Image = tinycheckon.Image
                Catch ex As Exception
                    imgInterFaceCloner.Image = tinycheckoff.Image
                End Try
            Else
                imgInterFaceCloner.Image = tinycheckoff.Image
            End If
        End Set
    End Property
    ''' <summary>
    ''' InitializeComponent must run first, because every step after it positions or wires controls
    ''' that it creates.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If m_Loading = False Then
            ' m_Loading stays True from here until MeshAdj_Load finishes its first run.
            m_Loading = True
            rotate.BackColor = Color.Transparent

            InitAdjPanelEffectsPanel()

            ' Worked layout: pButtons2.Top is 65, so btnTransform.Top becomes 115 and btnUndo sits
            ' 4 px below btnTransform.
            pButtons2.Top = 65
            btnTransform.Top = pButtons2.Top + 50
            btnTransform.Left = pButtons2.Left + 5
            btnTransform.BringToFront()
            btnUndo.Left = btnTransform.Left
            btnUndo.Top = btnTransform.Top + btnTransform.Height + 4
            btnUndo.BringToFront()
            ' btnTransform.Left was computed before this shift, so the button ends up 25 px right
            ' of the panel's final Left, and the panel's final Top is 68.
            pButtons2.Left -= 20
            pButtons2.Top += 3

            'setup button array
            m_ButtonList.Add(btnFlipX)
            m_ButtonList.Add(btnFlipY)
            m_ButtonList.Add(btnFlipZ)
            m_ButtonList.Add(btnCenterX)
            m_ButtonList.Add(btnCenterY)
            m_ButtonList.Add(btnCenterZ)
            m_ButtonList.Add(btnCenterAll)
            m_ButtonList.Add(btnRotate)
            m_ButtonList.Add(btnScale)
            m_ButtonList.Add(btnAutoScale)
            ' btnRotate appears twice in the list, so the hover loop below handles it twice.
            m_ButtonList.Add(btnRotate)
            m_ButtonList.Add(btnShift)
            m_ButtonList.Add(btnRound)
            m_ButtonList.Add(btnRemoveUnused)
            m_ButtonList.Add(btnClone)
            m_ButtonList.Add(btnAdjRipple)
            m_ButtonList.Add(btnTransform)
            m_ButtonList.Add(btnArbRotate)
            m_ButtonList.Add(btnScaleRotate)
            m_ButtonList.Add(btnMatrix)

            'add items to enable/disable list
            lEnabledTransVal = New List(Of Boolean)()
            ' Four parallel lists share one index, 0 to 5: flip, center, shift, rotate, scale and
            ' rounding. For each index they hold the enabled flag, its toggle picture, its row Y
            ' and its overlay label.
            lEnabledTransPic = New List(Of PictureBox)()
            lEnabledTransY = New List(Of Integer)()
            lEnabledTransLab = New List(Of TransparentControl)()

            'add picture boxes for enable/disable
            Dim pPic As PictureBox
            Dim pBuff As TransparentControl
            ' Rows start at Y 50 and step 27 px, plus 3 extra after row 1, giving Y values 50, 77,
            ' 107, 134, 161 and 188.
            Dim pY As Integer = 50
            Dim ttstr As String
            For ctr As Integer = 0 To 5
                lEnabledTransVal.Add(True)
                lEnabledTransY.Add(pY)
                pPic = New PictureBox
                Me.pObjAdj.Controls.Add(pPic)
                pPic.Name = "lenabled" & CStr(ctr)
                pPic.Width = 10
                pPic.Height = 10
                ' The Tag holds the row index, so the lenabledtrans handlers can find the matching
                ' entry in the parallel lists.
                pPic.Tag = ctr
                pPic.BackColor = Color.Transparent
                pPic.Image = Me.tinycheckon.Image
                pPic.Top = pY
                pPic.Left = 15
                pPic.Cursor = System.Windows.Forms.Cursors.Hand
                ttstr = ""

                Select Case ctr
                    'setup tooltip array if needed
                    Case 0
                        ttstr = "Enable/Disable flip object transformations"
                    Case 1
                        ttstr = "Enable/Disable center object transformations"
                    Case 2
                        ttstr = "Enable/Disable shift/translate object transformations"
                    Case 3
                        ttstr = "Enable/Disable rotate object transformations"
                    Case 4
                        ttstr = "Enable/Disable scale/resize object transformations"
                    Case 5
                        ttstr = "Enable/Disable rounding of data points after transformation"
                End Select
                Me.ToolTip1.SetToolTip(pPic, ttstr)
                ' Remove-then-add keeps one subscription per event on each new picture.
                RemoveHandler pPic.Click, AddressOf lenabledtrans_click
                RemoveHandler pPic.MouseEnter, AddressOf lenabledtrans_mouseenter
                RemoveHandler pPic.MouseLeave, AddressOf lenabledtrans_mouseleave
                AddHandler pPic.Click, AddressOf lenabledtrans_click
                AddHandler pPic.MouseEnter, AddressOf lenabledtrans_mouseenter
                AddHandler pPic.MouseLeave, AddressOf lenabledtrans_mouseleave
                pPic.BringToFront()
                pPic.Enabled = True
                pPic.Visible = True
                lEnabledTransPic.Add(pPic)
                'add label
                pBuff = New TransparentControl
                ' The label name comes from the tick count, not the row index; the Tag set below
                ' is what ties the label to its row.
                pBuff.Name = "lab" & CStr(Environment.TickCount)
                Me.pObjAdj.Controls.Add(pBuff)
                pBuff.Tag = ctr
                ' clonelabel picks the label text from Tag, so Tag has to be set before this call.
                ' It also sets a 560x30 size, which the next lines adjust for some rows.
                clonelabel(pBuff)
                pBuff.Top = pY - 10
                pBuff.Left = 35

                ' Rows 2 to 5 are narrowed to 460 px, and the rounding row (5) is made 50 px tall.
                If ctr > 1 Then pBuff.Width = 460
                If ctr = 5 Then pBuff.Height = 50
                ' The labels start hidden and disabled, matching the True flags added for every
                ' row; their text describes the disabled state.
                pBuff.Enabled = False
                pBuff.Visible = False
                lEnabledTransLab.Add(pBuff)

                If ctr = 1 Then pY += 3
                pY += 27
            Next
            lblFlip.BringToFront()
            lblCenter.BringToFront()
            rotate.BackColor = Color.Transparent
            'setup button mouseenter/mouseleave events - uses tooltips!!!
            For ctr As Integer = 0 To m_ButtonList.Count - 1

                ' Removing before adding keeps a single MouseEnter and MouseLeave handler on
                ' btnRotate even though the list holds it twice.
                RemoveHandler m_ButtonList(ctr).MouseEnter, AddressOf btn_MouseEnter
                RemoveHandler m_ButtonList(ctr).MouseLeave, AddressOf btn_MouseLeave
                AddHandler m_ButtonList(ctr).MouseEnter, AddressOf btn_MouseEnter
                AddHandler m_ButtonList(ctr).MouseLeave, AddressOf btn_MouseLeave
            Next
            ' Resetting m_Loaded here lets the guarded body of MeshAdj_Load run.
            m_Loaded = False
        End If

    End Sub
    ''' <summary>
    ''' Configures an overlay label for one enable/disable row: a fixed 560x30 size, a
    ''' semi-transparent yellow fore color, the rotate control's label font, centred text and a
    ''' translucent gray background.
    ''' </summary>
    Private Sub clonelabel(ByRef slab As TransparentControl)
        slab.Width = 560
        slab.Height = 30
        slab.AutoSize = False
        slab.ForeColor = Color.FromArgb(128, 255, 255, 0)
        slab.Font = rotate.LabelFont
        ' Tag holds a boxed Integer that is matched against the integer cases; a Tag outside 0 to
        ' 5 leaves the text unchanged.
        Select Case slab.Tag
            Case 0
                slab.Text = "Flip Transformations Disabled"
            Case 1
                slab.Text = "Center Transformations Disabled"
            Case 2
                slab.Text = "Shift Transformations Disabled"
            Case 3
                slab.Text = "Rotation Transformations Disabled"
            Case 4
                slab.Text = "Scale Transformations Disabled"
            Case 5
                slab.Text = "Data Point Rounding Disabled"
        End Select
        slab.TextLineAlignment = TransparentControl.VAlign.Middle
        slab.TextStringAlignment = TransparentControl.Align.Center
        slab.Opacity = 0.3
        slab.TransparentColor = Color.FromArgb(255, 64, 64, 64)
        slab.Transparent = True
        slab.BringToFront()
    End Sub

    Private Sub MeshAdj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' m_Loaded makes the body of Load run at most once per instance.
        If m_Loaded = False Then
            m_Loaded = True
            ' The clone shift fields start at zero each time the body runs.
            cshift.X = 0
            cshift.Y = 0
            cshift.Z = 0

            ' Each action button is enabled only when all the input fields it depends on report no
            ' error. Clone needs cscale and cshift, and ripple needs wavelength, amplitude and
            ' shift.
            If cscale.isError = True Or cshift.isError = True Then
                btnClone.Enabled = False
            Else
                btnClone.Enabled = True
            End If
            If txtAdjRippleWaveLength.isError = True Or txtAdjRippleAmplitude.isError = True Or txtAdjRippleShift.isError = True Then
                btnAdjRipple.Enabled = False
            Else
                btnAdjRipple.Enabled = True
            End If
            If shift.isError = True Then
                btnShift.Enabled = False
            Else
                btnShift.Enabled = True
            End If

            If scaleo.isError = True Then
                btnScale.Enabled = False
            Else
                btnScale.Enabled = True
            End If
            If rotate.isError = True Then
                btnRotate.Enabled = False
            Else
                btnRotate.Enabled = True
            End If


            ' From this point the panel is no longer in its loading state.
            m_Loading = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the effect tab lists in matching order, from index 0 (clone) to 4 (matrix), so a tab
    ''' picture and its panel share an index. It then frames the clone panel with four 2 px border
    ''' labels.
    ''' </summary>
    Private Sub InitAdjPanelEffectsPanel()
        Me.lAdjEffectTabPics.Add(Me.imgAdjEffectTabClone)
        Me.lAdjEffectTabPics.Add(Me.imgAdjEffectTabRipple)
        Me.lAdjEffectTabPics.Add(Me.imgAdjEffectTabSRot)
        Me.lAdjEffectTabPics.Add(Me.imgAdjEffectTabArbRot)
        Me.lAdjEffectTabPics.Add(Me.imgAdjEffectTabMatrix)
        Me.lAdjEffectTabPanels.Add(Me.pAdjEffectClone)
        Me.lAdjEffectTabPanels.Add(Me.pAdjEffectRipple)
        Me.lAdjEffectTabPanels.Add(Me.pAdjEffectScaleRotate)
        Me.lAdjEffectTabPanels.Add(Me.pAdjEffectArbRotation)
        Me.lAdjEffectTabPanels.Add(Me.pAdjEffectMatrix)

        ' Example: a clone panel at (100, 200), sized 300x150, gives a top border at Y 199, X 98,
        ' 304 wide. The bottom border sits at Y 350 and the right border at X 400, 152 tall.
        lblAdjEffectBorderTop.Top = pAdjEffectClone.Top - 1
        lblAdjEffectBorderTop.Left = pAdjEffectClone.Left - 2
        lblAdjEffectBorderTop.Width = pAdjEffectClone.Width + 4
        lblAdjEffectBorderTop.Height = 2

        lblAdjEffectBorderBottom.Top = pAdjEffectClone.Top + pAdjEffectClone.Height
        lblAdjEffectBorderBottom.Left = pAdjEffectClone.Left - 2
        lblAdjEffectBorderBottom.Width = pAdjEffectClone.Width + 4
        lblAdjEffectBorderBottom.Height = 2

        lblAdjEffectBorderLeft.Top = pAdjEffectClone.Top - 1
        lblAdjEffectBorderLeft.Left = pAdjEffectClone.Left - 2
        lblAdjEffectBorderLeft.Width = 2
        lblAdjEffectBorderLeft.Height = pAdjEffectClone.Height + 2

        lblAdjEffectBorderRight.Top = pAdjEffectClone.Top - 1
        lblAdjEffectBorderRight.Left = pAdjEffectClone.Left + pAdjEffectClone.Width
        lblAdjEffectBorderRight.Width = 2
        lblAdjEffectBorderRight.Height = pAdjEffectClone.Height + 2

        ' Only index 1, the ripple panel, is moved onto the clone panel's position and hidden; the
        ' other effect panels keep their designer positions.
        Me.lAdjEffectTabPanels(1).Top = pAdjEffectClone.Top
        Me.lAdjEffectTabPanels(1).Left = Me.pAdjEffectClone.Left
        Me.lAdjEffectTabPanels(1).Visible = False

        lblAdjEffectBorderTop.BringToFront()
        lblAdjEffectBorderBottom.BringToFront()
        lblAdjEffectBorderLeft.BringToFront()
        lblAdjEffectBorderRight.BringToFront()

        ' Sets the ripple axis selector's starting text.
        Me.lstAdjRippleAxis.Text = "Y-Axis"
    End Sub

End Class
