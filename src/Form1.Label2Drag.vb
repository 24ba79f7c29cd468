' Lets the user drag the form by holding the left button on Label2, moving it to the screen cursor
' position shifted by mouseOffset.
Partial Class Form1
    Inherits System.Windows.Forms.Form


    'Drag Form By hold its Top part

    Private Sub Label2_MouseMove(sender As Object, e As MouseEventArgs) Handles Label2.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mousePos As Point = MousePosition

            ' Cursor (500,300) with offset (-20,-10) puts the form's corner at (480,290).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos

        End If

    End Sub

End Class
