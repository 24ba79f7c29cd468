' Moves the form to follow the cursor while the left button is held over Label8, shifted by
' mouseOffset.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Label8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mousePos As Point = System.Windows.Forms.Control.MousePosition
            ' Cursor (500,300) plus offset (-20,-10) puts the form at (480,290).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

End Class
