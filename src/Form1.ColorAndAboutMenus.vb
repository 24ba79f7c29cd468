' Each menu handler here sets the form's background or text color, either to a fixed named color
' or to one picked in a color dialog, and then appends that color's ARGB integer as a new line to
' a log file. Background choices go to backcolor.sor under file number 1, and text choices go to
' forecolor.sor under file number 2. Each handler opens, writes and closes its file within the
' same click, so no file stays open between events. Because the files are opened for append, every
' click adds a line and keeps the earlier ones, so the newest choice is the last line. One further
' handler shows the default instance of Form2.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The background is set first so the value written is the one actually applied; every fixed
    ''' background handler below repeats this set, open, write, close pattern.
    ''' </summary>
    Private Sub سفیدToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles سفیدToolStripMenuItem3.Click
        Me.BackColor = Color.GhostWhite
        ' The relative name resolves against the process's current directory, and Append mode
        ' creates the file when it does not exist yet.
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        ' ToArgb yields a signed 32-bit integer with alpha in the top byte, so opaque colors come
        ' out negative; for example Color.Red (A=255, R=255, G=0, B=0) is written as -65536.
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub


    Private Sub سیاهToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles سیاهToolStripMenuItem2.Click
        Me.BackColor = Color.Black
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub
    
    Private Sub سبزToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles سبزToolStripMenuItem2.Click
        Me.BackColor = Color.Green
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub

    Private Sub بنفشToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بنفشToolStripMenuItem2.Click
        Me.BackColor = Color.Violet
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub

    Private Sub قرمزToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles قرمزToolStripMenuItem2.Click
        Me.BackColor = Color.Red
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub

    Private Sub آبیToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles آبیToolStripMenuItem2.Click
        Me.BackColor = Color.Blue
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub

    Private Sub زردToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles زردToolStripMenuItem2.Click
        Me.BackColor = Color.Yellow
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub

    Private Sub خاکستریToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خاکستریToolStripMenuItem3.Click
        Me.BackColor = Color.Gray
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub

    Private Sub بدونزمینهToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بدونزمینهToolStripMenuItem1.Click
        Me.BackColor = Color.White
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        PrintLine(1, Me.BackColor.ToArgb)
        FileClose(1)
    End Sub
    ''' <summary>
    ''' The file is opened before the dialog is shown, so file number 1 stays claimed while the
    ''' modal dialog is up. A cancelled dialog still creates the file if it is missing but appends
    ''' nothing.
    ''' </summary>
    Private Sub انتخابدستیToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انتخابدستیToolStripMenuItem1.Click
        FileOpen(1, "backcolor.sor", OpenMode.Append)
        ' Only an OK result changes BackColor and writes a line; Cancel leaves the current color
        ' untouched.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.BackColor = ColorDialog1.Color
            PrintLine(1, Me.BackColor.ToArgb)
        End If
        FileClose(1)
    End Sub

    Private Sub دربارهToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهToolStripMenuItem1.Click
        ' Setting Visible on the default instance shows Form2 modelessly, so Form1 stays usable
        ' while it is open.
        Form2.Visible = True
    End Sub

    Private Sub انتخابدستیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انتخابدستیToolStripMenuItem.Click
        ' This mirrors the background picker but uses file number 2 and forecolor.sor, so the two
        ' logs stay separate and both can be open at once without a file-number clash.
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        If ColorDialog2.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' ForeColor is ambient in Windows Forms, so changing the form's value also recolors
            ' child controls that have not set their own ForeColor.
            Me.ForeColor = ColorDialog2.Color
            PrintLine(2, Me.ForeColor.ToArgb)
        End If
        FileClose(2)
    End Sub

    Private Sub سفیدToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles سفیدToolStripMenuItem4.Click
        Me.ForeColor = Color.GhostWhite
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    Private Sub سیاهToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles سیاهToolStripMenuItem3.Click
        Me.ForeColor = Color.Black
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    Private Sub بنفشToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بنفشToolStripMenuItem3.Click
        Me.ForeColor = Color.Violet
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    Private Sub قرمزToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles قرمزToolStripMenuItem3.Click
        Me.ForeColor = Color.Red
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    Private Sub آبیToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles آبیToolStripMenuItem3.Click
        Me.ForeColor = Color.Blue
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    Private Sub زردToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles زردToolStripMenuItem3.Click
        Me.ForeColor = Color.Yellow
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    Private Sub سبزToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles سبزToolStripMenuItem3.Click
        Me.ForeColor = Color.Green
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub

    ''' <summary>
    ''' This is the last fixed text color; like the others it records its ARGB value as one line,
    ''' e.g. Gray (255,128,128,128) is written as -8355712.
    ''' </summary>
    Private Sub خاکستریToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خاکستریToolStripMenuItem2.Click
        Me.ForeColor = Color.Gray
        FileOpen(2, "forecolor.sor", OpenMode.Append)
        PrintLine(2, Me.ForeColor.ToArgb)
        FileClose(2)
    End Sub
End Class
