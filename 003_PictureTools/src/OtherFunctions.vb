Imports System.Drawing.Imaging
Public Class OtherFunctions

    ''' <summary>
    ''' The picture as opened from disk. ApplyColorMatrix reads it but never writes it, so
    ''' PictureBox1 can show a derived bitmap while Img keeps the original. It is Nothing until File
    ''' &gt; Open succeeds.
    ''' </summary>
    Dim Img As Image

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim op As New OpenFileDialog
        op.Title = "Select image"
        If op.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Image.FromFile keeps the file locked for as long as the Image lives.
            Img = Image.FromFile(op.FileName)
            PictureBox1.Image = Img
        End If
    End Sub

    ' Like the brightness in frmBasic, each effect starts from Img, the opened picture, so effects
    ' never stack.
    Private Sub ApplyColorMatrix(ByVal matrixItems As Single()())
        ' With nothing opened, an effect button does nothing instead of drawing from a null image.
        If Img Is Nothing Then Exit Sub
        Dim imageAttributes As New ImageAttributes
        ' GDI+ multiplies the row (R, G, B, A, 1), with each channel scaled to 0..1, by this
        ' matrix. Output channel j is the sum of input channel i times matrixItems(i)(j), the
        ' fifth row adds a constant, and each result is clamped to 0..1.
        imageAttributes.SetColorMatrix(New ColorMatrix(matrixItems), ColorMatrixFlag.Default, ColorAdjustType.Bitmap)

        Dim bitmap As New Bitmap(Img.Width, Img.Height)
        Dim graphic As Graphics = Graphics.FromImage(bitmap)
        ' The source is the whole of Img and the destination is the whole new bitmap, so the
        ' result keeps the picture's size pixel for pixel while the matrix is applied during the
        ' draw.
        graphic.DrawImage(Img, New Rectangle(0, 0, bitmap.Width, bitmap.Height), 0, 0, Img.Width, Img.Height, GraphicsUnit.Pixel, imageAttributes)
        graphic.Dispose()
        ' Only the display changes, so Save writes this result while Img stays the source for the
        ' next effect.
        PictureBox1.Image = bitmap
    End Sub

    ''' <summary>
    ''' Red (200, 40, 60) gives about 90 in every channel: 59.8 + 23.5 + 6.8.
    ''' </summary>
    Private Sub btnGrayscale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrayscale.Click
        ' Each channel becomes the luminance 0.299 R + 0.587 G + 0.114 B.
        ApplyColorMatrix(New Single()() {New Single() {0.299, 0.299, 0.299, 0, 0}, New Single() {0.587, 0.587, 0.587, 0, 0}, New Single() {0.114, 0.114, 0.114, 0, 0}, New Single() {0, 0, 0, 1, 0}, New Single() {0, 0, 0, 0, 1}})
    End Sub

    Private Sub btnSepia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSepia.Click
        ' Output red is 0.393 R + 0.769 G + 0.189 B, and the other channels follow their columns.
        ' Red (200, 40, 60) becomes about (121, 107, 84), and bright inputs clip at 255.
        ApplyColorMatrix(New Single()() {New Single() {0.393, 0.349, 0.272, 0, 0}, New Single() {0.769, 0.686, 0.534, 0, 0}, New Single() {0.189, 0.168, 0.131, 0, 0}, New Single() {0, 0, 0, 1, 0}, New Single() {0, 0, 0, 0, 1}})
    End Sub

    ''' <summary>
    ''' The fifth row adds 255 to each colour after the -1 diagonal negates it, and alpha passes
    ''' through, so red (200, 40, 60) becomes (55, 215, 195).
    ''' </summary>
    Private Sub btnNegative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNegative.Click
        ' Each channel c becomes 1 - c.
        ApplyColorMatrix(New Single()() {New Single() {-1, 0, 0, 0, 0}, New Single() {0, -1, 0, 0, 0}, New Single() {0, 0, -1, 0, 0}, New Single() {0, 0, 0, 1, 0}, New Single() {1, 1, 1, 0, 1}})
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        save.Filter = "Image Files (.png) | *.png"
        save.Title = "Save image"
        ' No dialog opens when nothing is shown, and whatever is shown is written in PNG format,
        ' whatever name is typed.
        If PictureBox1.Image IsNot Nothing AndAlso save.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox1.Image.Save(save.FileName, ImageFormat.Png)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
