' Vector calculator form: each tile click reads vector a from TextBox1–3, b from TextBox4–6 and,
' for the triple products, c from TextBox12–14, then writes one result to its own output box. The
' handlers share no state, so they can run in any order. Each handler parses all of its inputs
' before computing, so any text that cannot convert to Double stops it before output. The same
' error box is then shown and no result is written.
Imports System.Math
Imports System.Text

Public Class Form1

    Private Sub MetroTile1_Click(sender As Object, e As EventArgs) Handles MetroTile1.Click
        Try
            ' Each assignment converts text implicitly, so non-numeric input throws here and jumps
            ' to the Catch.
            Dim ax As Double = TextBox1.Text
            Dim ay As Double = TextBox2.Text
            Dim az As Double = TextBox3.Text
            Dim bx As Double = TextBox4.Text
            Dim by As Double = TextBox5.Text
            Dim bz As Double = TextBox6.Text

            Dim s(2) As Double
            s(0) = ax + bx
            s(1) = ay + by
            s(2) = az + bz

            Dim sb As New StringBuilder

            ' The i term is written as is, while the j and k terms show their sign as an operator
            ' with the magnitude after it. For a=(1,2,3) and b=(4,-5,6) the sum (5,-3,9) prints
            ' "5i - 3j + 9k".
            sb.Append(s(0).ToString & "i ")
            If s(1) > 0 Then : sb.Append("+ " & s(1).ToString) : Else : sb.Append("- " & (-1 * s(1)).ToString) : End If
            sb.Append("j ")
            If s(2) > 0 Then : sb.Append("+ " & s(2).ToString) : Else : sb.Append("- " & (-1 * s(2)).ToString) : End If
            sb.Append("k")

            TextBox7.Text = sb.ToString
        Catch
            MessageBox.Show("Invalid input.", "Galtaro Calculations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Shows a − b component by component, formatted the same way as the sum.
    ''' </summary>
    Private Sub MetroTile2_Click(sender As Object, e As EventArgs) Handles MetroTile2.Click
        Try
            Dim ax As Double = TextBox1.Text
            Dim ay As Double = TextBox2.Text
            Dim az As Double = TextBox3.Text
            Dim bx As Double = TextBox4.Text
            Dim by As Double = TextBox5.Text
            Dim bz As Double = TextBox6.Text

            Dim d(2) As Double
            d(0) = ax - bx
            d(1) = ay - by
            d(2) = az - bz

            Dim sb As New StringBuilder

            sb.Append(d(0).ToString & "i ")
            If d(1) > 0 Then : sb.Append("+ " & d(1).ToString) : Else : sb.Append("- " & (-1 * d(1)).ToString) : End If
            sb.Append("j ")
            If d(2) > 0 Then : sb.Append("+ " & d(2).ToString) : Else : sb.Append("- " & (-1 * d(2)).ToString) : End If
            sb.Append("k")

            TextBox8.Text = sb.ToString
        Catch
            MessageBox.Show("Invalid input.", "Galtaro Calculations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Dot product a·b is computed as the sum of the pairwise products. For a=(1,2,3) and b=(4,5,6)
    ''' that is 4+10+18 = 32.
    ''' </summary>
    Private Sub MetroTile3_Click(sender As Object, e As EventArgs) Handles MetroTile3.Click
        Try
            Dim ax As Double = TextBox1.Text
            Dim ay As Double = TextBox2.Text
            Dim az As Double = TextBox3.Text
            Dim bx As Double = TextBox4.Text
            Dim by As Double = TextBox5.Text
            Dim bz As Double = TextBox6.Text

            Dim p(2) As Double
            p(0) = ax * bx
            p(1) = ay * by
            p(2) = az * bz

            Dim s As Double = p(0) + p(1) + p(2)
            ' The Double is converted implicitly to text for display.
            TextBox9.Text = s
        Catch
            MessageBox.Show("Invalid input.", "Galtaro Calculations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MetroTile4_Click(sender As Object, e As EventArgs) Handles MetroTile4.Click
        Try
            Dim ax As Double = TextBox1.Text
            Dim ay As Double = TextBox2.Text
            Dim az As Double = TextBox3.Text
            Dim bx As Double = TextBox4.Text
            Dim by As Double = TextBox5.Text
            Dim bz As Double = TextBox6.Text

            Dim a(2) As Double
            ' Cross product a×b uses the usual determinant expansion. For a=(1,2,3) and b=(4,5,6)
            ' it gives (2·6−3·5, 3·4−1·6, 1·5−2·4) = (−3, 6, −3), shown as "-3i + 6j - 3k".
            a(0) = (ay * bz) - (az * by)
            a(1) = (az * bx) - (ax * bz)
            a(2) = (ax * by) - (ay * bx)

            Dim sb As New StringBuilder

            sb.Append(a(0).ToString & "i ")
            If a(1) > 0 Then : sb.Append("+ " & a(1).ToString) : Else : sb.Append("- " & (-1 * a(1)).ToString) : End If
            sb.Append("j ")
            If a(2) > 0 Then : sb.Append("+ " & a(2).ToString) : Else : sb.Append("- " & (-1 * a(2)).ToString) : End If
            sb.Append("k")

            TextBox10.Text = sb.ToString
        Catch
            MessageBox.Show("Invalid input.", "Galtaro Calculations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Scalar triple product a·(b×c): b×c is formed first, then dotted with a.
    ''' </summary>
    Private Sub MetroTile5_Click(sender As Object, e As EventArgs) Handles MetroTile5.Click
        Try
            Dim bx As Double = TextBox4.Text
            Dim by As Double = TextBox5.Text
            Dim bz As Double = TextBox6.Text
            Dim cx As Double = TextBox12.Text
            Dim cy As Double = TextBox13.Text
            Dim cz As Double = TextBox14.Text
            Dim ax As Double = TextBox1.Text
            Dim ay As Double = TextBox2.Text
            Dim az As Double = TextBox3.Text

            Dim v(2) As Double
            v(0) = ax
            v(1) = ay
            v(2) = az

            Dim bc(2) As Double
            ' For a=(1,0,0), b=(0,1,0) and c=(0,0,1), b×c = (1,0,0), so ans = 1.
            bc(0) = (by * cz) - (bz * cy)
            bc(1) = (bz * cx) - (bx * cz)
            bc(2) = (bx * cy) - (by * cx)

            Dim d(3) As Double
            ' Only the first three slots of d are filled and summed.
            For i = 0 To 2
                d(i) = v(i) * bc(i)
            Next
            Dim ans As Double = d(0) + d(1) + d(2)

            TextBox11.Text = (ans).ToString
        Catch
            MessageBox.Show("Invalid input.", "Galtaro Calculations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Vector triple product a×(b×c) via the expansion b(a·c) − c(a·b), which avoids computing a
    ''' cross product.
    ''' </summary>
    Private Sub MetroTile6_Click(sender As Object, e As EventArgs) Handles MetroTile6.Click
        Try

            Dim ax As Double = TextBox1.Text
            Dim ay As Double = TextBox2.Text
            Dim az As Double = TextBox3.Text
            Dim bx As Double = TextBox4.Text
            Dim by As Double = TextBox5.Text
            Dim bz As Double = TextBox6.Text
            Dim cx As Double = TextBox12.Text
            Dim cy As Double = TextBox13.Text
            Dim cz As Double = TextBox14.Text

            Dim d As Double = (ax * cx) + (ay * cy) + (az * cz)
            Dim ab As Double = (bx * ax) + (by * ay) + (bz * az)

            ' For a=(1,0,0), b=(0,1,0) and c=(1,0,0): a·c = 1 and a·b = 0, so the result is 1·b −
            ' 0·c = (0,1,0).
            Dim x As Double = (d * bx) - (ab * cx)
            Dim y As Double = (d * by) - (ab * cy)
            Dim z As Double = (d * bz) - (ab * cz)

            ' Unlike the other outputs, the j and k coefficients are wrapped in parentheses with
            ' their own sign, e.g. "0i + (1)j + (0)k".
            Dim res As String = x.ToString & "i + (" & y.ToString & ")j + (" & z.ToString & ")k"

            TextBox15.Text = res

        Catch ex As Exception
            MessageBox.Show("Invalid input.", "Galtaro Calculations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LineShape3 starts hidden when the form loads.
        LineShape3.Hide()
    End Sub
End Class
