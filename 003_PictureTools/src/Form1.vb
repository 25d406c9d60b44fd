''' <summary>
''' Acts as a launcher menu: each button independently opens a tool window, starts an external
''' program or closes this form, with no state shared between handlers.
''' </summary>
Public Class Form1

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        frmBasic.Show()

    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        OtherFunctions.Show()
    End Sub

    Private Sub GlassButton3_Click(sender As Object, e As EventArgs) Handles GlassButton3.Click
        Me.Close()
    End Sub

    Private Sub GlassButton4_Click(sender As Object, e As EventArgs) Handles GlassButton4.Click
        ' The relative name resolves against the current working directory.
        Process.Start("Vignettes.exe")
    End Sub

   
    Private Sub GlassButton5_Click(sender As Object, e As EventArgs) Handles GlassButton5.Click
        ' A new instance is created on every click, so repeated clicks open separate windows.
        Dim redeye As New howto_redeye_reduction.Form1
        redeye.ShowIcon = False
        redeye.ShowInTaskbar = False
        redeye.Show()
    End Sub
End Class
