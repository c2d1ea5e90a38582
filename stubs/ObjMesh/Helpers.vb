' Part of the stand-in mesh library (see Mesh.vb): the matrix builder, the messenger and the
' settings objects the panel reads and writes.
Imports MyControls.Structures

''' <summary>Composes centre, scale, rotations (degrees) and translation into one 4x4 matrix.</summary>
Public Class MatrixBuilder
    Implements IMatrixBuilder
    Public Property Center As IVector = New Vector Implements IMatrixBuilder.Center
    Public Property Scale As IVector = New Vector(1, 1, 1) Implements IMatrixBuilder.Scale
    Public Property Translate As IVector = New Vector Implements IMatrixBuilder.Translate
    Public Property RotateX As Double Implements IMatrixBuilder.RotateX
    Public Property RotateY As Double Implements IMatrixBuilder.RotateY
    Public Property RotateZ As Double Implements IMatrixBuilder.RotateZ

    Public Function BuildVector(ByVal x As Double, ByVal y As Double, ByVal z As Double) As IVector Implements IMatrixBuilder.BuildVector
        Return New Vector(x, y, z)
    End Function
    Public Function BuildVectrix(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal s As Double) As IVectrix Implements IMatrixBuilder.BuildVectrix
        Return New Vectrix(x, y, z, s)
    End Function
    Public Function BuildMatrix(ByVal a As IVectrix, ByVal b As IVectrix, ByVal c As IVectrix, ByVal d As IVectrix) As IMatrix Implements IMatrixBuilder.BuildMatrix
        Return New Matrix(CType(a, Vectrix), CType(b, Vectrix), CType(c, Vectrix), CType(d, Vectrix))
    End Function
    ''' <summary>
    ''' Moves the centre to the origin, then scales, rotates and translates; then clears what it
    ''' holds, so each Build starts from nothing.
    ''' </summary>
    Public Function Build() As IMatrix Implements IMatrixBuilder.Build
        Dim m = MeshMath.Translation(-Center.X, -Center.Y, -Center.Z)
        m = MeshMath.Mul(MeshMath.Scaling(Scale.X, Scale.Y, Scale.Z), m)
        m = MeshMath.Mul(MeshMath.Rotation(RotateX, RotateY, RotateZ), m)
        m = MeshMath.Mul(MeshMath.Translation(Translate.X, Translate.Y, Translate.Z), m)
        Center = New Vector
        Scale = New Vector(1, 1, 1)
        Translate = New Vector
        RotateX = 0
        RotateY = 0
        RotateZ = 0
        Return MeshMath.ToMatrix(m)
    End Function
End Class

''' <summary>Writes the panel's messages to the console.</summary>
Public Class ConsoleMessenger
    Implements IMessaging
    Public Sub AddInfo(ByVal msg As String) Implements IMessaging.AddInfo
        Console.WriteLine("info: " & msg)
    End Sub
    Public Sub AddDebug(ByVal msg As String) Implements IMessaging.AddDebug
        Console.WriteLine("debug: " & msg)
    End Sub
End Class

Public Class MeshAdjustmentSettings
    Implements IMeshAdjustmentSettings
    Public Property CenterX As Boolean Implements IMeshAdjustmentSettings.CenterX
    Public Property CenterY As Boolean Implements IMeshAdjustmentSettings.CenterY
    Public Property CenterZ As Boolean Implements IMeshAdjustmentSettings.CenterZ
    Public Property CenterAll As Boolean Implements IMeshAdjustmentSettings.CenterAll
    Public Property FlipX As Boolean Implements IMeshAdjustmentSettings.FlipX
    Public Property FlipY As Boolean Implements IMeshAdjustmentSettings.FlipY
    Public Property FlipZ As Boolean Implements IMeshAdjustmentSettings.FlipZ
    Public Property Translate As IVector = New Vector Implements IMeshAdjustmentSettings.Translate
    Public Property RotateX As Double Implements IMeshAdjustmentSettings.RotateX
    Public Property RotateY As Double Implements IMeshAdjustmentSettings.RotateY
    Public Property RotateZ As Double Implements IMeshAdjustmentSettings.RotateZ
    Public Property Scale As IVector = New Vector(1, 1, 1) Implements IMeshAdjustmentSettings.Scale
    Public Property ScaleProportional As Boolean Implements IMeshAdjustmentSettings.ScaleProportional
    Public Property ScaleAll As Double = 1 Implements IMeshAdjustmentSettings.ScaleAll
    Public Property AutoScale As Boolean Implements IMeshAdjustmentSettings.AutoScale
    Public Property Precision As Integer = -1 Implements IMeshAdjustmentSettings.Precision
    Public Property RotateAxis As IVector = New Vector(0, 0, 1) Implements IMeshAdjustmentSettings.RotateAxis
    Public Property RotateAngle As Double = 1 Implements IMeshAdjustmentSettings.RotateAngle
    Public Property ScaleOrientation As IVector = New Vector(0, 0, 1) Implements IMeshAdjustmentSettings.ScaleOrientation
    Public Property ScaleOrientationAngle As Double = 1 Implements IMeshAdjustmentSettings.ScaleOrientationAngle
End Class

Public Class RippleMeshSettings
    Implements IRippleMeshSettings
    Public Property WaveLength As Double = 10 Implements IRippleMeshSettings.WaveLength
    Public Property Amplitude As Double = 1 Implements IRippleMeshSettings.Amplitude
    Public Property Shift As Double Implements IRippleMeshSettings.Shift
    Public Property Axis As eMeshAxis = eMeshAxis.eY_Axis Implements IRippleMeshSettings.Axis
End Class

Public Class CloneSettings
    Implements ICloneSettings
    Public Property CloneOffset As IVector = New Vector Implements ICloneSettings.CloneOffset
    Public Property CloneScale As IVector = New Vector(1, 1, 1) Implements ICloneSettings.CloneScale
    Public Property CloneScaleProportional As Boolean Implements ICloneSettings.CloneScaleProportional
    Public Property CloneScaleAll As Double = 1 Implements ICloneSettings.CloneScaleAll
End Class
