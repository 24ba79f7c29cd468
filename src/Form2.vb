Public Class Form2

    'The About window's own menu item closes it; the tick writes its texts.
    Private Sub خروجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles خروجToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
