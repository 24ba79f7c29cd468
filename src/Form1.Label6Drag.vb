' Dragging Label6 with the left mouse button moves the whole form along with the cursor.
Option Strict On


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Label6_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mousePos As Point = System.Windows.Forms.Control.MousePosition
            ' Screen cursor position plus mouseOffset, so cursor (300,200) with offset (-20,-10)
            ' puts the form at (280,190).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

End Class
