Public Class Form5

    ''' <summary>
    ''' A user's click appends CheckBoxN's new Checked value to checkN.sor, which Form1_Load reads
    ''' back; Click is used because Form1_Load sets Checked while it holds those files open.
    ''' </summary>
    Private Sub CheckBox_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click, CheckBox2.Click, CheckBox3.Click, CheckBox4.Click
        Dim box As CheckBox = CType(sender, CheckBox)
        Dim number As Integer = FreeFile()
        FileOpen(number, "check" & Mid(box.Name, 9) & ".sor", OpenMode.Append)
        PrintLine(number, box.Checked)
        FileClose(number)
    End Sub

    ''' <summary>
    ''' Closing only hides the window, so the default instance that the tick reads keeps the
    ''' choices.
    ''' </summary>
    Private Sub Form5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
