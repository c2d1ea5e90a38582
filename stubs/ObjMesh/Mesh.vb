' Stand-in for the outside mesh library that can't be had: a small working triangle mesh loaded
' from an OBJ text file ("v x y z" and "f i j k" lines) that implements the VOBJLibInterfaces the
' MeshAdjustmentPanel calls, so that every panel operation changes real coordinates.
Imports System.Globalization
Imports System.IO

''' <summary>A triangle mesh: its points (x, y, z) and faces (0-based point indices).</summary>
Public Class Mesh
    Implements IMeshManipulator, IRippleMesh, ICloneMesh, IObjectInfo

    Public ReadOnly Points As New List(Of Double())
    Public ReadOnly Faces As New List(Of Integer())
    Private m_FX As String = ""
    Private m_Undo As List(Of Double())

    Public Event TransformationStarted As TransformationEventHandler Implements IMeshManipulator.TransformationStarted, IRippleMesh.TransformationStarted, ICloneMesh.TransformationStarted
    Public Event TransformationCompleted As TransformationEventHandler Implements IMeshManipulator.TransformationCompleted, IRippleMesh.TransformationCompleted, ICloneMesh.TransformationCompleted
    Public Event TransformationError As TransformationEventHandler Implements IMeshManipulator.TransformationError, IRippleMesh.TransformationError, ICloneMesh.TransformationError

    Public Property Settings As IMeshAdjustmentSettings = New MeshAdjustmentSettings Implements IMeshManipulator.Settings
    Public Property RippleSettings As IRippleMeshSettings = New RippleMeshSettings Implements IRippleMesh.RippleSettings
    Public Property CloneSettings As ICloneSettings = New CloneSettings Implements ICloneMesh.CloneSettings

    ''' <summary>Reads the "v" and "f" lines of an OBJ file; face indices there start at 1.</summary>
    Public Shared Function Load(ByVal path As String) As Mesh
        Dim m As New Mesh With {.m_FX = IO.Path.GetFileName(path)}
        For Each line As String In File.ReadAllLines(path)
            Dim parts() As String = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If parts.Length < 4 Then Continue For
            If parts(0) = "v" Then
                m.Points.Add(New Double() {Num(parts(1)), Num(parts(2)), Num(parts(3))})
            ElseIf parts(0) = "f" Then
                m.Faces.Add(Array.ConvertAll(parts.Skip(1).ToArray(), Function(p) CInt(p.Split("/"c)(0)) - 1))
            End If
        Next
        Return m
    End Function

    Private Shared Function Num(ByVal s As String) As Double
        Return Double.Parse(s, CultureInfo.InvariantCulture)
    End Function

#Region "Object info"
    Public ReadOnly Property FX As String Implements IObjectInfo.FX
        Get
            Return m_FX
        End Get
    End Property
    ''' <summary>The centre of the bounding box.</summary>
    Public ReadOnly Property CenterOffset As IVector Implements IObjectInfo.CenterOffset
        Get
            Dim lo = Bound(Function(a, b) Math.Min(a, b)), hi = Bound(Function(a, b) Math.Max(a, b))
            Return New MyControls.Structures.Vector((lo(0) + hi(0)) / 2, (lo(1) + hi(1)) / 2, (lo(2) + hi(2)) / 2)
        End Get
    End Property
    ''' <summary>The largest extent of the bounding box.</summary>
    Public ReadOnly Property MaxSize As Double Implements IObjectInfo.MaxSize
        Get
            Dim lo = Bound(Function(a, b) Math.Min(a, b)), hi = Bound(Function(a, b) Math.Max(a, b))
            Return Math.Max(hi(0) - lo(0), Math.Max(hi(1) - lo(1), hi(2) - lo(2)))
        End Get
    End Property
    Private Function Bound(ByVal pick As Func(Of Double, Double, Double)) As Double()
        If Points.Count = 0 Then Return New Double() {0, 0, 0}
        Dim r() As Double = CType(Points(0).Clone(), Double())
        For Each p In Points
            For i = 0 To 2
                r(i) = pick(r(i), p(i))
            Next
        Next
        Return r
    End Function
