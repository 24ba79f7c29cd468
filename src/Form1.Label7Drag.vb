' While the left button is held over Label7, each mouse move places the form at the cursor shifted
' by mouseOffset.
Partial Public Class Form1
  Inherits Form


  Private Sub Label7_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseMove
    If e.Button = Windows.Forms.MouseButtons.Left Then

      ' MousePosition is in screen coordinates, the same space as the form's Location.
      Dim mousePos As Point = MousePosition
      mousePos.Offset(mouseOffset.X, mouseOffset.Y)
      Location = mousePos

    End If

  End Sub

End Class
