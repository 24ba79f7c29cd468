Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A left-button drag over Label3 moves the whole form.
    ''' </summary>
    Private Sub Label3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        If e.Button = MouseButtons.Left Then
            Dim mousePos As Point
            mousePos = MousePosition
            ' Cursor (300, 200) plus a MouseDown offset of (-50, -8) gives (250, 192).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

End Class