#End Region

    ''' <summary>Runs one operation between TransformationStarted and TransformationCompleted, or
    ''' raises TransformationError with its Message when the operation meets an error.</summary>
    Private Sub Run(ByVal name As String, ByVal work As Action)
        Dim e As New StartEventArgs
        e.Add("Operation", GetType(String), name)
        RaiseEvent TransformationStarted(Me, e)
        Try
            work()
        Catch ex As InvalidOperationException
            e.Add("Message", GetType(String), ex.Message)
            RaiseEvent TransformationError(Me, e)
            Return
        End Try
        RaiseEvent TransformationCompleted(Me, e)
    End Sub

    Private Sub Apply(ByVal m As Double(,))
        For Each p In Points
            Dim r = MeshMath.Transform(m, p)
            Array.Copy(r, p, 3)
        Next
    End Sub

    Private Sub RunMatrix(ByVal name As String, ByVal m As Double(,))
        Run(name, Sub() Apply(m))
    End Sub

#Region "Manipulator"
    Public Sub FlipX() Implements IMeshManipulator.FlipX
        RunMatrix("FlipX", MeshMath.Scaling(-1, 1, 1))
    End Sub
    Public Sub FlipY() Implements IMeshManipulator.FlipY
        RunMatrix("FlipY", MeshMath.Scaling(1, -1, 1))
    End Sub
    Public Sub FlipZ() Implements IMeshManipulator.FlipZ
        RunMatrix("FlipZ", MeshMath.Scaling(1, 1, -1))
    End Sub
    Public Sub CenterX() Implements IMeshManipulator.CenterX
        RunMatrix("CenterX", MeshMath.Translation(-CenterOffset.X, 0, 0))
    End Sub
    Public Sub CenterY() Implements IMeshManipulator.CenterY
        RunMatrix("CenterY", MeshMath.Translation(0, -CenterOffset.Y, 0))
    End Sub
    Public Sub CenterZ() Implements IMeshManipulator.CenterZ
        RunMatrix("CenterZ", MeshMath.Translation(0, 0, -CenterOffset.Z))
    End Sub
    Public Sub CenterAll() Implements IMeshManipulator.CenterAll
        Dim c = CenterOffset
        RunMatrix("CenterAll", MeshMath.Translation(-c.X, -c.Y, -c.Z))
    End Sub
    Public Sub ScaleObject(ByVal x As Double, ByVal y As Double, ByVal z As Double) Implements IMeshManipulator.ScaleObject
        RunMatrix("ScaleObject", MeshMath.Scaling(x, y, z))
    End Sub
    Public Sub ShiftObject(ByVal x As Double, ByVal y As Double, ByVal z As Double) Implements IMeshManipulator.ShiftObject
        RunMatrix("ShiftObject", MeshMath.Translation(x, y, z))
    End Sub
    ''' <summary>Rotates by x, then y, then z degrees about the axes.</summary>
    Public Sub RotateObject(ByVal x As Double, ByVal y As Double, ByVal z As Double) Implements IMeshManipulator.RotateObject
        RunMatrix("RotateObject", MeshMath.Rotation(x, y, z))
    End Sub
    ''' <summary>Rotates by angle radians about the axis through the origin.</summary>
    Public Sub RotateObjectArbitraryAxis(ByVal axis As IVector, ByVal angle As Double) Implements IMeshManipulator.RotateObjectArbitraryAxis
        Run("RotateObjectArbitraryAxis", Sub() Apply(MeshMath.AxisRotation(axis, angle)))
    End Sub
    ''' <summary>Scales by scale in the frame turned by angle radians about the axis.</summary>
    Public Sub ScaleRotateObject(ByVal scale As IVector, ByVal axis As IVector, ByVal angle As Double) Implements IMeshManipulator.ScaleRotateObject
        Run("ScaleRotateObject", Sub()
                                     Dim r = MeshMath.AxisRotation(axis, angle)
                                     Apply(MeshMath.Mul(r, MeshMath.Mul(MeshMath.Scaling(scale.X, scale.Y, scale.Z), MeshMath.Transpose(r))))
                                 End Sub)
    End Sub
    ''' <summary>Scales uniformly so that the largest extent becomes maxSize.</summary>
    Public Sub AutoScaleObject(ByVal minSize As Double, ByVal maxSize As Double) Implements IMeshManipulator.AutoScaleObject
        Run("AutoScaleObject", Sub()
                                   Dim size = Me.MaxSize
                                   If size <= 0 Then Throw New InvalidOperationException("The mesh has no extent to scale.")
                                   Apply(MeshMath.Scaling(maxSize / size, maxSize / size, maxSize / size))
                               End Sub)
    End Sub
    Public Sub RoundDataPoints(ByVal digits As Integer) Implements IMeshManipulator.RoundDataPoints
        Run("RoundDataPoints", Sub()
                                   For Each p In Points
                                       For i = 0 To 2
                                           p(i) = Math.Round(p(i), digits)
                                       Next
                                   Next
                               End Sub)
    End Sub
    ''' <summary>Drops the points no face uses and renumbers the faces.</summary>
    Public Sub RemoveUnused() Implements IMeshManipulator.RemoveUnused
        Run("RemoveUnused", Sub()
                                Dim newIndex(Points.Count - 1) As Integer
                                Dim used As New HashSet(Of Integer)(Faces.SelectMany(Function(f) f))
                                Dim kept As New List(Of Double())
                                For i = 0 To Points.Count - 1
                                    newIndex(i) = kept.Count
                                    If used.Contains(i) Then kept.Add(Points(i))
                                Next
                                Points.Clear()
                                Points.AddRange(kept)
                                For Each f In Faces
                                    For i = 0 To f.Length - 1
                                        f(i) = newIndex(f(i))
                                    Next
                                Next
                            End Sub)
    End Sub
    ''' <summary>Applies a 4x4 matrix; UndoTransformObject takes back the last one.</summary>
    Public Sub TransformObject(ByVal m As IMatrix) Implements IMeshManipulator.TransformObject
        Run("TransformObject", Sub()
                                   m_Undo = Points.ConvertAll(Function(p) CType(p.Clone(), Double()))
                                   Apply(MeshMath.FromMatrix(m))
                               End Sub)
    End Sub
    Public Sub UndoTransformObject() Implements IMeshManipulator.UndoTransformObject
        Run("UndoTransformObject", Sub()
                                       If m_Undo Is Nothing Then Throw New InvalidOperationException("There is no transformation to undo.")
                                       For i = 0 To Math.Min(Points.Count, m_Undo.Count) - 1
                                           Points(i) = m_Undo(i)
                                       Next
                                       m_Undo = Nothing
                                   End Sub)
    End Sub
