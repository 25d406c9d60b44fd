Imports System.Drawing.Imaging
Namespace howto_redeye_reduction
    Public Class Form1

        ''' <summary>
        ''' The bitmap that is edited, displayed and saved; it stays Nothing until an image is
        ''' opened, which blocks selecting and saving.
        ''' </summary>
        Dim Bm As Bitmap
        Dim StartPoint As Point
        Dim Selection As Rectangle
        ''' <summary>
        ''' True only between a left-button press and its release; it gates drawing of the rectangle
        ''' and the red-eye pass.
        ''' </summary>
        Dim Selecting As Boolean = False

        Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
            Dim op As New OpenFileDialog
            op.Title = "Select image"
            If op.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A 32-bit copy, so that every pixel can be set.
                Using img As Image = Image.FromFile(op.FileName)
                    ' The copy no longer depends on the loaded image, so that image can be
                    ' disposed and its file released.
                    Bm = New Bitmap(img)
                End Using
                ' The box displays this same bitmap, so pixel edits show after a repaint.
                picImage.Image = Bm
            End If
        End Sub

        Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
            Dim save As New SaveFileDialog
            save.Filter = "Image Files (.png) | *.png"
            save.Title = "Save image"
            If Bm IsNot Nothing AndAlso save.ShowDialog = Windows.Forms.DialogResult.OK Then
                Bm.Save(save.FileName, ImageFormat.Png)
            End If
        End Sub

        Private Sub picImage_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picImage.MouseDown
            If Bm Is Nothing OrElse e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
            Selecting = True
            StartPoint = e.Location
            ' A click without a drag leaves a zero-size selection, so the red-eye pass changes
            ' nothing.
            Selection = New Rectangle(e.Location, Size.Empty)
        End Sub

        Private Sub picImage_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picImage.MouseMove
            If Not Selecting Then Exit Sub
            ' The rectangle may be dragged in any direction from its start point.
            Selection = Rectangle.FromLTRB(Math.Min(StartPoint.X, e.X), Math.Min(StartPoint.Y, e.Y), Math.Max(StartPoint.X, e.X), Math.Max(StartPoint.Y, e.Y))
            picImage.Invalidate()
        End Sub

        Private Sub picImage_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picImage.MouseUp
            If Not Selecting Then Exit Sub
            Selecting = False
            ' Box coordinates are used directly as bitmap pixels, with no scaling.
            RemoveRedEye(Selection)
            picImage.Invalidate()
        End Sub

        Private Sub picImage_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles picImage.Paint
            ' After release, Selecting is False, so this repaint drops the outline and shows the
            ' edited pixels.
            If Selecting Then e.Graphics.DrawRectangle(Pens.Yellow, Selection)
        End Sub

        ' In the rectangle, a pixel whose red is above both its green and its blue gets its red
        ' lowered to the mean of the two; (200, 40, 60) becomes (50, 40, 60).
        Private Sub RemoveRedEye(ByVal area As Rectangle)
            ' Clips a drag that ran past the image; with no overlap the area becomes empty and
            ' both loops skip.
            area.Intersect(New Rectangle(0, 0, Bm.Width, Bm.Height))
            For y As Integer = area.Top To area.Bottom - 1
                For x As Integer = area.Left To area.Right - 1
                    Dim c As Color = Bm.GetPixel(x, y)
                    If c.R > c.G AndAlso c.R > c.B Then
                        ' Widening to Integer keeps G + B from overflowing a Byte. Since red
                        ' exceeds both, their mean is always below red, and alpha is kept.
                        Bm.SetPixel(x, y, Color.FromArgb(c.A, (CInt(c.G) + c.B) \ 2, c.G, c.B))
                    End If
                Next
            Next
        End Sub
    End Class
End Namespace
