' Lets the user drag the form by Label1: while the left button is held, the form follows the
' cursor, shifted by mouseOffset.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Label1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Dim offset As Point
        If e.Button = Windows.Forms.MouseButtons.Left Then
            offset = MousePosition
            ' MousePosition is in screen coordinates, so adding mouseOffset yields the form's new
            ' top-left position on screen.
            offset.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = offset
        End If
    End Sub
End Class
