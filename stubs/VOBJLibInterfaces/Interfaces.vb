' Stand-in for the outside VOBJLibInterfaces assembly that MyControls imports and that can't be had.
' Written from MyControls' own calls: only the members its files use.
Namespace VOBJLibInterfaces

    ''' <summary>Event data that keeps each named value it is given, for the host to read back.</summary>
    Public Class StartEventArgs
        Inherits EventArgs
        Public ReadOnly Values As New Dictionary(Of String, Object)
        Public ReadOnly Types As New Dictionary(Of String, Type)

        Public Sub Add(ByVal name As String, ByVal valueType As Type, ByVal value As Object)
            Values(name) = value
            Types(name) = valueType
        End Sub
    End Class

    Public Delegate Sub TransformationEventHandler(ByVal sender As Object, ByVal e As StartEventArgs)

    Public Enum eMeshAxis
        eX_Axis = 1
        eY_Axis = 2
        eZ_Axis = 3
    End Enum

    Public Interface IVector
        Property X As Double
        Property Y As Double
        Property Z As Double
    End Interface

    Public Interface IVectrix
        Property X As Double
        Property Y As Double
        Property Z As Double
        Property s As Double
    End Interface

    Public Interface IMatrix
        Property a As IVectrix
        Property b As IVectrix
        Property c As IVectrix
        Property d As IVectrix
    End Interface

    Public Interface IRGB
        Property R As Integer
        Property G As Integer
        Property B As Integer
    End Interface

    Public Interface IOrientation
        Property Roll As Double
        Property Pitch As Double
        Property Yaw As Double
    End Interface

    Public Interface IObjectInfo
        ReadOnly Property FX As String
        ReadOnly Property CenterOffset As IVector
        ReadOnly Property MaxSize As Double
    End Interface

    Public Interface IMessaging
        Sub AddInfo(ByVal msg As String)
        Sub AddDebug(ByVal msg As String)
    End Interface

    Public Interface IMatrixBuilder
        Property Center As IVector
        Property Scale As IVector
        Property Translate As IVector
        Property RotateX As Double
        Property RotateY As Double
        Property RotateZ As Double
        Function BuildVector(ByVal x As Double, ByVal y As Double, ByVal z As Double) As IVector
        Function BuildVectrix(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal s As Double) As IVectrix
        Function BuildMatrix(ByVal a As IVectrix, ByVal b As IVectrix, ByVal c As IVectrix, ByVal d As IVectrix) As IMatrix
        Function Build() As IMatrix
    End Interface

    Public Interface IMeshAdjustmentSettings
        Property CenterX As Boolean
        Property CenterY As Boolean
        Property CenterZ As Boolean
        Property CenterAll As Boolean
        Property FlipX As Boolean
        Property FlipY As Boolean
        Property FlipZ As Boolean
        Property Translate As IVector
        Property RotateX As Double
        Property RotateY As Double
        Property RotateZ As Double
        Property Scale As IVector
        Property ScaleProportional As Boolean
        Property ScaleAll As Double
        Property AutoScale As Boolean
        Property Precision As Integer
        Property RotateAxis As IVector
        Property RotateAngle As Double
        Property ScaleOrientation As IVector
        Property ScaleOrientationAngle As Double
    End Interface

    Public Interface IRippleMeshSettings
        Property WaveLength As Double
        Property Amplitude As Double
        Property Shift As Double
        Property Axis As eMeshAxis
    End Interface

    Public Interface ICloneSettings
        Property CloneOffset As IVector
        Property CloneScale As IVector
        Property CloneScaleProportional As Boolean
        Property CloneScaleAll As Double
    End Interface

    Public Interface IMeshManipulator
        Event TransformationStarted As TransformationEventHandler
        Event TransformationCompleted As TransformationEventHandler
        Event TransformationError As TransformationEventHandler
        Property Settings As IMeshAdjustmentSettings
        Sub FlipX()
        Sub FlipY()
        Sub FlipZ()
        Sub CenterX()
        Sub CenterY()
        Sub CenterZ()
        Sub CenterAll()
        Sub ScaleObject(ByVal x As Double, ByVal y As Double, ByVal z As Double)
        Sub ShiftObject(ByVal x As Double, ByVal y As Double, ByVal z As Double)
        Sub RotateObject(ByVal x As Double, ByVal y As Double, ByVal z As Double)
        Sub RotateObjectArbitraryAxis(ByVal axis As IVector, ByVal angle As Double)
        Sub ScaleRotateObject(ByVal scale As IVector, ByVal axis As IVector, ByVal angle As Double)
        Sub AutoScaleObject(ByVal minSize As Double, ByVal maxSize As Double)
        Sub RoundDataPoints(ByVal digits As Integer)
        Sub RemoveUnused()
        Sub TransformObject(ByVal m As IMatrix)
        Sub UndoTransformObject()
    End Interface

    Public Interface IRippleMesh
        Event TransformationStarted As TransformationEventHandler
        Event TransformationCompleted As TransformationEventHandler
        Event TransformationError As TransformationEventHandler
        Property RippleSettings As IRippleMeshSettings
        Sub RippleMesh()
    End Interface

    Public Interface ICloneMesh
        Event TransformationStarted As TransformationEventHandler
        Event TransformationCompleted As TransformationEventHandler
        Event TransformationError As TransformationEventHandler
        Property CloneSettings As ICloneSettings
        Sub CloneObject(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal nx As Double, ByVal ny As Double, ByVal nz As Double)
    End Interface

End Namespace
