' Designer half of the main form class, declaring its menu items, labels, separators, font and
' color dialogs and a tooltip as fields. The constructor fills these fields through
' InitializeComponent. Dispose frees the components container and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Point is a structure, so this starts at (0, 0) and is shared by every member of the partial
    ''' class.
    ''' </summary>
    Dim mouseOffset As Point

    ''' <summary>
    ''' Field initializers run before the constructor body, so this tooltip exists before
    ''' InitializeComponent runs.
    ''' </summary>
    Dim toolTip1 As New ToolTip()

    ''' <summary>
    ''' Controls declared below stay Nothing until InitializeComponent assigns them, so nothing may
    ''' touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form release its handle even if disposing the container
        ' throws.
        Try
            ' When disposing is False (finalizer path), managed objects are left alone. The
            ' container may be Nothing if the designer added no components.
            If disposing AndAlso (Not components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, assigning these fields hooks or unhooks any Handles clauses automatically.
    ''' </summary>
    Friend WithEvents بنفشToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents قرمزToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents آبیToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents زردToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents سبزToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents خاکستریToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents انتخابدستیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents انتخابدستیToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تنظیماتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents خامهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents گاهشمارماهانهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
