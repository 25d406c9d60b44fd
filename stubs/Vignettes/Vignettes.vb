Imports System.Drawing.Imaging

' Stand-in for Vignettes.exe, the separate program that Picture Tools' "Vignette" button starts
' and that is not in these files. It is not that program: a window titled "Vignettes" with Open
' and Save, showing the opened picture with its edges darkened by their distance from the centre.
Public Class Vignettes
    Inherits Form

    Private ReadOnly Picture As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}

    Shared Sub Main()
        Application.Run(New Vignettes)
    End Sub

    Public Sub New()
        Text = "Vignettes"
        ClientSize = New Size(640, 480)
        Dim menu As New MenuStrip
        Dim file As New ToolStripMenuItem("File")
        file.DropDownItems.Add("Open", Nothing, AddressOf OpenPicture)
        file.DropDownItems.Add("Save", Nothing, AddressOf SavePicture)
        menu.Items.Add(file)
        Controls.Add(Picture)
        Controls.Add(menu)
    End Sub

    Private Sub OpenPicture(sender As Object, e As EventArgs)
        Dim op As New OpenFileDialog With {.Title = "Select image"}
        If op.ShowDialog() = DialogResult.OK Then
            Using img = Image.FromFile(op.FileName)
                Picture.Image = Vignette(New Bitmap(img))
            End Using
        End If
    End Sub

    Private Sub SavePicture(sender As Object, e As EventArgs)
        Dim save As New SaveFileDialog With {.Filter = "Image Files (.png) | *.png", .Title = "Save image"}
        If Picture.Image IsNot Nothing AndAlso save.ShowDialog() = DialogResult.OK Then
            Picture.Image.Save(save.FileName, ImageFormat.Png)
        End If
    End Sub

    ' Each pixel keeps 1 - 0.8·d² of its colour, d being its distance from the centre as a share
    ' of the corner's.
    Private Shared Function Vignette(bm As Bitmap) As Bitmap
        Dim cx As Double = bm.Width / 2, cy As Double = bm.Height / 2
        Dim far As Double = (cx * cx) + (cy * cy)
        For y = 0 To bm.Height - 1
            For x = 0 To bm.Width - 1
                Dim f As Double = 1 - 0.8 * (((x - cx) * (x - cx)) + ((y - cy) * (y - cy))) / far
                Dim c = bm.GetPixel(x, y)
                bm.SetPixel(x, y, Color.FromArgb(c.A, CInt(c.R * f), CInt(c.G * f), CInt(c.B * f)))
            Next
        Next
        Return bm
    End Function
End Class
