' Part of the stand-in mesh library (see Mesh.vb): 4x4 matrices as Double(,), rows a to d, applied
' to a point as a column (x, y, z, 1), so the translation sits in the fourth column.
Friend Module MeshMath
    Function Identity() As Double(,)
        Return New Double(,) {{1, 0, 0, 0}, {0, 1, 0, 0}, {0, 0, 1, 0}, {0, 0, 0, 1}}
    End Function

    Function Mul(ByVal a As Double(,), ByVal b As Double(,)) As Double(,)
        Dim r(3, 3) As Double
        For i = 0 To 3
            For j = 0 To 3
                For k = 0 To 3
                    r(i, j) += a(i, k) * b(k, j)
                Next
            Next
        Next
        Return r
    End Function

    Function Transpose(ByVal a As Double(,)) As Double(,)
        Dim r(3, 3) As Double
        For i = 0 To 3
            For j = 0 To 3
                r(i, j) = a(j, i)
            Next
        Next
        Return r
    End Function

    Function Transform(ByVal m As Double(,), ByVal p() As Double) As Double()
        Dim r(2) As Double
        For i = 0 To 2
            r(i) = m(i, 0) * p(0) + m(i, 1) * p(1) + m(i, 2) * p(2) + m(i, 3)
        Next
        Return r
    End Function

    Function Scaling(ByVal x As Double, ByVal y As Double, ByVal z As Double) As Double(,)
        Return New Double(,) {{x, 0, 0, 0}, {0, y, 0, 0}, {0, 0, z, 0}, {0, 0, 0, 1}}
    End Function

    Function Translation(ByVal x As Double, ByVal y As Double, ByVal z As Double) As Double(,)
        Return New Double(,) {{1, 0, 0, x}, {0, 1, 0, y}, {0, 0, 1, z}, {0, 0, 0, 1}}
    End Function

    ''' <summary>Rotation by x, then y, then z degrees about the coordinate axes.</summary>
    Function Rotation(ByVal x As Double, ByVal y As Double, ByVal z As Double) As Double(,)
        Dim rx = AxisRotation(New MyControls.Structures.Vector(1, 0, 0), x * Math.PI / 180)
        Dim ry = AxisRotation(New MyControls.Structures.Vector(0, 1, 0), y * Math.PI / 180)
        Dim rz = AxisRotation(New MyControls.Structures.Vector(0, 0, 1), z * Math.PI / 180)
        Return Mul(rz, Mul(ry, rx))
    End Function

    ''' <summary>Rotation by angle radians about an axis through the origin (Rodrigues).</summary>
    Function AxisRotation(ByVal axis As VOBJLibInterfaces.IVector, ByVal angle As Double) As Double(,)
        Dim len = Math.Sqrt(axis.X * axis.X + axis.Y * axis.Y + axis.Z * axis.Z)
        If len = 0 Then Throw New InvalidOperationException("The rotation axis must not be zero.")
        Dim x = axis.X / len, y = axis.Y / len, z = axis.Z / len
        Dim c = Math.Cos(angle), s = Math.Sin(angle), t = 1 - c
        Return New Double(,) {{t * x * x + c, t * x * y - s * z, t * x * z + s * y, 0},
                              {t * x * y + s * z, t * y * y + c, t * y * z - s * x, 0},
                              {t * x * z - s * y, t * y * z + s * x, t * z * z + c, 0},
                              {0, 0, 0, 1}}
    End Function

    Function FromMatrix(ByVal m As VOBJLibInterfaces.IMatrix) As Double(,)
        Dim rows() As VOBJLibInterfaces.IVectrix = {m.a, m.b, m.c, m.d}
        Dim r(3, 3) As Double
        For i = 0 To 3
            r(i, 0) = rows(i).X
            r(i, 1) = rows(i).Y
            r(i, 2) = rows(i).Z
            r(i, 3) = rows(i).s
        Next
        Return r
    End Function

    Function ToMatrix(ByVal m As Double(,)) As MyControls.Structures.Matrix
        Dim rows(3) As MyControls.Structures.Vectrix
        For i = 0 To 3
            rows(i) = New MyControls.Structures.Vectrix(m(i, 0), m(i, 1), m(i, 2), m(i, 3))
        Next
        Return New MyControls.Structures.Matrix(rows(0), rows(1), rows(2), rows(3))
    End Function
End Module
