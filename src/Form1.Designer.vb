Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.تغییررنگزمینهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.سفیدToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سیاهToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سبزToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بنفشToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.قرمزToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.آبیToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.زردToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.خاکستریToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.انتخابدستیToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بدونزمینهToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.تغییررنگنوشتههاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.سفیدToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سیاهToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بنفشToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.قرمزToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.آبیToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.زردToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سبزToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.خاکستریToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.انتخابدستیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.گاهشمارماهانهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.خامهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنظیماتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دربارهToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.خروجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.رنگنوشتههاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.دربارهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.سفیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.سفیدToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سیاهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.خاکستریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.زردToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.آبیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بنفشToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.سبزToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.سفیدToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سیاهToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.خاکستریToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.زردToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.آبیToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.قرمزToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بنفشToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.سبزToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.قرمزToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AllowDrop = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(0, 90)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(242, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageToolStripMenuItem, Me.ToolStripSeparator4, Me.تغییررنگزمینهToolStripMenuItem, Me.تغییررنگنوشتههاToolStripMenuItem, Me.ToolStripSeparator5, Me.گاهشمارماهانهToolStripMenuItem, Me.خامهToolStripMenuItem, Me.تنظیماتToolStripMenuItem, Me.دربارهToolStripMenuItem1, Me.ToolStripSeparator6, Me.خروجToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(135, 198)
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersianToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.LanguageToolStripMenuItem.Text = "Language  زبان  "
        '
        'PersianToolStripMenuItem
        '
        Me.PersianToolStripMenuItem.Checked = True
        Me.PersianToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PersianToolStripMenuItem.Name = "PersianToolStripMenuItem"
        Me.PersianToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PersianToolStripMenuItem.Text = "Persian  پارسی"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.EnglishToolStripMenuItem.Text = "English   انگلیسی"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(131, 6)
        '
        'تغییررنگزمینهToolStripMenuItem
        '
        Me.تغییررنگزمینهToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.تغییررنگزمینهToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.سفیدToolStripMenuItem3, Me.سیاهToolStripMenuItem2, Me.سبزToolStripMenuItem2, Me.بنفشToolStripMenuItem2, Me.قرمزToolStripMenuItem2, Me.آبیToolStripMenuItem2, Me.زردToolStripMenuItem2, Me.خاکستریToolStripMenuItem3, Me.انتخابدستیToolStripMenuItem1, Me.بدونزمینهToolStripMenuItem1})
        Me.تغییررنگزمینهToolStripMenuItem.Name = "تغییررنگزمینهToolStripMenuItem"
        Me.تغییررنگزمینهToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.تغییررنگزمینهToolStripMenuItem.ShowShortcutKeys = False
        Me.تغییررنگزمینهToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.تغییررنگزمینهToolStripMenuItem.Text = "دگرگونی زمینه"
        '
        'سفیدToolStripMenuItem3
        '
        Me.سفیدToolStripMenuItem3.Image = My.Resources.Resources.white
        Me.سفیدToolStripMenuItem3.Name = "سفیدToolStripMenuItem3"
        Me.سفیدToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.سفیدToolStripMenuItem3.Text = "سفید"
        '
        'سیاهToolStripMenuItem2
        '
        Me.سیاهToolStripMenuItem2.Image = My.Resources.Resources.black
        Me.سیاهToolStripMenuItem2.Name = "سیاهToolStripMenuItem2"
        Me.سیاهToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.سیاهToolStripMenuItem2.Text = "سیاه"
        '
        'سبزToolStripMenuItem2
        '
        Me.سبزToolStripMenuItem2.Image = My.Resources.Resources.green
        Me.سبزToolStripMenuItem2.Name = "سبزToolStripMenuItem2"
        Me.سبزToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.سبزToolStripMenuItem2.Text = "سبز"
        '
        'بنفشToolStripMenuItem2
        '
        Me.بنفشToolStripMenuItem2.Image = My.Resources.Resources.violet
        Me.بنفشToolStripMenuItem2.Name = "بنفشToolStripMenuItem2"
        Me.بنفشToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.بنفشToolStripMenuItem2.Text = "بنفش"
        '
        'قرمزToolStripMenuItem2
        '
        Me.قرمزToolStripMenuItem2.Image = My.Resources.Resources.red
        Me.قرمزToolStripMenuItem2.Name = "قرمزToolStripMenuItem2"
        Me.قرمزToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.قرمزToolStripMenuItem2.Text = "قرمز"
        '
        'آبیToolStripMenuItem2
        '
        Me.آبیToolStripMenuItem2.Image = My.Resources.Resources.blue
        Me.آبیToolStripMenuItem2.Name = "آبیToolStripMenuItem2"
        Me.آبیToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.آبیToolStripMenuItem2.Text = "آبی"
        '
        'زردToolStripMenuItem2
        '
        Me.زردToolStripMenuItem2.Image = My.Resources.Resources.yellow
        Me.زردToolStripMenuItem2.Name = "زردToolStripMenuItem2"
        Me.زردToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.زردToolStripMenuItem2.Text = "زرد"
        '
        'خاکستریToolStripMenuItem3
        '
        Me.خاکستریToolStripMenuItem3.Image = My.Resources.Resources.gray
        Me.خاکستریToolStripMenuItem3.Name = "خاکستریToolStripMenuItem3"
        Me.خاکستریToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.خاکستریToolStripMenuItem3.Text = "خاکستری"
        '
        'انتخابدستیToolStripMenuItem1
        '
        Me.انتخابدستیToolStripMenuItem1.Image = My.Resources.Resources.renbow
        Me.انتخابدستیToolStripMenuItem1.Name = "انتخابدستیToolStripMenuItem1"
        Me.انتخابدستیToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.انتخابدستیToolStripMenuItem1.Text = "انتخاب دستی"
        '
        'بدونزمینهToolStripMenuItem1
        '
        Me.بدونزمینهToolStripMenuItem1.Name = "بدونزمینهToolStripMenuItem1"
        Me.بدونزمینهToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.بدونزمینهToolStripMenuItem1.Text = "بدون زمینه"
        '
        'تغییررنگنوشتههاToolStripMenuItem
        '
        Me.تغییررنگنوشتههاToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.تغییررنگنوشتههاToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.سفیدToolStripMenuItem4, Me.سیاهToolStripMenuItem3, Me.بنفشToolStripMenuItem3, Me.قرمزToolStripMenuItem3, Me.آبیToolStripMenuItem3, Me.زردToolStripMenuItem3, Me.سبزToolStripMenuItem3, Me.خاکستریToolStripMenuItem2, Me.انتخابدستیToolStripMenuItem})
        Me.تغییررنگنوشتههاToolStripMenuItem.Name = "تغییررنگنوشتههاToolStripMenuItem"
        Me.تغییررنگنوشتههاToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.تغییررنگنوشتههاToolStripMenuItem.ShowShortcutKeys = False
        Me.تغییررنگنوشتههاToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.تغییررنگنوشتههاToolStripMenuItem.Text = "دگرگونی نوشته ها"
        '
        'سفیدToolStripMenuItem4
        '
        Me.سفیدToolStripMenuItem4.Image = My.Resources.Resources.white
        Me.سفیدToolStripMenuItem4.Name = "سفیدToolStripMenuItem4"
        Me.سفیدToolStripMenuItem4.Size = New System.Drawing.Size(135, 22)
        Me.سفیدToolStripMenuItem4.Text = "سفید"
        '
        'سیاهToolStripMenuItem3
        '
        Me.سیاهToolStripMenuItem3.Image = My.Resources.Resources.black
        Me.سیاهToolStripMenuItem3.Name = "سیاهToolStripMenuItem3"
        Me.سیاهToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.سیاهToolStripMenuItem3.Text = "سیاه"
        '
        'بنفشToolStripMenuItem3
        '
        Me.بنفشToolStripMenuItem3.Image = My.Resources.Resources.violet
        Me.بنفشToolStripMenuItem3.Name = "بنفشToolStripMenuItem3"
        Me.بنفشToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.بنفشToolStripMenuItem3.Text = "بنفش"
        '
        'قرمزToolStripMenuItem3
        '
        Me.قرمزToolStripMenuItem3.Image = My.Resources.Resources.red
        Me.قرمزToolStripMenuItem3.Name = "قرمزToolStripMenuItem3"
        Me.قرمزToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.قرمزToolStripMenuItem3.Text = "قرمز"
        '
        'آبیToolStripMenuItem3
        '
        Me.آبیToolStripMenuItem3.Image = My.Resources.Resources.blue
        Me.آبیToolStripMenuItem3.Name = "آبیToolStripMenuItem3"
        Me.آبیToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.آبیToolStripMenuItem3.Text = "آبی"
        '
        'زردToolStripMenuItem3
        '
        Me.زردToolStripMenuItem3.Image = My.Resources.Resources.yellow
        Me.زردToolStripMenuItem3.Name = "زردToolStripMenuItem3"
        Me.زردToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.زردToolStripMenuItem3.Text = "زرد"
        '
        'سبزToolStripMenuItem3
        '
        Me.سبزToolStripMenuItem3.Image = My.Resources.Resources.green
        Me.سبزToolStripMenuItem3.Name = "سبزToolStripMenuItem3"
        Me.سبزToolStripMenuItem3.Size = New System.Drawing.Size(135, 22)
        Me.سبزToolStripMenuItem3.Text = "سبز"
        '
        'خاکستریToolStripMenuItem2
        '
        Me.خاکستریToolStripMenuItem2.Image = My.Resources.Resources.gray
        Me.خاکستریToolStripMenuItem2.Name = "خاکستریToolStripMenuItem2"
        Me.خاکستریToolStripMenuItem2.Size = New System.Drawing.Size(135, 22)
        Me.خاکستریToolStripMenuItem2.Text = "خاکستری"
        '
        'انتخابدستیToolStripMenuItem
        '
        Me.انتخابدستیToolStripMenuItem.Image = My.Resources.Resources.renbow
        Me.انتخابدستیToolStripMenuItem.Name = "انتخابدستیToolStripMenuItem"
        Me.انتخابدستیToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.انتخابدستیToolStripMenuItem.Text = "انتخاب دستی"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(131, 6)
        '
        'گاهشمارماهانهToolStripMenuItem
        '
        Me.گاهشمارماهانهToolStripMenuItem.Name = "گاهشمارماهانهToolStripMenuItem"
        Me.گاهشمارماهانهToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.گاهشمارماهانهToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.گاهشمارماهانهToolStripMenuItem.Text = "گاهشمار ماهانه"
        '
        'خامهToolStripMenuItem
        '
        Me.خامهToolStripMenuItem.Name = "خامهToolStripMenuItem"
        Me.خامهToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.خامهToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.خامهToolStripMenuItem.Text = "دگرگونی خامه"
        '
        'تنظیماتToolStripMenuItem
        '
        Me.تنظیماتToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.تنظیماتToolStripMenuItem.Name = "تنظیماتToolStripMenuItem"
        Me.تنظیماتToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.تنظیماتToolStripMenuItem.ShowShortcutKeys = False
        Me.تنظیماتToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.تنظیماتToolStripMenuItem.Text = "ساماندهی"
        '
        'دربارهToolStripMenuItem1
        '
        Me.دربارهToolStripMenuItem1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.دربارهToolStripMenuItem1.Name = "دربارهToolStripMenuItem1"
        Me.دربارهToolStripMenuItem1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.دربارهToolStripMenuItem1.ShowShortcutKeys = False
        Me.دربارهToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.دربارهToolStripMenuItem1.Text = "درباره"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(131, 6)
        '
        'خروجToolStripMenuItem
        '
        Me.خروجToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.خروجToolStripMenuItem.Name = "خروجToolStripMenuItem"
        Me.خروجToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.خروجToolStripMenuItem.ShowShortcutKeys = False
        Me.خروجToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.خروجToolStripMenuItem.Text = "برون رفت"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(124, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem1.Text = "رنگ زمینه"
        '
        'رنگنوشتههاToolStripMenuItem
        '
        Me.رنگنوشتههاToolStripMenuItem.Name = "رنگنوشتههاToolStripMenuItem"
        Me.رنگنوشتههاToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.رنگنوشتههاToolStripMenuItem.Text = "رنگ نوشته ها"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(124, 6)
        '
        'دربارهToolStripMenuItem
        '
        Me.دربارهToolStripMenuItem.Name = "دربارهToolStripMenuItem"
        Me.دربارهToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.دربارهToolStripMenuItem.Text = "درباره"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(124, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem2.Text = "خروج"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(548, 35)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(27, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "L2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(545, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "L3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(562, 35)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "L4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Timer1
        '
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(0, 61)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(242, 30)
        Me.Label5.TabIndex = 7
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AllowDrop = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(1, 177)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(242, 30)
        Me.Label6.TabIndex = 8
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'سفیدToolStripMenuItem
        '
        Me.سفیدToolStripMenuItem.Name = "سفیدToolStripMenuItem"
        Me.سفیدToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.سفیدToolStripMenuItem.Text = "بدون زمینه"
        '
        'سفیدToolStripMenuItem1
        '
        Me.سفیدToolStripMenuItem1.BackColor = System.Drawing.Color.White
        Me.سفیدToolStripMenuItem1.Name = "سفیدToolStripMenuItem1"
        Me.سفیدToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        '
        'سیاهToolStripMenuItem
        '
        Me.سیاهToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.سیاهToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.سیاهToolStripMenuItem.Name = "سیاهToolStripMenuItem"
        Me.سیاهToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'خاکستریToolStripMenuItem
        '
        Me.خاکستریToolStripMenuItem.BackColor = System.Drawing.Color.Gray
        Me.خاکستریToolStripMenuItem.Name = "خاکستریToolStripMenuItem"
        Me.خاکستریToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'زردToolStripMenuItem
        '
        Me.زردToolStripMenuItem.BackColor = System.Drawing.Color.Yellow
        Me.زردToolStripMenuItem.Name = "زردToolStripMenuItem"
        Me.زردToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'آبیToolStripMenuItem
        '
        Me.آبیToolStripMenuItem.BackColor = System.Drawing.Color.Blue
        Me.آبیToolStripMenuItem.Name = "آبیToolStripMenuItem"
        Me.آبیToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'بنفشToolStripMenuItem
        '
        Me.بنفشToolStripMenuItem.BackColor = System.Drawing.Color.Purple
        Me.بنفشToolStripMenuItem.Name = "بنفشToolStripMenuItem"
        Me.بنفشToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'سبزToolStripMenuItem
        '
        Me.سبزToolStripMenuItem.BackColor = System.Drawing.Color.Green
        Me.سبزToolStripMenuItem.Name = "سبزToolStripMenuItem"
        Me.سبزToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'سفیدToolStripMenuItem2
        '
        Me.سفیدToolStripMenuItem2.Name = "سفیدToolStripMenuItem2"
        Me.سفیدToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.سفیدToolStripMenuItem2.Text = "سفید"
        '
        'سیاهToolStripMenuItem1
        '
        Me.سیاهToolStripMenuItem1.Name = "سیاهToolStripMenuItem1"
        Me.سیاهToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.سیاهToolStripMenuItem1.Text = "سیاه"
        '
        'خاکستریToolStripMenuItem1
        '
        Me.خاکستریToolStripMenuItem1.Name = "خاکستریToolStripMenuItem1"
        Me.خاکستریToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.خاکستریToolStripMenuItem1.Text = "خاکستری"
        '
        'زردToolStripMenuItem1
        '
        Me.زردToolStripMenuItem1.Name = "زردToolStripMenuItem1"
        Me.زردToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.زردToolStripMenuItem1.Text = "زرد"
        '
        'آبیToolStripMenuItem1
        '
        Me.آبیToolStripMenuItem1.Name = "آبیToolStripMenuItem1"
        Me.آبیToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.آبیToolStripMenuItem1.Text = "آبی"
        '
        'قرمزToolStripMenuItem1
        '
        Me.قرمزToolStripMenuItem1.Name = "قرمزToolStripMenuItem1"
        Me.قرمزToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.قرمزToolStripMenuItem1.Text = "قرمز"
        '
        'بنفشToolStripMenuItem1
        '
        Me.بنفشToolStripMenuItem1.Name = "بنفشToolStripMenuItem1"
        Me.بنفشToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.بنفشToolStripMenuItem1.Text = "بنفش"
        '
        'سبزToolStripMenuItem1
        '
        Me.سبزToolStripMenuItem1.Name = "سبزToolStripMenuItem1"
        Me.سبزToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.سبزToolStripMenuItem1.Text = "سبز"
        '
        'قرمزToolStripMenuItem
        '
        Me.قرمزToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.قرمزToolStripMenuItem.Name = "قرمزToolStripMenuItem"
        Me.قرمزToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem3.Text = "جابجایی"
        '
        'Label8
        '
        Me.Label8.AllowDrop = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 121)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(238, 30)
        Me.Label8.TabIndex = 10
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AllowDrop = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 147)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(241, 30)
        Me.Label9.TabIndex = 11
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ImageKey = "(none)"
        Me.Label7.Location = New System.Drawing.Point(0, 35)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(242, 30)
        Me.Label7.TabIndex = 12
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(216, 35)
        Me.Label10.TabIndex = 13
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AllowDrop = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(7, 251)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(231, 43)
        Me.Label11.TabIndex = 14
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "hi"
        Me.NotifyIcon1.Visible = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(526, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Label12"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(265, 296)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ControlBox = False
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1024, 10)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zartosht"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
