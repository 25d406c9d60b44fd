Imports System.Reflection

' Test helper: answers the modal windows (message boxes, file dialogs) that a handler shows.
Friend Module Modal
    ' Runs an action that shows a modal window, answers that window with respond (or closes
    ' it), and returns the window.
    Friend Function Answer(action As Action, Optional respond As Action(Of Form) = Nothing) As Form
        Dim shown As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If shown Is Nothing Then Return
                timer.Stop()
                If respond Is Nothing Then shown.Close() Else respond(shown)
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function

    ' The caption and text of a message box that Answer returned.
    Friend Function Message(box As Form) As String
        Return box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ' Answers a save dialog with a file name.
    Friend Sub SaveAs(dialog As Form, fileName As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text = "").Text = fileName
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
    End Sub
End Module
