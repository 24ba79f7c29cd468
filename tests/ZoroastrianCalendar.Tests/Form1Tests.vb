Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports ZoroastrianCalendar

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program joins it: Show runs Form1_Load, Timer1's Tick event runs the tick,
''' menu items are clicked, and the .sor files land in a temporary working directory.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The directory the runner started in, put back in Dispose so later tests and the runner
    ''' itself are not left inside a deleted folder.
    ''' </summary>
    Private ReadOnly startDirectory As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A random name under the temp path gives each test its own empty directory, so Form1_Load
    ''' never reads a .sor file written by an earlier test.
    ''' </summary>
    Private ReadOnly workDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every Form1 made by Start, disposed in Dispose; several tests start a second Form1 only to
    ''' check what the first one saved.
    ''' </summary>
    Private ReadOnly started As New List(Of Form1)

    Public Sub New()
        Directory.CreateDirectory(workDirectory)
        ' The .sor paths are relative, so they now resolve inside workDirectory; the current
        ' directory is process-wide, which is why the assembly turns off test parallelization.
        Environment.CurrentDirectory = workDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In started
            form.Dispose()
        Next
        ' Setting a default instance to Nothing disposes it, so the next test starts afresh.
        Global.ZoroastrianCalendar.My.MyProject.Forms.Form2 = Nothing
        Global.ZoroastrianCalendar.My.MyProject.Forms.Form3 = Nothing
        Global.ZoroastrianCalendar.My.MyProject.Forms.Form5 = Nothing
        Environment.CurrentDirectory = startDirectory
        ' Deleting recursively removes every .sor file the test wrote, and the start directory is
        ' restored first so the process is not left in the removed folder.
        Directory.Delete(workDirectory, True)
    End Sub

    ''' <summary>
    ''' These are the default instances that Form1's code opens; for example, the tick sets
    ''' Forms.Form5.CheckBox1.Text even when that window was never shown.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.ZoroastrianCalendar.My.MyProject.MyForms
        Get
            Return Global.ZoroastrianCalendar.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts a Form1 the way the program does: shown, so Form1_Load runs.</summary>
    Private Function Start() As Form1
        Dim form As New Form1()
        started.Add(form)
        ' Show, not the constructor, raises Load, which reads back the saved .sor choices.
        form.Show()
        Return form
    End Function

    Friend Shared Sub Tick(form As Form1)
        ' Timer.OnTick is protected; invoking it by reflection raises Tick once, synchronously,
        ' without waiting for the interval or a message loop. It is Friend Shared so
        ' TickOnFakedDate.Main can use it.
        GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a protected or private event method, as Windows Forms does for the user.</summary>
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        ' The method is matched by name and the exact runtime type of e, so "OnMouseDown" with a
        ' MouseEventArgs picks the overload taking that type.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' The labels after one tick on the given day, from a Form1 in a child process that libfaketime
    ''' starts on that day (TickOnFakedDate); a date changed inside this process would upset its clocks.
    ''' </summary>
    Private Function TickOn(day As Date) As Dictionary(Of String, String)
        ' Runs this test assembly itself as the child program; CodeBase is a file URI, turned into
        ' a local path and quoted in case it holds spaces. The child shares workDirectory, so it
        ' reads the lang.sor a test wrote beforehand.
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(Form1Tests).Assembly.CodeBase).LocalPath & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True,
            .StandardOutputEncoding = Text.Encoding.UTF8, .WorkingDirectory = workDirectory}
        start.EnvironmentVariables("LD_PRELOAD") = "/usr/$LIB/faketime/libfaketime.so.1"
        ' For #3/21/2025# this gives "@2025-03-21 12:00:00"; the invariant culture keeps the
        ' digits and order fixed whatever the host culture is.
        start.EnvironmentVariables("FAKETIME") = "@" & day.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & " 12:00:00"
        ' Xvfb resets, refusing connections for a moment, when its last client leaves: this host
        ' opens the display first, so the child never meets a reset.
        Dim display = Screen.PrimaryScreen
        Using child = Process.Start(start)
            ' Standard error is drained asynchronously while standard output is read to its end,
            ' so neither pipe can fill and stall the child; its text becomes the failure message
            ' on a nonzero exit.
            Dim errors = child.StandardError.ReadToEndAsync()
            Dim lines = child.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            child.WaitForExit()
            Assert.True(child.ExitCode = 0, errors.Result)
            ' The key is the text before the first "=", and the value is everything after it, so a
            ' label text containing "=" stays whole; lines without "=" are dropped.
            Return lines.Where(Function(line) line.Contains("=")).ToDictionary(Function(line) line.Split("="c)(0), Function(line) line.Substring(line.IndexOf("="c) + 1))
        End Using
    End Function

    Private Shared Function LastLine(file As String) As String
        ' The program appends to its .sor files, so the newest value is the last line.
        Return IO.File.ReadAllLines(file).Last()
    End Function

    ''' <summary>The parts of a "d / m / y" text, the month as written.</summary>
    Private Shared Function Parts(text As String) As String()
        ' For example, "21 / 3 / 2025" gives {"21", "3", "2025"}.
        Return text.Split("/"c).Select(Function(part) part.Trim()).ToArray()
    End Function

    Private Shared Sub AssertHijri(text As String, day As Date)
        Dim calendar As New PersianCalendar()
        Dim shown = Parts(text).Select(Function(part) CInt(part)).ToArray()
        ' Comparing integers lets the label pad with zeros or not; the expected order is day,
        ' month, year in the Persian solar calendar.
        Assert.Equal({calendar.GetDayOfMonth(day), calendar.GetMonth(day), calendar.GetYear(day)}, shown)
    End Sub

    ''' <summary>Zoroastrian date: twelve months of 30 days from Farvardin 1, then Panje; year + 2359.</summary>
    Private Shared Sub AssertZoroastrian(text As String, day As Date)
        Dim calendar As New PersianCalendar()
        ' Worked examples: day 45 of the year gives index 44, month "02" and day 15; day 361 gives
        ' index 360, "پنجه" and day 1; day 366 of a leap year gives "پنجه" and day 6.
        Dim index = calendar.GetDayOfYear(day) - 1
        Dim month = If(index < 360, (index \ 30 + 1).ToString("00"), "پنجه")
        Dim shown = Parts(text)
        ' The year adds 2359; for example, 1404 becomes 3763, the year expected in Label7 on 21
        ' March 2025.
        Assert.Equal({index Mod 30 + 1, calendar.GetYear(day) + 2359}, {CInt(shown(0)), CInt(shown(2))})
        Assert.Equal(month, shown(1))
    End Sub

    <Fact>
    Public Sub TickShowsTheDayInEveryRow()
        Dim shown = TickOn(#3/21/2025#)
        AssertZoroastrian(shown("Label5"), #3/21/2025#)
        AssertHijri(shown("Label9"), #3/21/2025#)
        ' The Gregorian label writes the month without a leading zero.
        Assert.Equal({"21", "3", "2025"}, Parts(shown("Label8")))
        Assert.Equal("اورمزد و فروردین ماهِ 3763", shown("Label7"))
        Assert.Equal("ناهید شید (آدینه)", shown("Label10"))
        Assert.Equal("نوروز", shown("Label6"))
        ' Label1 is only required to be non-empty, whatever its text.
        Assert.NotEmpty(shown("Label1"))
        Assert.Equal("210x210", shown("Size"))
    End Sub

    ''' <summary>
    ''' Each row pairs a Gregorian date with the day name Label4 must show; the date checks run
    ''' first, so a wrong date fails before the name is compared.
    ''' </summary>
    <Theory>
    <InlineData("2025-12-16", "اورمزد")>
    <InlineData("2026-12-16", "اورمزد")>
    <InlineData("2026-12-18", "اَردیبهشت")>
    <InlineData("2026-01-20", "خورداد")>
    <InlineData("2026-02-19", "خورداد")>
    <InlineData("2026-03-20", "وهیشتوایش")>
    <InlineData("2024-12-31", "سروش")>
    Public Sub TickShowsTheDatesAtTheTablesEdges(day As String, dayName As String)
        ' Parsed with the invariant culture, so "yyyy-MM-dd" reads the same under any host
        ' culture.
        Dim shownDay = Date.Parse(day, CultureInfo.InvariantCulture)
        Dim shown = TickOn(shownDay)
        AssertHijri(shown("Label9"), shownDay)
        AssertZoroastrian(shown("Label5"), shownDay)
        Assert.Equal(dayName, shown("Label4"))
    End Sub

    <Fact>
    Public Sub TickShowsNowruzInEnglish()
        ' Written before the child starts, so its Form1_Load finds English already chosen.
        IO.File.WriteAllLines("lang.sor", {"English"})
        Assert.Equal("Nowruz", TickOn(#3/21/2026#)("Label6"))
    End Sub

    <Fact>
    Public Sub LanguageSwitchesTheTextsAndComesBackAtStart()
        Dim form = Start()
        form.EnglishToolStripMenuItem.PerformClick()
        ' The texts change only on a tick, so each language click is followed by one.
        Tick(form)
        Assert.Equal("Exit", form.خروجToolStripMenuItem.Text)
        ' In English, Label10 is the DayOfWeek name, such as "Friday".
        Assert.Equal(Today.DayOfWeek.ToString(), form.Label10.Text)
        Assert.Equal("Zoroastrian Calendar", Forms.Form5.CheckBox1.Text)
        Assert.Equal("English", LastLine("lang.sor"))
        ' A second Form1 proves the choice was read back at load, not just held in memory.
        Assert.True(Start().EnglishToolStripMenuItem.Checked)

        form.PersianToolStripMenuItem.PerformClick()
        Tick(form)
        Assert.Equal("برون رفت", form.خروجToolStripMenuItem.Text)
        Assert.Equal("گاه شمار زرتشتی", Forms.Form5.CheckBox1.Text)
        Assert.True(Start().PersianToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub BackgroundColourIsSetSavedAndRestored()
        Dim form = Start()
        form.قرمزToolStripMenuItem2.PerformClick()
        Tick(form)
        Assert.Equal(Color.Red, form.BackColor)
        Assert.Equal(Color.GreenYellow, form.Label6.ForeColor)
        ' ToArgb is compared because a colour read back is not a named Color, and Color equality
        ' also compares names.
        Assert.Equal(Color.Red.ToArgb(), Start().BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub TextColourIsSetSavedAndRestored()
        Dim form = Start()
        form.بنفشToolStripMenuItem3.PerformClick()
        ' Unlike the background, the text colour applies at once without a tick.
        Assert.Equal(Color.Violet, form.ForeColor)
        Assert.Equal(Color.Violet.ToArgb(), Start().ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub TickAppliesTheFontSavedForTheLanguage()
        Dim settings = Global.ZoroastrianCalendar.My.MySettings.Default
        Dim persian = settings.FAUserFont, english = settings.ENUserFont
        Try
            settings.FAUserFont = New Font(FontFamily.GenericSerif, 14)
            settings.ENUserFont = New Font(FontFamily.GenericMonospace, 9)
            Dim form = Start()
            Tick(form)
            ' Same requires the settings' own Font object to be assigned, not an equal font.
            Assert.Same(settings.FAUserFont, form.Label5.Font)
            form.EnglishToolStripMenuItem.PerformClick()
            Tick(form)
            Assert.Same(settings.ENUserFont, form.Label5.Font)
        Finally
            ' The original objects are put back without Save, so nothing changed here persists.
            settings.FAUserFont = persian
            settings.ENUserFont = english
        End Try
    End Sub

    <Fact>
    Public Sub FontChosenOnAFirstStartStaysAndIsSavedAsPersian()
        Dim settings = Global.ZoroastrianCalendar.My.MySettings.Default
        Dim persian = settings.FAUserFont, english = settings.ENUserFont
        ' Once the font dialog is open, its font list picks the serif family and OK is pressed.
        Dim pressOk As EventHandler = Nothing
        pressOk = Sub()
                      ' Idle fires once the font dialog's modal loop waits, so the dialog is the
                      ' open modal form. The handler removes itself first so it runs only once.
                      Dim dialog = Application.OpenForms.Cast(Of Form)().First(Function(open) open.Modal)
                      RemoveHandler Application.Idle, pressOk
                      ' The list that contains the serif name is the family list; selecting it and
                      ' then clicking AcceptButton acts as the user's OK.
                      dialog.Controls.OfType(Of ListBox)().First(Function(list) list.Items.Contains(FontFamily.GenericSerif.Name)).SelectedItem = FontFamily.GenericSerif.Name
                      dialog.AcceptButton.PerformClick()
                  End Sub
        Try
            Dim form = Start()
            AddHandler Application.Idle, pressOk
            form.خامهToolStripMenuItem.PerformClick()
            Tick(form)
            Assert.Equal(FontFamily.GenericSerif.Name, form.Label5.Font.Name)
            Assert.Same(settings.FAUserFont, form.Label5.Font)
        Finally
            ' Removed again in case the dialog never opened; Save writes the restored fonts back,
            ' undoing any font the choice stored.
            RemoveHandler Application.Idle, pressOk
            settings.FAUserFont = persian
            settings.ENUserFont = english
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsCheckBoxHidesItsRowAndIsRestored()
        Dim form = Start()
        form.تنظیماتToolStripMenuItem.PerformClick()
        Dim settings = Forms.Form5
        Assert.True(settings.Visible)
        ' CheckBox.OnClick toggles Checked before raising Click, so the box goes from ticked to
        ' unticked and the handler appends "False".
        Raise(settings.CheckBox2, "OnClick", EventArgs.Empty)
        Assert.Equal("False", LastLine("check2.sor"))
        Tick(form)
        Assert.False(form.Label9.Visible)
        Assert.True(form.Label8.Visible)

        settings.Close()
        ' Or evaluates both sides; the window must be neither disposed nor visible, because
        ' closing only hid it.
        Assert.False(settings.IsDisposed Or settings.Visible)
        ' Setting Checked in code raises no Click, so nothing is written, and the next load
        ' restores the saved "False".
        settings.CheckBox2.Checked = True
        Start()
        Assert.False(settings.CheckBox2.Checked)
    End Sub

    <Fact>
    Public Sub AboutWindowShowsTheTickTextsAndClosesFromItsMenu()
        Dim form = Start()
        form.دربارهToolStripMenuItem1.PerformClick()
        Dim about = Forms.Form2
        Assert.True(about.Visible)
        form.EnglishToolStripMenuItem.PerformClick()
        Tick(form)
        ' The tick writes the About window's texts even though the language was changed after it
        ' opened.
        Assert.Equal("In The Name Of AhouraMazda", about.Label1.Text)
        Assert.Equal("Exit", about.خروجToolStripMenuItem.Text)
        about.خروجToolStripMenuItem.PerformClick()
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub MonthlyCalendarOpensFromItsMenu()
        Start().گاهشمارماهانهToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub DragMovesTheWindowWithTheCursorAndIsRestored()
        Dim form = Start()
        Dim before = form.Location
        Cursor.Position = New Point(before.X + 40, before.Y + 40)
        ' The press is 40,40 inside the label, and the cursor is placed to match, so the drag sees
        ' the same grab point whichever source it reads.
        Raise(form.Label5, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 40, 0))
        Cursor.Position = New Point(before.X + 70, before.Y + 60)
        Raise(form.Label5, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 70, 60, 0))
        ' The cursor moved by 30,20 (70-40 and 60-40), so the window moves by the same amount.
        Assert.Equal(New Point(before.X + 30, before.Y + 20), form.Location)
        Raise(form.Label5, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 70, 60, 0))
        ' Releasing the button appends the location to LocationX.sor and LocationY.sor, which a
        ' new Form1 reads at load.
        Assert.Equal(form.Location.X, CInt(LastLine("LocationX.sor")))
        Assert.Equal(form.Location.Y, CInt(LastLine("LocationY.sor")))
        Assert.Equal(form.Location, Start().Location)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramsForm()
        Dim form = Start()
        form.خروجToolStripMenuItem.PerformClick()
        ' Closing a shown, non-modal form disposes it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HoveringTheTrayIconShowsTheDateLine()
        Dim form = Start()
        Tick(form)
        ' NotifyIcon's OnMouseMove is private, so Raise looks it up on NotifyIcon itself.
        Raise(form.NotifyIcon1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
        Assert.Equal(form.Label7.Text, form.NotifyIcon1.Text)
    End Sub
End Class

''' <summary>
''' The child process of Form1Tests.TickOn: a Form1 shown and ticked once on the date libfaketime
''' gives, its labels printed as Name=Text.
''' </summary>
Module TickOnFakedDate
    Sub Main()
        Dim form As New Form1()
        ' Show runs Form1_Load against the .sor files in the working directory that TickOn set.
        form.Show()
        Form1Tests.Tick(form)
        ' UTF-8 without a byte order mark, so the first line starts with "Label1" and its key
        ' parses cleanly.
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        For Each label In {form.Label1, form.Label4, form.Label5, form.Label6, form.Label7, form.Label8, form.Label9, form.Label10}
            Console.WriteLine(label.Name & "=" & label.Text)
        Next
        ' The window size after load and tick, checked as "210x210".
        Console.WriteLine("Size=" & form.Width & "x" & form.Height)
    End Sub
End Module
