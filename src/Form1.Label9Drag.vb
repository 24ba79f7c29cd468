' Lets the user drag the window by Label9: while the left button is held, each mouse move puts the
' form at the cursor's screen position plus mouseOffset.
Partial Public Class Form1
    Inherits Form

    Private Sub Label9_MouseMove(sender As Object, e As MouseEventArgs) Handles Label9.MouseMove
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Dim newLocation As Point = MousePosition
            newLocation.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = newLocation
        End If
    End Sub
End Class
