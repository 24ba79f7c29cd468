' Moves the form with the cursor while the left mouse button is held over Label4.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Events"

    Private Sub Label4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As Point = MousePosition
            ' The cursor's screen position, shifted by mouseOffset, becomes the form's new
            ' top-left corner.
            p.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = p
        End If

    End Sub

#End Region

End Class
