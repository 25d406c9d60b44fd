Imports Xunit

Public Class frmBasicTests
    Implements IDisposable

    Private ReadOnly form As New PictureTools.frmBasic()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Puts the picture where File > Open puts it, and lets Open's LoadImage show it.
    Private Sub Open(picture As Image)
        SetField(form, "Img", picture)
        ' LoadImage takes no arguments, and Raise picks a method by its name and its number of
        ' arguments.
        Raise(form, "LoadImage")
    End Sub

    <Fact>
    Public Sub OpenShowsThePictureAndItsSize()
        Open(Make(40, 20))
        Assert.Equal(New Size(40, 20), form.PictureBox1.Image.Size)
        ' The label shows the picture's Size as ToString formats it.
        Assert.Equal("{Width=40, Height=20}", form.lbloriginalSize.Text)
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileThatIsNotAPicture()
        Dim picture = Make(40, 20)
        Open(picture)
        Dim file = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, "not a picture")
        Dim refused As String = Nothing
        Modal.Answer(Sub() form.OpenToolStripMenuItem.PerformClick(),
            Sub(dialog)
                ' The message that follows the dialog is answered once the dialog has closed.
                Dim watch As New Timer With {.Interval = 100}
                AddHandler watch.Tick,
                    Sub()
                        ' The message box is the modal form that is not the dialog. Until it
                        ' appears this is Nothing, and the timer keeps ticking.
                        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f IsNot dialog)
                        If box Is Nothing Then Return
                        ' Disposing the timer stops it, so it cannot answer another box later.
                        watch.Dispose()
                        refused = Modal.Message(box)
                        box.Close()
                    End Sub
                watch.Start()
                ' The file-name box is taken to be the ComboBox with the editable DropDown style.
                ' Typing the path there and pressing Open chooses the text file.
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
            End Sub)
        Assert.Equal(": Invalid Image", refused)
        ' Assert.Same checks for the very same object, so a refused file leaves the shown picture
        ' untouched.
        Assert.Same(picture, form.PictureBox1.Image)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub ResizeByAPercentage()
        ' OK with nothing opened leaves the picture box empty instead of failing.
        form.btnOk.PerformClick()
        Assert.Null(form.PictureBox1.Image)
        Open(Make(333, 333))
        ' OK at the 100% shown keeps the size.
        form.btnOk.PerformClick()
        Assert.Equal(New Size(333, 333), form.PictureBox1.Image.Size)
        ' Index 49 halves the size, as the 40 by 20 and 50 by 30 cases below also show. Half of
        ' 333 is 166.5, which comes out as 166.
        form.DomainUpDown1.SelectedIndex = 49
        ' The label updates as soon as the selection changes, before OK is pressed.
        Assert.Equal("{Width=166, Height=166}", form.lblModifiedSize.Text)
        form.btnOk.PerformClick()
        Assert.Equal(New Size(166, 166), form.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub AnInvalidPercentageIsRefused()
        Open(Make(40, 20))
        form.DomainUpDown1.SelectedIndex = 49
        ' Text typed into the box, which Windows reports as a change and Mono does not.
        form.DomainUpDown1.Text = "half"
        ' OnSelectedItemChanged takes a sender and event args, so Raise finds the two-argument
        ' method. Answer closes the message box and returns it.
        Dim shown = Modal.Answer(Sub() Raise(form.DomainUpDown1, "OnSelectedItemChanged", form.DomainUpDown1, EventArgs.Empty))
        Assert.Equal(": Invalid Percentage", Modal.Message(shown))
        ' The label keeps the last valid size, half of 40 by 20.
        Assert.Equal("{Width=20, Height=10}", form.lblModifiedSize.Text)
    End Sub

    <Fact>
    Public Sub BrightnessFromTheTrackBar()
        ' Scrolling with nothing opened leaves no image.
        Raise(form.TrackBarBrightness, "OnScroll", EventArgs.Empty)
        Assert.Null(form.PictureBox1.Image)
        Open(Make(40, 20))
        ' A value of 25 adds 25 percent of 255, about 64, to each channel. Red (200, 40, 60)
        ' becomes (264, clipped to 255, then 104, 124).
        form.TrackBarBrightness.Value = 25
        Raise(form.TrackBarBrightness, "OnScroll", EventArgs.Empty)
        Assert.Equal("25", form.DomainUpDownBrightness.Text)
        Assert.True(Near(Color.FromArgb(255, 104, 124), DirectCast(form.PictureBox1.Image, Bitmap).GetPixel(5, 5)))
        ' Lowering it stops a channel at 0: red (200, 40, 60) at -20 gives (149, 0, 9).
        form.TrackBarBrightness.Value = -20
        ' 149 is 200 - 51, not 255 - 51, so this scroll starts from the opened picture and not
        ' from the brightened one.
        Raise(form.TrackBarBrightness, "OnScroll", EventArgs.Empty)
        Assert.True(Near(Color.FromArgb(149, 0, 9), DirectCast(form.PictureBox1.Image, Bitmap).GetPixel(5, 5)))
    End Sub

    Private Sub Drag(x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        ' The crop tab is selected and Make Selection is clicked before the drag, as a user would.
        form.TabControl1.SelectedTab = form.TabPage3
        form.btnMakeSelection.PerformClick()
        Raise(form.PictureBox1, "OnMouseDown", Mouse(x1, y1))
        Raise(form.PictureBox1, "OnMouseMove", Mouse(x2, y2))
        Raise(form.PictureBox1, "OnMouseUp", Mouse(x2, y2))
        form.btnCrop.PerformClick()
    End Sub

    <Fact>
    Public Sub CropToTheDraggedSelection()
        Open(Make(40, 20))
        Drag(10, 10, 60, 40)
        ' The drag from (10, 10) to (60, 40) gives 50 by 30, although the picture is only 40 by
        ' 20. The crop takes the dragged size and does not clip it to the picture.
        Assert.Equal(New Size(50, 30), form.PictureBox1.Image.Size)
        Assert.False(form.btnCrop.Enabled)
        ' A percentage then applies to the cropped picture.
        form.TabControl1.SelectedTab = form.TabPage1
        form.DomainUpDown1.SelectedIndex = 49
        form.btnOk.PerformClick()
        Assert.Equal(New Size(25, 15), form.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub ACropDraggedToTheLeftDoesNothing()
        Dim picture = Make(40, 20)
        Open(picture)
        ' Dragged from lower right to upper left, the crop keeps the same picture object and
        ' leaves Crop enabled.
        Drag(60, 40, 10, 10)
        Assert.Same(picture, form.PictureBox1.Image)
        Assert.True(form.btnCrop.Enabled)
    End Sub

    <Fact>
    Public Sub RotateAndFlip()
        ' Every rotate and flip button, clicked with nothing opened, must leave the picture box
        ' empty.
        For Each button As Button In form.TabPage4.Controls
            button.PerformClick()
        Next
        Assert.Null(form.PictureBox1.Image)
        Dim picture = Make(40, 20, Imaging.PixelFormat.Format24bppRgb)
        picture.SetPixel(0, 0, Color.Blue)
        ' Opened as File > Open does, from a 24-bit PNG on disk.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        ' Saved and reloaded so the picture comes from Image.FromFile as a 24-bit PNG, as File >
        ' Open gives it.
        picture.Save(file, Imaging.ImageFormat.Png)
        Open(Image.FromFile(file))
        form.TabControl1.SelectedTab = form.TabPage4
        ' Each entry holds a button name, the expected width and height, and where the blue pixel
        ' that began at (0, 0) ends up. The turns build on each other: right gives 20 by 40 with
        ' blue at (19, 0), left undoes that, and the two flips carry it to (39, 0) and then to
        ' (39, 19).
        For Each turn In {"btnRotateRight 20 40 19 0", "btnRotateLeft 40 20 0 0", "btnRotateHorizantal 40 20 39 0", "btnRotatevertical 40 20 39 19"}
            Dim parts = turn.Split(" "c)
            DirectCast(form.TabPage4.Controls(parts(0)), Button).PerformClick()
            Dim shown = DirectCast(form.PictureBox1.Image, Bitmap)
            Assert.Equal(New Size(CInt(parts(1)), CInt(parts(2))), shown.Size)
            ' lbloriginalSize follows each new size.
            Assert.Equal(shown.Size.ToString(), form.lbloriginalSize.Text)
            Assert.Equal(Color.Blue.ToArgb(), shown.GetPixel(CInt(parts(3)), CInt(parts(4))).ToArgb())
        Next
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SaveWritesAPng()
        Dim jpeg = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".jpg")
        Dim png = IO.Path.ChangeExtension(jpeg, ".png")
        ' The source is a JPEG, so a PNG signature in the output shows the picture was converted
        ' on save.
        Make(40, 20).Save(jpeg, Imaging.ImageFormat.Jpeg)
        Open(Image.FromFile(jpeg))
        Modal.Answer(Sub() form.SaveToolStripMenuItem.PerformClick(), Sub(dialog) Modal.SaveAs(dialog, png))
        ' These are the first four bytes of the PNG file signature.
        Assert.Equal(New Byte() {137, 80, 78, 71}, IO.File.ReadAllBytes(png).Take(4).ToArray())
        IO.File.Delete(jpeg)
        IO.File.Delete(png)
    End Sub

    <Fact>
    Public Sub ExitClosesTheEditor()
        form.ExitToolStripMenuItem.PerformClick()
        ' Exit closes the editor, and closing a shown form disposes it.
        Assert.True(form.IsDisposed)
    End Sub
End Class
