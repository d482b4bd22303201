<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SystemPath1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShowButton1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer0 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenButtonA1 As System.Windows.Forms.Button
    Friend WithEvents PathBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents LabelA1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxA1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxA2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelA10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxA3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelA6 As System.Windows.Forms.Label
    Friend WithEvents SuffixBoxA1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelA7 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxA1 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonA10 As System.Windows.Forms.Button
    Friend WithEvents PathBoxA1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelA30 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxA2 As System.Windows.Forms.GroupBox
    Friend WithEvents ColorBoxB3 As System.Windows.Forms.TextBox
    Friend WithEvents ColorBoxB2 As System.Windows.Forms.TextBox
    Friend WithEvents ColorBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelA5 As System.Windows.Forms.Label
    Friend WithEvents LabelA3 As System.Windows.Forms.Label
    Friend WithEvents LabelA4 As System.Windows.Forms.Label
    Friend WithEvents TimerA1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents HeightBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelB5 As System.Windows.Forms.Label
    Friend WithEvents WidthBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelB4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxB1 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonB10 As System.Windows.Forms.Button
    Friend WithEvents PathBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelB30 As System.Windows.Forms.Label
    Friend WithEvents SuffixBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelB7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxB3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelB6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxB2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelB10 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxC1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelC1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxC1 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonC10 As System.Windows.Forms.Button
    Friend WithEvents PathBoxC1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelC30 As System.Windows.Forms.Label
    Friend WithEvents SuffixBoxC1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelC7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxC3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelC6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxC2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelC10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownC1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelC20 As System.Windows.Forms.Label
    Friend WithEvents LabelC21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownC2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxD1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxD1 As System.Windows.Forms.ComboBox
    Friend WithEvents ColorBoxD1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelD11 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxD1 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonD10 As System.Windows.Forms.Button
    Friend WithEvents PathBoxD1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelD30 As System.Windows.Forms.Label
    Friend WithEvents SuffixBoxD1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelD7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxD3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelD6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxD2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelD10 As System.Windows.Forms.Label
    Friend WithEvents LabelD12 As System.Windows.Forms.Label
    Friend WithEvents ColorButtonD1 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents wTextBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxE5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE4 As System.Windows.Forms.ComboBox
    Friend WithEvents ColorButtonE1 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxE1 As System.Windows.Forms.ComboBox
    Friend WithEvents ColorBoxE1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelE10 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxE1 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonE10 As System.Windows.Forms.Button
    Friend WithEvents PathBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelE30 As System.Windows.Forms.Label
    Friend WithEvents SuffixBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelE7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxE3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelE6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxE2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents oTextBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents TimerE1 As System.Windows.Forms.Timer

End Class
