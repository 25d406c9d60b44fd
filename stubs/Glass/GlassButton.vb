' Stand-in for the outside control Glass.GlassButton, which no registry here serves. It is not
' that control: a plain button with the OuterBorderColor property that 003_PictureTools sets,
' raising Click as any button does.
Namespace Glass

    Public Class GlassButton
        Inherits Button

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            BackColor = Color.FromArgb(48, 48, 48)
            ForeColor = Color.White
        End Sub

        Public Property OuterBorderColor As Color
    End Class

End Namespace
