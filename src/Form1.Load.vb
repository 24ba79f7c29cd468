' Restores the form's saved state at load time from plain-text .sor files in the working
' directory: window position, back and fore colours, four check boxes on Form5, and the interface
' language. Each file is first created if missing, then reread line by line. Each loop assigns on
' every line, so the last line of a file is the value that sticks, and an empty file leaves the
' designer value untouched. The language choice sets the menu checks, the labels' reading
' direction and their font from My.Settings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' A Windows Forms timer raises Tick on the UI thread, so its handler cannot run until Load
        ' returns.
        Timer1.Start()

        Label8.Text = ""
        Label9.Text = ""


        'Backcolor
        FileOpen(1, "backcolor.sor", OpenMode.Append, OpenAccess.ReadWrite)
        ' Opening in Append mode and closing at once creates the file empty if it does not exist
        ' and leaves existing contents alone, so the Input-mode opens below do not fail on a first
        ' run; the same holds for each pair through file 9.
        FileClose(1)

        'Forecolor
        FileOpen(2, "forecolor.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(2)

        'Check3
        FileOpen(3, "check3.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(3)

        'Check2
        FileOpen(4, "check2.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(4)

        'Check1
        FileOpen(5, "check1.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(5)

        'Check4
        FileOpen(6, "check4.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(6)

        'Language
        FileOpen(7, "lang.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(7)

        'LocationX.sor
        FileOpen(8, "LocationX.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(8)

        'LocationY.sor
        FileOpen(9, "LocationY.sor", OpenMode.Append, OpenAccess.ReadWrite)
        FileClose(9)

        FileOpen(8, "LocationX.sor", OpenMode.Input, OpenAccess.Read)
        FileOpen(9, "LocationY.sor", OpenMode.Input, OpenAccess.Read)

        ' Reads the two files in step, one line from each per pass; the loop ends when either runs
        ' out, and the last pair read becomes the position. Val turns text such as "120" into 120
        ' and unreadable text into 0.
        While Not EOF(8) And Not EOF(9)
            SetDesktopLocation(CInt(Val(LineInput(8))), CInt(Val(LineInput(9))))
            ' Mono centres a CenterScreen form after Load, which would undo the saved position.
            StartPosition = FormStartPosition.Manual
        End While
        FileClose(8)
        FileClose(9)


        'Backcolor
        FileOpen(1, "backcolor.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(1)
            ' Each line holds a packed ARGB integer that Color.FromArgb splits into alpha, red,
            ' green and blue bytes.
            BackColor = Color.FromArgb(CInt(Val(LineInput(1))))
        End While
        FileClose(1)


        'Forecolor
        FileOpen(2, "forecolor.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(2)
            ForeColor = Color.FromArgb(CInt(Val(LineInput(2))))


        End While
        FileClose(2)

        'Check3
        FileOpen(3, "check3.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(3)
            ' My.Forms.Form5 is the default instance, created on first access, so the saved state
            ' lands on the Form5 shown elsewhere through My.Forms. CBool needs each line to read
            ' as a Boolean such as True or False.
            My.Forms.Form5.CheckBox3.Checked = CBool(LineInput(3))
        End While
        FileClose(3)

        'Check2
        FileOpen(4, "check2.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(4)
            My.Forms.Form5.CheckBox2.Checked = CBool(LineInput(4))
        End While
        FileClose(4)

        'Check1
        FileOpen(5, "check1.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(5)
            My.Forms.Form5.CheckBox1.Checked = CBool(LineInput(5))
        End While
        FileClose(5)

        'Check4
        FileOpen(6, "check4.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(6)
            My.Forms.Form5.CheckBox4.Checked = CBool(LineInput(6))
        End While
        FileClose(6)


        'Language
        FileClose(7)
        FileOpen(7, "lang.sor", OpenMode.Input, OpenAccess.Read)
        While Not EOF(7)
            ' Each line is compared exactly with "Persian"; any other text, including a blank
            ' line, takes the English branch.
            If LineInput(7) = "Persian" Then

                PersianToolStripMenuItem.Checked = True
                EnglishToolStripMenuItem.Checked = False
                Label7.RightToLeft = RightToLeft.Yes


                Label8.RightToLeft = RightToLeft.Yes


                Label9.RightToLeft = RightToLeft.Yes

                Label6.RightToLeft = RightToLeft.Yes

                Label5.RightToLeft = RightToLeft.Yes


                Label1.RightToLeft = RightToLeft.Yes

                ' Label10 and Label11 get the Persian font but keep their reading direction.
                Label1.Font = My.Settings.FAUserFont
                Label5.Font = My.Settings.FAUserFont
                Label6.Font = My.Settings.FAUserFont
                Label7.Font = My.Settings.FAUserFont
                Label8.Font = My.Settings.FAUserFont
                Label9.Font = My.Settings.FAUserFont
                Label10.Font = My.Settings.FAUserFont
                Label11.Font = My.Settings.FAUserFont

            Else
                EnglishToolStripMenuItem.Checked = True
                PersianToolStripMenuItem.Checked = False

                Label7.RightToLeft = RightToLeft.No


                Label8.RightToLeft = RightToLeft.No


                Label9.RightToLeft = RightToLeft.No

                Label6.RightToLeft = RightToLeft.No

                Label5.RightToLeft = RightToLeft.No


                Label1.RightToLeft = RightToLeft.No

                ' Label11 is hidden only here; the Persian branch does not change its visibility.
                Label11.Visible = False
                Label1.Font = My.Settings.ENUserFont
                Label5.Font = My.Settings.ENUserFont
                Label6.Font = My.Settings.ENUserFont
                Label7.Font = My.Settings.ENUserFont
                Label8.Font = My.Settings.ENUserFont
                Label9.Font = My.Settings.ENUserFont
                Label10.Font = My.Settings.ENUserFont
                Label11.Font = My.Settings.ENUserFont
            End If
        End While

        FileClose(7)


    End Sub


End Class
