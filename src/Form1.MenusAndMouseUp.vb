' Handles the main form's menu commands and mouse-up events. The two language items swap their
' check marks, append the chosen language name as a new line to lang.sor, and switch the reading
' order of Label1 through Label11. Releasing the mouse over the form or Label1 through Label10
' appends the form's screen X and Y to LocationX.sor and LocationY.sor, using file numbers 8 and
' 9. The font item opens FontDialog1 seeded with the saved font for the checked language, applies
' the user's choice to all eleven labels, and saves it back under that language's setting. The
' remaining items show the default Form5 or Form3 instance, or close this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub تنظیماتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تنظیماتToolStripMenuItem.Click
        ' Setting Visible on the default Form5 instance shows it without blocking this form, so
        ' repeated clicks reuse the same window.
        Form5.Visible = True
    End Sub

    Private Sub PersianToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PersianToolStripMenuItem.Click
        EnglishToolStripMenuItem.Checked = False
        PersianToolStripMenuItem.Checked = True
        ' Closing file number 7 first frees the number in case it is still open, so the FileOpen
        ' below can claim it.
        FileClose(7)
        ' Append mode adds a line on every click instead of replacing the file, so choosing
        ' Persian and then English leaves "Persian" followed by "English", and the latest choice
        ' is the last line.
        FileOpen(7, "lang.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(7, "Persian")
        FileClose(7)
        ' Right-to-left reading order is set for Label1 through Label11 to suit Persian text.
        Label1.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label2.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label3.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label4.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label5.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label6.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label7.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label8.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label9.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label10.RightToLeft = Windows.Forms.RightToLeft.Yes
        Label11.RightToLeft = Windows.Forms.RightToLeft.Yes
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click
        EnglishToolStripMenuItem.Checked = True
        PersianToolStripMenuItem.Checked = False
        ' Mirrors the Persian handler: number 7 is freed, "English" is appended to lang.sor, and
        ' the labels are set back to left-to-right below.
        FileClose(7)
        FileOpen(7, "lang.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(7, "English")
        FileClose(7)
        Label1.RightToLeft = Windows.Forms.RightToLeft.No
        Label2.RightToLeft = Windows.Forms.RightToLeft.No
        Label3.RightToLeft = Windows.Forms.RightToLeft.No
        Label4.RightToLeft = Windows.Forms.RightToLeft.No
        Label5.RightToLeft = Windows.Forms.RightToLeft.No
        Label6.RightToLeft = Windows.Forms.RightToLeft.No
        Label7.RightToLeft = Windows.Forms.RightToLeft.No
        Label8.RightToLeft = Windows.Forms.RightToLeft.No
        Label9.RightToLeft = Windows.Forms.RightToLeft.No
        Label10.RightToLeft = Windows.Forms.RightToLeft.No
        Label11.RightToLeft = Windows.Forms.RightToLeft.No
    End Sub

    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        ' X and Y go to separate files but are written together on each release, so the nth line
        ' of LocationX.sor pairs with the nth line of LocationY.sor.
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        ' For a top-level form, Location is in screen coordinates, so each line records where the
        ' window sat when the mouse was released.
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    ''' <summary>
    ''' Releasing the mouse over a label raises the label's MouseUp, not the form's. Each label
    ''' handler therefore repeats the same two appends so the position is still recorded.
    ''' </summary>
    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label1.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label2_MouseUp(sender As Object, e As MouseEventArgs) Handles Label2.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label3_MouseUp(sender As Object, e As MouseEventArgs) Handles Label3.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label4_MouseUp(sender As Object, e As MouseEventArgs) Handles Label4.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label5_MouseUp(sender As Object, e As MouseEventArgs) Handles Label5.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label6_MouseUp(sender As Object, e As MouseEventArgs) Handles Label6.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label7_MouseUp(sender As Object, e As MouseEventArgs) Handles Label7.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label8_MouseUp(sender As Object, e As MouseEventArgs) Handles Label8.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label9_MouseUp(sender As Object, e As MouseEventArgs) Handles Label9.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub Label10_MouseUp(sender As Object, e As MouseEventArgs) Handles Label10.MouseUp
        FileClose(8)
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(8, Me.Location.X)
        FileClose(8)
        FileClose(9)
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(9, Me.Location.Y)
        FileClose(9)
    End Sub

    Private Sub خامهToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles خامهToolStripMenuItem.Click
        ' The dialog offers point sizes up to 18 and hides vector and vertical fonts. Script
        ' changes and simulated bold or italic remain allowed.
        FontDialog1.MaxSize = 18
        FontDialog1.AllowScriptChange = True
        FontDialog1.AllowSimulations = True
        FontDialog1.AllowVectorFonts = False
        FontDialog1.AllowVerticalFonts = False

        If PersianToolStripMenuItem.Checked = True Then
            FontDialog1.Font = My.Settings.FAUserFont


            ' ... The user clicked OK and not Cancel.
            If FontDialog1.ShowDialog = DialogResult.OK Then
                ' ... Set the labels' font to the font selected in the dialog.
                Label1.Font = FontDialog1.Font
                Label2.Font = FontDialog1.Font
                Label3.Font = FontDialog1.Font
                Label4.Font = FontDialog1.Font
                Label5.Font = FontDialog1.Font
                Label6.Font = FontDialog1.Font
                Label7.Font = FontDialog1.Font
                Label8.Font = FontDialog1.Font
                Label9.Font = FontDialog1.Font
                Label10.Font = FontDialog1.Font
                Label11.Font = FontDialog1.Font
                ' The chosen font is stored under the key for the language checked at this moment,
                ' and Save persists it, so the next time the dialog opens it starts from this
                ' font.
                If PersianToolStripMenuItem.Checked = False Then
                    My.Settings.ENUserFont = FontDialog1.Font
                    My.Settings.Save()
                Else
                    My.Settings.FAUserFont = FontDialog1.Font
                    My.Settings.Save()

                End If


            End If
        Else
            ' In the English branch the dialog starts from ENUserFont. The rest of this branch
            ' matches the Persian branch step for step.
            FontDialog1.Font = My.Settings.ENUserFont

            ' ... The user clicked OK and not Cancel.
            If FontDialog1.ShowDialog = DialogResult.OK Then
                ' ... Set the labels' font to the font selected in the dialog.
                Label1.Font = FontDialog1.Font
                Label2.Font = FontDialog1.Font
                Label3.Font = FontDialog1.Font
                Label4.Font = FontDialog1.Font
                Label5.Font = FontDialog1.Font
                Label6.Font = FontDialog1.Font
                Label7.Font = FontDialog1.Font
                Label8.Font = FontDialog1.Font
                Label9.Font = FontDialog1.Font
                Label10.Font = FontDialog1.Font
                Label11.Font = FontDialog1.Font
                ' As in the Persian branch, the menu check state picks which setting receives the
                ' font before Save writes it to disk.
                If PersianToolStripMenuItem.Checked = False Then
                    My.Settings.ENUserFont = FontDialog1.Font
                    My.Settings.Save()
                Else
                    My.Settings.FAUserFont = FontDialog1.Font
                    My.Settings.Save()

                End If
            End If
        End If
    End Sub

    Private Sub گاهشمارماهانهToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles گاهشمارماهانهToolStripMenuItem.Click
        ' Like the settings item, this shows the default Form3 instance without blocking the main
        ' form.
        Form3.Visible = True

    End Sub

    ''' <summary>
    ''' The menu's last item closes the main form, which ends the program.
    ''' </summary>
    Private Sub خروجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles خروجToolStripMenuItem.Click
        ' Close raises this form's closing events before the window is torn down, so any handling
        ' attached to them runs before the program ends.
        Me.Close()
    End Sub



End Class
