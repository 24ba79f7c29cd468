Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon

    Private Sub me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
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


End Class
