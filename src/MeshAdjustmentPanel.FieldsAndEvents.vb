Partial Public Class MeshAdjustmentPanel
    Inherits System.Windows.Forms.UserControl

#Region " Variables "

    ''' <summary>
    ''' True while no transformation runs, so the first start gets through; TransError acts only
    ''' while it is False.
    ''' </summary>
    Private TransformationCompleted As Boolean = True ' This is used to see if an error occured or not.

    Private m_HelpKeyword As String = ""
    Private m_HelpNamespace As String = ""
    Private m_Loading As Boolean = False
    Private m_Loaded As Boolean = False
    Private m_ButtonList As New List(Of Button)
    ''' <summary>
    ''' The section toggles: created here, not in New(), because the handlers that read them
    ''' already run inside InitializeComponent.
    ''' </summary>
    Private lEnabledTransVal As New List(Of Boolean)
    Private lEnabledTransPic As New List(Of PictureBox)
    Private lEnabledTransY As New List(Of Integer)
    Private lEnabledTransLab As New List(Of TransparentControl)
    Private lAdjEffectTabPics As New List(Of PictureBox)
    Private lAdjEffectTabPanels As New List(Of Panel)

    Private objinfo As VOBJLibInterfaces.IObjectInfo
    Private matrixbuilder As VOBJLibInterfaces.IMatrixBuilder
    Private messenger As VOBJLibInterfaces.IMessaging
    Private transformer As VOBJLibInterfaces.IMeshManipulator
    Private rippler As VOBJLibInterfaces.IRippleMesh
    Private cloner As VOBJLibInterfaces.ICloneMesh

#End Region

#Region "Subs"

    Private Sub TransError(ByVal sender As Object, ByVal e As Object)

        ' Setting the flag first makes any later error call, including one from a handler of this
        ' event, do nothing until the flag is cleared, so each failure is reported once.
        If TransformationCompleted = False Then
            TransformationCompleted = True

            ' Buttons come back before the event is raised, so handlers already see a usable
            ' panel.
            EnableButtons()

            RaiseEvent TransformationErrorEventHandler(Me, e)

        End If

    End Sub

#End Region

#Region "Events"

    Public Event TransformationStartedEventHandler(ByVal myself As Object, ByVal e As Object)
    Public Event TransformationCompletedEventHandler(ByVal myself As Object, ByVal e As Object)
    Public Event TransformationErrorEventHandler(ByVal myself As Object, ByVal e As Object)
    Public Event ControlLoadedEventHandler(ByVal myself As Object, ByVal e As System.EventArgs)

#End Region

#Region "btnsClicks"

    Private Sub btnMatrixReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatrixReset.Click

        ' Any answer other than Yes leaves all sixteen values unchanged.
        If MsgBox("Are you sure that you want to reset the transformation matrix?", MsgBoxStyle.YesNo, "Reset Matrix") = MsgBoxResult.Yes Then

            ' Reset the matrix to the original one.
            Matrix1a.Text = 1
            ' Together these form the identity: 1 where row number matches column letter (1a, 2B,
            ' 3C, 4D), 0 elsewhere.
            Matrix1b.Text = 0
            Matrix1c.Text = 0
            Matrix1d.Text = 0
            Matrix2A.Text = 0
            Matrix2B.Text = 1
            Matrix2C.Text = 0
            Matrix2D.Text = 0
            Matrix3A.Text = 0
            Matrix3B.Text = 0
            Matrix3C.Text = 1
            Matrix3D.Text = 0
            Matrix4A.Text = 0
            Matrix4B.Text = 0
            Matrix4C.Text = 0
            Matrix4D.Text = 1

        End If

    End Sub

#End Region
End Class
