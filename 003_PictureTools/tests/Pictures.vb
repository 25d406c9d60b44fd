Imports System.Reflection

' Test helper: makes pictures, puts them where a form's Open puts them, and raises the
' protected mouse and scroll events that a user's hand raises.
Friend Module Pictures
    Friend ReadOnly Red As Color = Color.FromArgb(200, 40, 60)
    Friend ReadOnly Green As Color = Color.FromArgb(40, 200, 60)

    ' A picture whose left half is red and right half green.
    Friend Function Make(width As Integer, height As Integer, Optional format As Imaging.PixelFormat = Imaging.PixelFormat.Format32bppArgb) As Bitmap
        Dim bm As New Bitmap(width, height, format)
        For y = 0 To height - 1
            For x = 0 To width - 1
                bm.SetPixel(x, y, If(x < width \ 2, Red, Green))
            Next
        Next
        Return bm
    End Function

    Friend Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    Friend Sub Raise(target As Object, method As String, ParamArray args As Object())
        Dim found = target.GetType().GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).First(Function(m) m.Name = method AndAlso m.GetParameters().Length = args.Length)
        found.Invoke(target, args)
    End Sub

    Friend Function Mouse(x As Integer, y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    Friend Function Near(expected As Color, actual As Color) As Boolean
        Return Math.Abs(CInt(expected.R) - actual.R) <= 2 AndAlso Math.Abs(CInt(expected.G) - actual.G) <= 2 AndAlso Math.Abs(CInt(expected.B) - actual.B) <= 2
    End Function
End Module
