Imports Xunit

Public Class OtherFunctionsTests
    Implements IDisposable

    Private ReadOnly form As New PictureTools.OtherFunctions()

    Public Sub New()
        form.Show()
        ' Where File > Open puts the picture.
        Dim picture = Make(40, 20)
        ' Img is private, so it is set through reflection. The effects read it, while Save reads
        ' PictureBox1.
        SetField(form, "Img", picture)
        form.PictureBox1.Image = picture
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Apply(effect As Button) As Color
        effect.PerformClick()
        ' Pixel (5, 5) lies in the red left half of the 40 by 20 picture, so each expected colour
        ' is that effect applied to (200, 40, 60).
        Return DirectCast(form.PictureBox1.Image, Bitmap).GetPixel(5, 5)
    End Function

    <Fact>
    Public Sub Grayscale()
        Assert.True(Near(Color.FromArgb(90, 90, 90), Apply(form.btnGrayscale)))
    End Sub

    <Fact>
    Public Sub Sepia()
        Assert.True(Near(Color.FromArgb(121, 107, 84), Apply(form.btnSepia)))
    End Sub

    <Fact>
    Public Sub NegativeStartsFromTheOpenedPicture()
        Apply(form.btnNegative)
        ' The second click gives the same colour as a single click would, because each effect
        ' starts from Img. Stacked negatives would give the red back.
        Assert.True(Near(Color.FromArgb(55, 215, 195), Apply(form.btnNegative)))
    End Sub

    <Fact>
    Public Sub SaveWritesThePictureShown()
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Apply(form.btnNegative)
        ' Answer clicks Save while its timer types the file name into the dialog and presses Save.
        Modal.Answer(Sub() form.SaveToolStripMenuItem.PerformClick(), Sub(dialog) Modal.SaveAs(dialog, png))
        Using saved As New Bitmap(png)
            Assert.True(Near(Color.FromArgb(55, 215, 195), saved.GetPixel(5, 5)))
        End Using
        IO.File.Delete(png)
    End Sub
End Class
