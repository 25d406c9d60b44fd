' Shows a picture opened from disk and edits it: a resize by percentage, brightness, a crop to a
' rectangle dragged with the mouse, quarter turns and flips, and a save as PNG. Img holds the
' opened picture and is the source of every brightness step, while resize, crop, rotate and flip
' work on whatever PictureBox1 shows at that moment. OriginalImageSize is the base that the
' percentage in DomainUpDown1 scales into ModifiedImageSize. Crop, brightness and loading reset
' that base and call the percentage handler directly to recompute the target, and turns swap both
' sizes. Cropping needs Make Selection first, then a left-button drag that stores the corner and
' extent in the crop fields.
Imports System.Drawing.Drawing2D
Public Class frmBasic

    ''' <summary>
    ''' The opened picture. Brightness always redraws from it, so a brightness change replaces any
    ''' resize, crop or turn on screen with Img at the new brightness.
    ''' </summary>
    Dim Img As Image
    ''' <summary>
    ''' OriginalImageSize is the base for the percentage, and ModifiedImageSize is the target size
    ''' that btnOk draws to.
    ''' </summary>
    Dim OriginalImageSize, ModifiedImageSize As Size

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim op As New OpenFileDialog
        op.Filter = ""
        op.Title = "Select image"
        If op.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim previous As Image = Img
            ' A file that is not a picture is refused, and the picture shown stays.
            Try
                Img = Image.FromFile(op.FileName)
            Catch ex As Exception
                MessageBox.Show("Invalid Image")
                Exit Sub
            End Try
            LoadImage()
            ' The old picture is disposed only after LoadImage has pointed PictureBox1 at the new
            ' one, so the box never holds a disposed image. Nothing is disposed on the first open.
            If previous IsNot Nothing Then previous.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Needs Img to be set. It shows Img and makes its size the new base, so the current percentage
    ''' is applied to it at once.
    ''' </summary>
    Private Sub LoadImage()

        Dim originalWidth, originalHeight As Integer

        originalWidth = Img.Width
        originalHeight = Img.Height
        PictureBox1.Image = Img
        PictureBoxLocation()

        OriginalImageSize = New Size(originalWidth, originalHeight)
        ' Called directly, with no sender, so ModifiedImageSize is recomputed from the new base.
        ' For example, 640x480 at the default 100 stays 640x480.
        DomainUpDown1_SelectedItemChanged(Nothing, Nothing)
        SetResizeInfo()
    End Sub

    ''' <summary>
    ''' Centres the box in the left panel on each axis where it fits and pins it to 0 where it does
    ''' not. For example, a panel 800 wide and a box 500 wide give locX = (800 - 500) \ 2 = 150.
    ''' </summary>
    Private Sub PictureBoxLocation()

        Dim locX As Integer = 0
        Dim locY As Integer = 0

        If SplitContainer1.Panel1.Width > PictureBox1.Width Then
            locX = (SplitContainer1.Panel1.Width - PictureBox1.Width) \ 2
        End If

        If SplitContainer1.Panel1.Height > PictureBox1.Height Then
            locY = (SplitContainer1.Panel1.Height - PictureBox1.Height) \ 2
        End If

        PictureBox1.Location = New Point(locX, locY)

    End Sub

    Private Sub SplitContainer1_Panel1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitContainer1.Panel1.Resize
        ' Keeps the picture centred while the panel is resized.
        PictureBoxLocation()
    End Sub

    Private Sub frmBasic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDomainUpDown()
        ' Crop stays disabled until Make Selection is pressed.
        btnCrop.Enabled = False


    End Sub

    Private Sub BindDomainUpDown()

        ' Offers percentages from 1 to 999.
        For Count As Integer = 1 To 999
            DomainUpDown1.Items.Add(Count)

        Next
        ' Starts at 100%, which leaves the size unchanged.
        DomainUpDown1.Text = 100

    End Sub

    Private Sub SetResizeInfo()
        lbloriginalSize.Text = OriginalImageSize.ToString
        lblModifiedSize.Text = ModifiedImageSize.ToString
    End Sub

    ''' <summary>
    ''' Raised by the control, and also called directly by loading, crop and brightness to recompute
    ''' ModifiedImageSize from a new base.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged

        Dim percentage As Integer = 0
        Try
            percentage = Convert.ToInt32(DomainUpDown1.Text)
            ' Scales both sides of the base size and truncates by integer division. For
            ' example, 640x480 at 50% gives 320x240, and 333x333 at 50% gives 166x166. Text that
            ' is not a number, or overflows, lands in the Catch.
            ModifiedImageSize = New Size(OriginalImageSize.Width * percentage \ 100, OriginalImageSize.Height * percentage \ 100)
            SetResizeInfo()
        Catch ex As Exception
            ' On failure ModifiedImageSize and the labels keep their previous values.
            MessageBox.Show("Invalid Percentage")

        End Try

    End Sub



    ''' <summary>
    ''' Scales the picture shown to ModifiedImageSize. The target comes from OriginalImageSize and
    ''' not from the shown picture, so pressing OK twice at 50% gives the same size as pressing it
    ''' once.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If PictureBox1.Image Is Nothing Then Exit Sub
        Dim originalImage As New Bitmap(PictureBox1.Image)
        Dim modifiedImage As New Bitmap(ModifiedImageSize.Width, ModifiedImageSize.Height)

        Dim graphic As Graphics = Graphics.FromImage(modifiedImage)
        ' The draw is one pixel wider and taller than the new bitmap, so the scaled picture
        ' reaches past its right and bottom edges and the bitmap clips what is left over.
        graphic.DrawImage(originalImage, 0, 0, modifiedImage.Width + 1, modifiedImage.Height + 1)
        graphic.Dispose()
        originalImage.Dispose()


        PictureBox1.Image = modifiedImage
        ' The box takes the new size before it is centred again.
        PictureBox1.Width = modifiedImage.Width
        PictureBox1.Height = modifiedImage.Height
        PictureBoxLocation()
        ''Make center
    End Sub
    Private Sub TrackBarBrightness_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarBrightness.Scroll
        DomainUpDownBrightness.Text = TrackBarBrightness.Value
        ' The slider and its number still move when no picture is open, but nothing is drawn.
        If Img Is Nothing Then Exit Sub

        ' Each slider step is one hundredth. A value of 30 gives 0.3, and -30 gives -0.3.
        Dim brightness As Double = 0.01F * Me.TrackBarBrightness.Value
        ' Under Mono, libgdiplus clamps a result above 1 but wraps one below 0. A darkening is
        ' therefore drawn on the complement (sign -1), lightened by the opposite offset, which
        ' clamps at 1, and the complement is taken again after the draw.
        Dim sign As Single = If(brightness < 0, -1, 1)
        Dim shift As Single = If(brightness < 0, 1 - brightness, brightness)
        ' Row 4 holds the offsets added to red, green and blue, and the diagonal scales them by
        ' sign. Alpha keeps factor 1. At 0.3 each channel c becomes c + 0.3, clamped at 1.
        Dim matrixItems As Single()() = New Single()() {New Single() {sign, 0, 0, 0, 0}, New Single() {0, sign, 0, 0, 0}, New Single() {0, 0, sign, 0, 0}, New Single() {0, 0, 0, 1, 0}, New Single() {shift, shift, shift, 0, 1}}

        Dim colorMatrix As New System.Drawing.Imaging.ColorMatrix(matrixItems)
        Dim imageAttributes As New System.Drawing.Imaging.ImageAttributes

        imageAttributes.SetColorMatrix(colorMatrix, Drawing.Imaging.ColorMatrixFlag.[Default], Drawing.Imaging.ColorAdjustType.Bitmap)

        Dim brightened As New System.Drawing.Bitmap(Img.Width, Img.Height)
        Dim graphic As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(brightened)
        ' Draws from Img, one pixel past each edge as in btnOk, with the matrix applied.
        graphic.DrawImage(Img, New Rectangle(0, 0, brightened.Width + 1, brightened.Height + 1), 0, 0, brightened.Width + 1, brightened.Height + 1, GraphicsUnit.Pixel, imageAttributes)
        ' Worked case at -0.3: the first draw gives 1.3 - c, so c = 0.2 gives 1.1, clamped to 1.
        ' The second draw gives 1 - 1 = 0, and c = 0.8 gives 1 - 0.5 = 0.5, the same as 0.8 - 0.3.
        If brightness < 0 Then
            ' Keeps sign -1 but sets the offset to 1, so this pass maps each channel x to 1 - x.
            matrixItems(4) = New Single() {1, 1, 1, 0, 1}
            imageAttributes.SetColorMatrix(New System.Drawing.Imaging.ColorMatrix(matrixItems), Drawing.Imaging.ColorMatrixFlag.[Default], Drawing.Imaging.ColorAdjustType.Bitmap)
            ' SourceCopy replaces the pixels instead of blending the second pass over the first.
            graphic.CompositingMode = CompositingMode.SourceCopy
            ' A separate copy is the source, because the pass reads and writes the same picture.
            ' Using disposes the copy afterwards.
            Using copy As Image = brightened.Clone()
                graphic.DrawImage(copy, New Rectangle(0, 0, brightened.Width + 1, brightened.Height + 1), 0, 0, brightened.Width + 1, brightened.Height + 1, GraphicsUnit.Pixel, imageAttributes)
            End Using
        End If
        graphic.Dispose()
        imageAttributes.Dispose()

        ' The picture this step replaces is released, unless it is Img, which the next step uses.
        Dim replaced As Image = PictureBox1.Image
        PictureBox1.Image = brightened
        If replaced IsNot Img Then replaced.Dispose()
        ' The picture shown is Img's size again, so a percentage resize starts from it.
        OriginalImageSize = brightened.Size
        DomainUpDown1_SelectedItemChanged(Nothing, Nothing)

    End Sub


    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If TabControl1.SelectedIndex = 4 Then
            Dim bt As System.Drawing.Point
            bt = e.Location
        Else
            Me.Cursor = Cursors.Default
            ' Only after Make Selection is pressed. A left press records the start corner and a
            ' new dashed pen.
            If Makeselection = True Then
                Try
                    If e.Button = Windows.Forms.MouseButtons.Left Then
                        Me.Cursor = Cursors.Cross
                        cropX = e.X
                        cropY = e.Y
                        ' set the pen color
                        cropPen = New Pen(Color.Black, 1)
                        ' set pen style
                        cropPen.DashStyle = DashStyle.DashDotDot
                    End If
                    ' Repaints the box, which wipes a rectangle drawn earlier through
                    ' CreateGraphics, since that drawing is not kept.
                    PictureBox1.Refresh()
                Catch ex As Exception

                End Try
            End If
        End If

    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' Puts back the cursor that a left press changed to a cross.
        If Makeselection = True Then
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Dim oCropX, oCropY As Integer

    ''' <summary>
    ''' The crop rectangle in PictureBox1 client coordinates: the corner from the press and the
    ''' extent from the last move with the left button down.
    ''' </summary>
    Dim cropX, cropY, cropWidth, _
    cropHeight As Integer
    Public cropPen As Pen
    Public cropDashStyle As Drawing2D.DashStyle = DashStyle.DashDot
    ''' <summary>
    ''' Set by Make Selection and never cleared, so dragging keeps drawing selections after a crop.
    ''' </summary>
    Private Makeselection As Boolean = False
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove


        If TabControl1.SelectedIndex = 4 Then
            Dim bt As System.Drawing.Point
            bt = e.Location
        Else
            ' set the starting cursor
            Me.Cursor = Cursors.Default
            If Makeselection = True Then
                Try
                    ' if there is no image, then exit the sub
                    If PictureBox1.Image Is Nothing Then Exit Sub
                    If e.Button = Windows.Forms.MouseButtons.Left Then
                        ' Clears the previous rectangle, so only the current one shows while
                        ' dragging.
                        PictureBox1.Refresh()
                        ' Extent from the start corner to the pointer. btnCrop reads these values
                        ' later.
                        cropWidth = e.X - cropX
                        cropHeight = e.Y - cropY
                        ' draw the rectangle
                        Using selection As Graphics = PictureBox1.CreateGraphics()
                            selection.DrawRectangle(cropPen, cropX, cropY, cropWidth, cropHeight)
                        End Using
                    End If
                Catch
                    If Err.Number = 5 Then Exit Sub
                End Try
            End If
        End If

    End Sub
    Private Sub btnCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrop.Click
        Try
            ' set the cursor
            Me.Cursor = Cursors.Default
            Try
                ' Dragging left or up gives a negative width or height, so no crop happens.
                If cropWidth < 1 OrElse cropHeight < 1 Then Exit Sub
                'original image
                Dim bt As Bitmap : Dim g As Graphics
                Dim destrect As Rectangle = New Rectangle(cropX, cropY, cropWidth, cropHeight)
                ' A copy scaled to the box size, so that the selection, taken in box coordinates,
                ' lines up with its pixels. For example, a box of 400x300 and a selection at (10,
                ' 20) of 100x50 give a 100x50 result cut from that spot.
                Dim bmpImage As New Bitmap(PictureBox1.Image, PictureBox1.Width, PictureBox1.Height)
                ' modified image
                ' create a new bitmap
                bt = New Bitmap(cropWidth, cropHeight)
                ' create a new graphic
                g = Graphics.FromImage(bt)
                ' set the interpolationmode of the graphic
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                'draw rectangle 
                g.DrawImage(bmpImage, 0, 0, destrect, GraphicsUnit.Pixel)
                g.Dispose()
                bmpImage.Dispose()

                PictureBox1.Image = bt
                PictureBox1.Width = bt.Width
                PictureBox1.Height = bt.Height
                PictureBoxLocation()
                ' A percentage resize now starts from the cropped size.
                OriginalImageSize = bt.Size
                DomainUpDown1_SelectedItemChanged(Nothing, Nothing)
                ' Another crop needs Make Selection to be pressed again. Errors in either Try are
                ' swallowed, and the picture stays as it was.
                btnCrop.Enabled = False
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnMakeSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMakeSelection.Click
        Makeselection = True
        btnCrop.Enabled = True
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub btnRotateLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRotateLeft.Click

        ' RotateFlip changes the image in place. The PictureBox does not notice, so Refresh is
        ' needed. A clone first: under Mono, libgdiplus aborts rotating an opened picture that has
        ' been drawn. The sizes for a percentage resize turn with the picture.
        If PictureBox1.Image Is Nothing Then Exit Sub
        PictureBox1.Image = PictureBox1.Image.Clone()
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        PictureBox1.Refresh()
        ' A quarter turn swaps width and height. For example, a 640x480 base becomes 480x640.
        OriginalImageSize = New Size(OriginalImageSize.Height, OriginalImageSize.Width)
        ModifiedImageSize = New Size(ModifiedImageSize.Height, ModifiedImageSize.Width)
        SetResizeInfo()

    End Sub

    Private Sub btnRotateRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRotateRight.Click

        If PictureBox1.Image Is Nothing Then Exit Sub
        ' The same clone as in the left turn, turned the other way.
        PictureBox1.Image = PictureBox1.Image.Clone()
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PictureBox1.Refresh()
        ' A quarter turn swaps the sizes, as in the left turn.
        OriginalImageSize = New Size(OriginalImageSize.Height, OriginalImageSize.Width)
        ModifiedImageSize = New Size(ModifiedImageSize.Height, ModifiedImageSize.Width)
        SetResizeInfo()

    End Sub

    Private Sub btnRotateHorizantal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRotateHorizantal.Click

        ' A clone first: under Mono, libgdiplus does not flip a picture that has been drawn.
        If PictureBox1.Image Is Nothing Then Exit Sub
        ' A flip keeps the size, so the resize sizes are left alone.
        PictureBox1.Image = PictureBox1.Image.Clone()
        PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
        PictureBox1.Refresh()
    End Sub

    Private Sub btnRotatevertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRotatevertical.Click

        If PictureBox1.Image Is Nothing Then Exit Sub
        PictureBox1.Image = PictureBox1.Image.Clone()
        ' A half turn followed by a flip across X gives the same picture as a flip across Y alone.
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
        PictureBox1.Refresh()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        ' The picture is saved as PNG, whatever extension is typed.
        save.Filter = "Image Files (.png) | *.png"
        save.Title = "Save image"
        If PictureBox1.Image IsNot Nothing AndAlso save.ShowDialog = Windows.Forms.DialogResult.OK Then
        PictureBox1.Image.Save(save.FileName, Imaging.ImageFormat.Png)
        ' After saving, Img is put back in the box and the sizes are recomputed from it.
        LoadImage()
        End If


    End Sub
    Dim imageFiles As String() = Nothing
    Dim selected As Integer = 0


    Dim begin As Integer = 0
    Dim [end] As Integer = 0
    Dim dirpath As String
    Dim imgpath As String
    Dim num As Integer = 1
    Dim lst As New List(Of String)()
    Dim nextimg As String
    Dim nextint As Integer = lst.IndexOf(imgpath) + 1
    Dim prevint As Integer = lst.IndexOf(imgpath) - 1
    Dim previmg As String
    Dim effectvalue As Integer = 0


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub
End Class
