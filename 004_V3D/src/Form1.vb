Partial Public Class Form1
    Inherits MetroFramework.Forms.MetroForm

    'Math functions
    Private Function Cosine(ByVal intcos As Double) As Double
        Try
            ' Math.Cos of a right angle in radians gives a tiny non-zero value rather than 0, so
            ' an exact 90 is returned as 0 directly.
            If intcos Mod 360 = 90 Then
                Return 0
            End If
            ' Degrees to radians by multiplying by pi/180; for example, 60 degrees gives 1.0472
            ' radians and a cosine of 0.5.
            intcos = Math.Cos(0.017453292519943295 * intcos)
            If CStr(intcos) = "value" Then
                Return 0
            End If
            Return intcos
        Catch
        End Try

    End Function
    'End Math Functions
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MetroTabControl1.SelectedIndex = 0
    End Sub
    'Vector Functions
    Private Sub MetroTile1_Click(sender As Object, e As EventArgs) Handles MetroTile1.Click
        ' Every CDbl runs before any output is written, so a non-numeric entry leaves all four
        ' result boxes unchanged, and a message says the input is invalid.
        Try
            Dim dblX As Double = CDbl(MetroTextBox2.Text)
            Dim dblY As Double = CDbl(MetroTextBox3.Text)
            Dim dblZ As Double = CDbl(MetroTextBox4.Text)
            ' For example, (3, 4, 0) gives a magnitude of 5 and direction cosines 0.6, 0.8 and 0.
            ' A zero vector gives NaN cosines, because Double division by zero does not throw.
            Dim dblMag As Double = Math.Sqrt((dblX * dblX) + (dblY * dblY) + (dblZ * dblZ))
            MetroTextBox8.Text = dblMag
            MetroTextBox9.Text = dblX / dblMag
            MetroTextBox10.Text = dblY / dblMag
            MetroTextBox11.Text = dblZ / dblMag
        Catch
            MessageBox.Show("Invalid input.")
        End Try
    End Sub
    Private Sub MetroTile2_Click(sender As Object, e As EventArgs) Handles MetroTile2.Click

        Dim dblAlpha As Double = CDbl(MetroTextBox5.Text)
        Dim dblBeta As Double = CDbl(MetroTextBox6.Text)
        Dim dblGamma As Double = CDbl(MetroTextBox7.Text)
        ' Angles are in degrees. The results go to the same three boxes the magnitude handler
        ' fills.
        MetroTextBox9.Text = Cosine(dblAlpha)
        MetroTextBox10.Text = Cosine(dblBeta)
        MetroTextBox11.Text = Cosine(dblGamma)

    End Sub
    Private Sub MetroTile3_Click(sender As Object, e As EventArgs) Handles MetroTile3.Click
        Dim dblFirstX As Double = CDbl(MetroTextBox13.Text)
        Dim dblFirstY As Double = CDbl(MetroTextBox12.Text)
        Dim dblFirstZ As Double = CDbl(MetroTextBox1.Text)
        Dim dblSecondX As Double = CDbl(MetroTextBox16.Text)
        Dim dblSecondY As Double = CDbl(MetroTextBox15.Text)
        Dim dblSecondZ As Double = CDbl(MetroTextBox14.Text)

        ' For a = (1, 2, 3) and b = (4, 5, 6) this gives "1i + (2)j + (3)k + λ[(4)i + (5)j +
        ' (6)k]". The first term has no parentheses.
        MetroTextBox17.Text = dblFirstX.ToString & "i + (" & dblFirstY.ToString & ")j + (" & dblFirstZ.ToString & ")k + λ[(" & dblSecondX.ToString & ")i + (" & dblSecondY.ToString & ")j + (" & dblSecondZ.ToString & ")k]"

    End Sub
    Private Sub MetroTile4_Click(sender As Object, e As EventArgs) Handles MetroTile4.Click
        Dim x As Double
        Dim y As Double
        Dim z As Double

        Dim dblFirstX As Double = CDbl(MetroTextBox22.Text)
        Dim dblFirstY As Double = CDbl(MetroTextBox23.Text)
        Dim dblFirstZ As Double = CDbl(MetroTextBox24.Text)
        Dim dblSecondX As Double = CDbl(MetroTextBox19.Text)
        Dim dblSecondY As Double = CDbl(MetroTextBox20.Text)
        Dim dblSecondZ As Double = CDbl(MetroTextBox21.Text)
        ' The direction runs from the first point to the second; (1, 0, 0) to (3, 2, 1) gives (2,
        ' 2, 1).
        x = dblSecondX - dblFirstX
        y = dblSecondY - dblFirstY
        z = dblSecondZ - dblFirstZ


        MetroTextBox18.Text = dblFirstX.ToString & "i + (" & dblFirstY.ToString & ")j + (" & dblFirstZ.ToString & ")k + λ[(" & x.ToString & ")i + (" & y.ToString & ")j + (" & z.ToString & ")k]"
    End Sub

    Private Sub MetroTile5_Click(sender As Object, e As EventArgs) Handles MetroTile5.Click
        Dim areaofTriangle As Double
        Dim ABx As Double
        Dim ABy As Double
        Dim ABz As Double
        Dim BCx As Double
        Dim BCy As Double
        Dim BCz As Double

        Dim CrossX As Double
        Dim CrossY As Double
        Dim CrossZ As Double

        Dim PointAx As Double = CDbl(MetroTextBox31.Text)
        Dim PointAy As Double = CDbl(MetroTextBox32.Text)
        Dim PointAz As Double = CDbl(MetroTextBox33.Text)
        Dim PointBx As Double = CDbl(MetroTextBox28.Text)
        Dim PointBy As Double = CDbl(MetroTextBox29.Text)
        Dim PointBz As Double = CDbl(MetroTextBox30.Text)
        Dim PointCx As Double = CDbl(MetroTextBox25.Text)
        Dim PointCy As Double = CDbl(MetroTextBox26.Text)
        Dim PointCz As Double = CDbl(MetroTextBox27.Text)
        ' The edges are AB and BC. Half the length of their cross product is the area, and
        ' collinear points give 0.
        ABx = PointBx - PointAx
        ABy = PointBy - PointAy
        ABz = PointBz - PointAz
        BCx = PointCx - PointBx
        BCy = PointCy - PointBy
        BCz = PointCz - PointBz

        CrossX = (ABy * BCz) - (ABz * BCy)
        ' This is the negated y component of the cross product. The sign has no effect, because it
        ' is squared next.
        CrossY = (ABx * BCz) - (ABz * BCx)
        CrossZ = (ABx * BCy) - (ABy * BCx)

        ' For A(0, 0, 0), B(1, 0, 0) and C(1, 1, 0) the cross product is (0, 0, 1), giving an area
        ' of 0.5.
        areaofTriangle = Math.Sqrt((CrossX * CrossX) + (CrossY * CrossY) + (CrossZ * CrossZ)) / 2

        MetroTextBox34.Text = areaofTriangle

    End Sub
    Private Sub MetroTile7_Click(sender As Object, e As EventArgs) Handles MetroTile7.Click
        Dim DenominatorX As Double
        Dim DenominatorY As Double
        Dim DenominatorZ As Double

        Dim numerator As Double
        Dim resultx As Double
        Dim resulty As Double
        Dim resultz As Double


        Dim xsinglept As Double = CDbl(MetroTextBox49.Text)
        Dim ysinglept As Double = CDbl(MetroTextBox50.Text)
        Dim zsinglept As Double = CDbl(MetroTextBox51.Text)
        DenominatorX = CDbl(MetroTextBox46.Text)
        DenominatorY = CDbl(MetroTextBox47.Text)
        DenominatorZ = CDbl(MetroTextBox48.Text)
        Dim x1 As Double = CDbl(MetroTextBox43.Text)
        Dim y1 As Double = CDbl(MetroTextBox44.Text)
        Dim z1 As Double = CDbl(MetroTextBox45.Text)
        ' λ = (P - A)·d / |d|², and the foot is A + λd. A line through the origin with direction
        ' (1, 0, 0) and the point (2, 3, 0) give λ = 2 and a foot at (2, 0, 0).
        numerator = ((z1 - zsinglept) * DenominatorZ) + ((y1 - ysinglept) * DenominatorY) + ((x1 - xsinglept) * DenominatorX)
        numerator = numerator / ((DenominatorX * DenominatorX) + (DenominatorY * DenominatorY) + (DenominatorZ * DenominatorZ))
        resultx = (DenominatorX * numerator) + xsinglept
        resulty = (DenominatorY * numerator) + ysinglept
        resultz = (DenominatorZ * numerator) + zsinglept
        MetroTextBox52.Text = resultx 'i lambda + xsinglept
        MetroTextBox53.Text = resulty 'j lambda + ysinglept
        MetroTextBox54.Text = resultz 'k lambda + zsinglept
    End Sub

    Private Sub MetroTile16_Click(sender As Object, e As EventArgs) Handles MetroTile16.Click
        Dim tx As Double
        Dim ty As Double
        Dim tz As Double
        Dim sx As Double
        Dim sy As Double
        Dim sz As Double
        Dim numerator As Double
        Dim vx1 As Double = CDbl(MetroTextBox61.Text)
        Dim vx2 As Double = CDbl(MetroTextBox62.Text)
        Dim vx3 As Double = CDbl(MetroTextBox63.Text)
        tx = CDbl(MetroTextBox58.Text)
        ty = CDbl(MetroTextBox59.Text)
        tz = CDbl(MetroTextBox60.Text)
        Dim wx As Double = CDbl(MetroTextBox67.Text)
        Dim wy As Double = CDbl(MetroTextBox68.Text)
        Dim wz As Double = CDbl(MetroTextBox69.Text)
        sx = CDbl(MetroTextBox64.Text)
        sy = CDbl(MetroTextBox65.Text)
        sz = CDbl(MetroTextBox66.Text)
        ' t and s are the lines' directions, v (vx1 to vx3) and w their points. μ is solved from
        ' the x and y equations only, so the result always lies on the second line. It meets the
        ' first line only if the lines really intersect.
        numerator = (ty * wx) - (tx * wy) - (ty * vx1) + (tx * vx2)
        ' Directions that are parallel in the xy projection give a zero divisor, so the result is
        ' Infinity or NaN.
        numerator = numerator / ((tx * sy) - (sx * ty))
        ' (0, 0, 0) + λ(1, 0, 0) and (2, 1, 0) + μ(0, 1, 0) give μ = -1 and the point (2, 0, 0).
        ' The output boxes are shared with the plane intersection.
        MetroTextBox113.Text = wx + (numerator * sx)
        MetroTextBox114.Text = wy + (numerator * sy)
        MetroTextBox115.Text = wz + (numerator * sz)
    End Sub
    Private Sub MetroTile17_Click(sender As Object, e As EventArgs) Handles MetroTile17.Click
        Dim numerator As Double
        Dim DenominatorX As Double
        Dim DenominatorY As Double
        Dim DenominatorZ As Double
        Dim vx1 As Double = CDbl(MetroTextBox73.Text)
        Dim vx2 As Double = CDbl(MetroTextBox74.Text)
        Dim vx3 As Double = CDbl(MetroTextBox75.Text)
        DenominatorX = CDbl(MetroTextBox70.Text)
        DenominatorY = CDbl(MetroTextBox71.Text)
        DenominatorZ = CDbl(MetroTextBox72.Text)
        Dim ax As Double = CDbl(MetroTextBox83.Text)
        Dim by As Double = CDbl(MetroTextBox84.Text)
        Dim cz As Double = CDbl(MetroTextBox85.Text)
        Dim _d As Double = CDbl(MetroTextBox82.Text)
        numerator = (ax * vx1) + (by * vx2) + (cz * vx3) + _d
        ' t = -(n·v + d) / (n·dir). A line parallel to the plane gives a zero divisor. The line
        ' (0, 0, 0) + t(0, 0, 1) and the plane z - 5 = 0 give t = 5 and the point (0, 0, 5).
        numerator = -numerator / ((ax * DenominatorX) + (by * DenominatorY) + cz * DenominatorZ)
        MetroTextBox113.Text = (DenominatorX * numerator) + vx1
        MetroTextBox114.Text = (DenominatorY * numerator) + vx2
        MetroTextBox115.Text = (DenominatorZ * numerator) + vx3
    End Sub
    Private Sub MetroTile10_Click(sender As Object, e As EventArgs) Handles MetroTile10.Click
        Dim distance As Double

        Dim firstx As Double = CDbl(MetroTextBox86.Text)
        Dim firsty As Double = CDbl(MetroTextBox87.Text)
        Dim firstz As Double = CDbl(MetroTextBox88.Text)
        Dim secondx As Double = CDbl(MetroTextBox89.Text)
        Dim secondy As Double = CDbl(MetroTextBox90.Text)
        Dim secondz As Double = CDbl(MetroTextBox91.Text)
        ' For (0, 0, 0) and (1, 2, 2) the distance is 3.
        distance = Math.Sqrt(((secondx - firstx) * (secondx - firstx)) + ((secondy - firsty) * (secondy - firsty)) + ((secondz - firstz) * (secondz - firstz)))
        MetroTextBox112.Text = distance

    End Sub

    Private Sub MetroTile11_Click(sender As Object, e As EventArgs) Handles MetroTile11.Click
        Dim numerator As Double
        Dim tx As Double
        Dim ty As Double
        Dim tz As Double
        Dim pz As Double

        Dim vx1 As Double = CDbl(MetroTextBox101.Text)
        Dim vx2 As Double = CDbl(MetroTextBox102.Text)
        Dim vx3 As Double = CDbl(MetroTextBox103.Text)
        tx = CDbl(MetroTextBox98.Text)
        ty = CDbl(MetroTextBox99.Text)
        tz = CDbl(MetroTextBox100.Text)
        ' The point comes from the same boxes as the first point of the point-to-point distance.
        Dim px As Double = CDbl(MetroTextBox86.Text)
        Dim py As Double = CDbl(MetroTextBox87.Text)
        pz = CDbl(MetroTextBox88.Text)
        ' This finds the foot q of the perpendicular, then |q - p|. Direction (1, 0, 0) through
        ' the origin and p = (2, 3, 4) give q = (2, 0, 0) and a distance of 5.
        numerator = ((pz - vx3) * tz) + ((py - vx2) * ty) + ((px - vx1) * tx)
        numerator = numerator / ((tx * tx) + (ty * ty) + (tz * tz))
        Dim qx As Double = (tx * numerator) + vx1
        Dim qy As Double = (ty * numerator) + vx2
        Dim qz As Double = (tz * numerator) + vx3
        Dim distance As Double = Math.Sqrt(((qx - px) * (qx - px)) + ((qy - py) * (qy - py)) + ((qz - pz) * (qz - pz)))
        MetroTextBox112.Text = distance

    End Sub

    Private Sub MetroTile12_Click(sender As Object, e As EventArgs) Handles MetroTile12.Click
        Dim distance As Double
        Dim tx As Double
        Dim ty As Double
        Dim tz As Double
        Dim _d As Double

        Dim vx1 As Double = CDbl(MetroTextBox86.Text)
        Dim vx2 As Double = CDbl(MetroTextBox87.Text)
        Dim vx3 As Double = CDbl(MetroTextBox88.Text)
        tx = CDbl(MetroTextBox105.Text)
        ty = CDbl(MetroTextBox106.Text)
        tz = CDbl(MetroTextBox107.Text)
        _d = CDbl(MetroTextBox104.Text)
        Dim deltaT As Double = Math.Sqrt((tx * tx) + (ty * ty) + (tz * tz))
        ' No absolute value is taken, so the result is signed: negative on the side the normal
        ' points away from. The plane z - 5 = 0 and the point (0, 0, 2) give -3. A zero normal
        ' gives NaN or Infinity.
        distance = ((tx * vx1) + (ty * vx2) + (tz * vx3) + _d) / deltaT
        MetroTextBox112.Text = distance
    End Sub

    Private Sub MetroTile13_Click(sender As Object, e As EventArgs) Handles MetroTile13.Click
        Dim distance As Double
        Dim crossx As Double
        Dim crossy As Double
        Dim crossz As Double

        Dim vx1 As Double = CDbl(MetroTextBox101.Text)
        Dim vx2 As Double = CDbl(MetroTextBox102.Text)
        Dim vx3 As Double = CDbl(MetroTextBox103.Text)
        Dim tx As Double = CDbl(MetroTextBox98.Text)
        Dim ty As Double = CDbl(MetroTextBox99.Text)
        Dim tz As Double = CDbl(MetroTextBox100.Text)
        Dim wx As Double = CDbl(MetroTextBox95.Text)
        Dim wy As Double = CDbl(MetroTextBox96.Text)
        Dim wz As Double = CDbl(MetroTextBox97.Text)
        Dim sx As Double = CDbl(MetroTextBox92.Text)
        Dim sy As Double = CDbl(MetroTextBox93.Text)
        Dim sz As Double = CDbl(MetroTextBox94.Text)
        ' The shortest distance is |(w - v)·(t × s)| / |t × s|. Parallel lines have t × s = 0;
        ' their distance is that of Line 2's point from Line 1, |(w - v) × t| / |t|.
        crossx = (ty * sz) - (tz * sy)
        crossy = (tz * sx) - (tx * sz)
        crossz = (tx * sy) - (ty * sx)
        Dim deltaT As Double = Math.Sqrt((crossx * crossx) + (crossy * crossy) + (crossz * crossz))
        If deltaT = 0 Then
            crossx = ((wy - vx2) * tz) - ((wz - vx3) * ty)
            crossy = ((wz - vx3) * tx) - ((wx - vx1) * tz)
            crossz = ((wx - vx1) * ty) - ((wy - vx2) * tx)
            distance = Math.Sqrt((crossx * crossx) + (crossy * crossy) + (crossz * crossz)) / Math.Sqrt((tx * tx) + (ty * ty) + (tz * tz))
        Else
            distance = Math.Abs(((wx - vx1) * crossx) + ((wy - vx2) * crossy) + ((wz - vx3) * crossz)) / deltaT
        End If
        MetroTextBox112.Text = distance
    End Sub

    Private Sub MetroTile15_Click(sender As Object, e As EventArgs) Handles MetroTile15.Click
        Dim tx As Double = CDbl(MetroTextBox105.Text)
        Dim ty As Double = CDbl(MetroTextBox106.Text)
        Dim tz As Double = CDbl(MetroTextBox107.Text)
        Dim _d As Double = CDbl(MetroTextBox104.Text)
        Dim _d2 As Double = CDbl(MetroTextBox108.Text)
        ' Plane 2 is parallel to Plane 1: it shares Plane 1's normal, shown in its own normal
        ' boxes, and the distance is |d1 - d2| / |n|. The planes z - 5 = 0 and z - 2 = 0 give 3.
        MetroTextBox109.Text = tx
        MetroTextBox110.Text = ty
        MetroTextBox111.Text = tz
        MetroTextBox112.Text = Math.Abs(_d - _d2) / Math.Sqrt((tx * tx) + (ty * ty) + (tz * tz))
    End Sub

    'End Vector Functions
End Class
