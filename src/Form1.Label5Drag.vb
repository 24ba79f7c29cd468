Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Left-button drags on Label5 move the window by the offset stored at MouseDown.
    ''' </summary>
    Private Sub Label5_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label5.MouseMove
        Dim mousePos As Point
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Screen coordinates are needed, because e.Location would be relative to Label5.
            mousePos = Control.MousePosition
            ' Cursor screen position plus offset becomes the window's top-left corner.
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

End Class
