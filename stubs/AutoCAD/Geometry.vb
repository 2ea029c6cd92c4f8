' Stand-in for AutoCAD's .NET API (Autodesk.AutoCAD.Geometry): the host is not to be had here, so
' only the members the plug-in calls are written, doing the real arithmetic.
Namespace Autodesk.AutoCAD.Geometry
    Public Structure Point2d
        Public ReadOnly Property X As Double
        Public ReadOnly Property Y As Double

        Public Sub New(ByVal x As Double, ByVal y As Double)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure Point3d
        Public ReadOnly Property X As Double
        Public ReadOnly Property Y As Double
        Public ReadOnly Property Z As Double

        Public Sub New(ByVal x As Double, ByVal y As Double, ByVal z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub

        Public Function GetVectorTo(ByVal point As Point3d) As Vector3d
            Return New Vector3d(point.X - X, point.Y - Y, point.Z - Z)
        End Function
    End Structure

    Public Structure Vector3d
        Friend ReadOnly X, Y, Z As Double

        Public Sub New(ByVal x As Double, ByVal y As Double, ByVal z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub

        Public Shared ReadOnly Property ZAxis As Vector3d
            Get
                Return New Vector3d(0, 0, 1)
            End Get
        End Property

        Friend Function Length() As Double
            Return Math.Sqrt(X * X + Y * Y + Z * Z)
        End Function
    End Structure

    Public Class Line3d
        Friend ReadOnly StartPoint, EndPoint As Point3d

        Public Sub New(ByVal pointer1 As Point3d, ByVal pointer2 As Point3d)
            StartPoint = pointer1
            EndPoint = pointer2
        End Sub
    End Class

    ''' <summary>
    ''' An affine transform: p' = L·p + t, with L a 3×3 matrix and t a translation.
    ''' </summary>
    Public Structure Matrix3d
        Private ReadOnly L(,) As Double
        Private ReadOnly t As Vector3d

        Private Sub New(ByVal linear(,) As Double, ByVal translation As Vector3d)
            L = linear
            t = translation
        End Sub

        ' Keeps centre fixed: t = centre - L·centre.
        Private Shared Function About(ByVal linear(,) As Double, ByVal centre As Point3d) As Matrix3d
            Dim moved As Point3d = New Matrix3d(linear, New Vector3d(0, 0, 0)).Apply(centre)
            Return New Matrix3d(linear, moved.GetVectorTo(centre))
        End Function

        Friend Function Apply(ByVal p As Point3d) As Point3d
            Return New Point3d(L(0, 0) * p.X + L(0, 1) * p.Y + L(0, 2) * p.Z + t.X,
                               L(1, 0) * p.X + L(1, 1) * p.Y + L(1, 2) * p.Z + t.Y,
                               L(2, 0) * p.X + L(2, 1) * p.Y + L(2, 2) * p.Z + t.Z)
        End Function

        Public Shared Function Displacement(ByVal vector As Vector3d) As Matrix3d
            Return New Matrix3d({{1, 0, 0}, {0, 1, 0}, {0, 0, 1}}, vector)
        End Function

        Public Shared Function Scaling(ByVal scaleAll As Double, ByVal center As Point3d) As Matrix3d
            Return About({{scaleAll, 0, 0}, {0, scaleAll, 0}, {0, 0, scaleAll}}, center)
        End Function

        ' Rodrigues' rotation about the unit axis k: cos·I + sin·[k]x + (1 - cos)·k·kT.
        Public Shared Function Rotation(ByVal angle As Double, ByVal axis As Vector3d, ByVal center As Point3d) As Matrix3d
            Dim n As Double = axis.Length(), x As Double = axis.X / n, y As Double = axis.Y / n, z As Double = axis.Z / n
            Dim c As Double = Math.Cos(angle), s As Double = Math.Sin(angle), v As Double = 1 - c
            Return About({{c + x * x * v, x * y * v - z * s, x * z * v + y * s},
                          {y * x * v + z * s, c + y * y * v, y * z * v - x * s},
                          {z * x * v - y * s, z * y * v + x * s, c + z * z * v}}, center)
        End Function

        ' Reflection through the line: p' = 2·(its foot on the line) - p, so L = 2·d·dT - I.
        Public Shared Function Mirroring(ByVal line As Line3d) As Matrix3d
            Dim d As Vector3d = line.StartPoint.GetVectorTo(line.EndPoint)
            Dim n As Double = d.Length(), x As Double = d.X / n, y As Double = d.Y / n, z As Double = d.Z / n
            Return About({{2 * x * x - 1, 2 * x * y, 2 * x * z},
                          {2 * y * x, 2 * y * y - 1, 2 * y * z},
                          {2 * z * x, 2 * z * y, 2 * z * z - 1}}, line.StartPoint)
        End Function
    End Structure

    ''' <summary>
    ''' A list of integers; the plug-in only declares one.
    ''' </summary>
    Public Class IntegerCollection
    End Class
End Namespace
