Imports Xunit

Public Class RedEyeTests
    Implements IDisposable

    Private ReadOnly form As New PictureTools.howto_redeye_reduction.Form1()
    ''' <summary>
    ''' Make gives ten red (200, 40, 60) columns on the left and ten green ones on the right.
    ''' </summary>
    Private ReadOnly picture As Bitmap = Make(20, 10)

    Public Sub New()
        form.Show()
        ' Where File > Open puts the picture.
        SetField(form, "Bm", picture)
        form.picImage.Image = picture
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' The mouse handlers are protected, so Raise invokes them by name: down, one move, then up.
    ''' </summary>
    Private Sub Drag(x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        Raise(form.picImage, "OnMouseDown", Mouse(x1, y1))
        Raise(form.picImage, "OnMouseMove", Mouse(x2, y2))
        Raise(form.picImage, "OnMouseUp", Mouse(x2, y2))
    End Sub

    <Fact>
    Public Sub ADraggedRectangleLowersTheRedInsideOnly()
        ' A drag up and left from (6, 8) to (2, 2) changes pixels (2, 2) through (5, 7) but not
        ' (6, 8). The rectangle runs from the smaller to the larger corner, with the far edge left
        ' out. Red drops from 200 to 50, and green and blue stay.
        Drag(6, 8, 2, 2)
        Assert.Equal(Color.FromArgb(50, 40, 60).ToArgb(), picture.GetPixel(2, 2).ToArgb())
        Assert.Equal(Color.FromArgb(50, 40, 60).ToArgb(), picture.GetPixel(5, 7).ToArgb())
        Assert.Equal(Red.ToArgb(), picture.GetPixel(6, 8).ToArgb())
        Assert.Equal(Red.ToArgb(), picture.GetPixel(1, 1).ToArgb())
    End Sub

    <Fact>
    Public Sub OnlyPixelsRedderThanGreenAndBlueChange()
        ' These pixels have red equal to green or to blue, and they stay unchanged inside the
        ' dragged rectangle.
        picture.SetPixel(3, 3, Color.FromArgb(100, 100, 50))
        picture.SetPixel(4, 3, Color.FromArgb(100, 50, 100))
        Drag(0, 0, 20, 10)
        Assert.Equal(Color.FromArgb(100, 100, 50).ToArgb(), picture.GetPixel(3, 3).ToArgb())
        Assert.Equal(Color.FromArgb(100, 50, 100).ToArgb(), picture.GetPixel(4, 3).ToArgb())
        Assert.Equal(Green.ToArgb(), picture.GetPixel(15, 5).ToArgb())
    End Sub
End Class
