Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Only left-button drags move the window; other buttons and plain hovering do nothing.
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Screen coordinates are used because e.Location is relative to the form and shifts as
            ' the form itself moves.
            Dim mousePos As Point = Control.MousePosition
            ' For example, a cursor at (500, 300) with an offset of (-30, -10) places the form at
            ' (470, 290).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

    ''' <summary>
    ''' Grabbing the window or a label stores where the window's corner lies from the cursor, so
    ''' the MouseMove handlers keep the grabbed point under it.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown, Label2.MouseDown, Label3.MouseDown, Label4.MouseDown, Label5.MouseDown, Label6.MouseDown, Label7.MouseDown, Label8.MouseDown, Label9.MouseDown
        mouseOffset = New Point(Me.Location.X - Control.MousePosition.X, Me.Location.Y - Control.MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Hovering the tray icon shows the day, month and year line that the tick writes.
    ''' </summary>
    Private Sub NotifyIcon1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseMove
        NotifyIcon1.Text = Label7.Text
    End Sub


End Class