#End Region

    ''' <summary>Moves each point along the settings' axis by Amplitude * sin(2 pi (u + Shift) /
    ''' WaveLength), where u is its X coordinate (its Y coordinate for the X axis).</summary>
    Public Sub RippleMesh() Implements IRippleMesh.RippleMesh
        Run("RippleMesh", Sub()
                              Dim s = RippleSettings
                              If s.WaveLength = 0 Then Throw New InvalidOperationException("The wave length must not be zero.")
                              Dim axis As Integer = CInt(s.Axis) - 1
                              Dim along As Integer = If(axis = 0, 1, 0)
                              For Each p In Points
                                  p(axis) += s.Amplitude * Math.Sin(2 * Math.PI * (p(along) + s.Shift) / s.WaveLength)
                              Next
                          End Sub)
    End Sub

    ''' <summary>Adds a copy of the mesh scaled by (nx, ny, nz) and then shifted by (x, y, z).</summary>
    Public Sub CloneObject(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal nx As Double, ByVal ny As Double, ByVal nz As Double) Implements ICloneMesh.CloneObject
        Run("CloneObject", Sub()
                               Dim n As Integer = Points.Count
                               For i = 0 To n - 1
                                   Dim p = Points(i)
                                   Points.Add(New Double() {p(0) * nx + x, p(1) * ny + y, p(2) * nz + z})
                               Next
                               For i = 0 To Faces.Count - 1
                                   Faces.Add(Array.ConvertAll(Faces(i), Function(k) k + n))
                               Next
                           End Sub)
    End Sub
End Class
