Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAppsWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMyAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form4HBox1 = New System.Windows.Forms.TextBox()
        Me.Form4Box1 = New System.Windows.Forms.TextBox()
        Me.Form4WBox1 = New System.Windows.Forms.TextBox()
        Me.Form4TBox1 = New System.Windows.Forms.TextBox()
        Me.Form4LBox1 = New System.Windows.Forms.TextBox()
        Me.Form3HBox1 = New System.Windows.Forms.TextBox()
        Me.Form3Box1 = New System.Windows.Forms.TextBox()
        Me.Form3WBox1 = New System.Windows.Forms.TextBox()
        Me.Form3TBox1 = New System.Windows.Forms.TextBox()
        Me.Form3LBox1 = New System.Windows.Forms.TextBox()
        Me.Form2HBox1 = New System.Windows.Forms.TextBox()
        Me.Form2Box1 = New System.Windows.Forms.TextBox()
        Me.Form2WBox1 = New System.Windows.Forms.TextBox()
        Me.Form2TBox1 = New System.Windows.Forms.TextBox()
        Me.Form2LBox1 = New System.Windows.Forms.TextBox()
        Me.FormPHBox1 = New System.Windows.Forms.TextBox()
        Me.FormPLBox1 = New System.Windows.Forms.TextBox()
        Me.FormPBox1 = New System.Windows.Forms.TextBox()
        Me.FormPWBox1 = New System.Windows.Forms.TextBox()
        Me.FormPTBox1 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBoxA2 = New System.Windows.Forms.GroupBox()
        Me.JPEGBoxA1 = New System.Windows.Forms.TextBox()
        Me.LabelA24 = New System.Windows.Forms.Label()
        Me.TrackBarA10 = New System.Windows.Forms.TrackBar()
        Me.ReadyBoxA1 = New System.Windows.Forms.PictureBox()
        Me.ComboBoxA2 = New System.Windows.Forms.ComboBox()
        Me.LabelA22 = New System.Windows.Forms.Label()
        Me.LabelA23 = New System.Windows.Forms.Label()
        Me.SelectButtonA1 = New System.Windows.Forms.Button()
        Me.SuffixBoxA1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonA2c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA2b = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA2a = New System.Windows.Forms.RadioButton()
        Me.LabelA21 = New System.Windows.Forms.Label()
        Me.LabelA20 = New System.Windows.Forms.Label()
        Me.DropBoxA1 = New System.Windows.Forms.PictureBox()
        Me.ElseBoxA1 = New System.Windows.Forms.TextBox()
        Me.GroupBoxA1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxA0 = New System.Windows.Forms.ComboBox()
        Me.LabelA12 = New System.Windows.Forms.Label()
        Me.TextBoxA3 = New System.Windows.Forms.TextBox()
        Me.LabelA5 = New System.Windows.Forms.Label()
        Me.TextBoxA2 = New System.Windows.Forms.TextBox()
        Me.LabelA4 = New System.Windows.Forms.Label()
        Me.TextBoxA1 = New System.Windows.Forms.TextBox()
        Me.LabelA3 = New System.Windows.Forms.Label()
        Me.TrackBarA3 = New System.Windows.Forms.TrackBar()
        Me.TrackBarA2 = New System.Windows.Forms.TrackBar()
        Me.TrackBarA1 = New System.Windows.Forms.TrackBar()
        Me.OpenButtonA1 = New System.Windows.Forms.Button()
        Me.LabelA2 = New System.Windows.Forms.Label()
        Me.PictureBoxA1 = New System.Windows.Forms.PictureBox()
        Me.LabelA1 = New System.Windows.Forms.Label()
        Me.ComboBoxA1 = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBoxB2 = New System.Windows.Forms.GroupBox()
        Me.JPEGBoxB1 = New System.Windows.Forms.TextBox()
        Me.ReadyBoxB1 = New System.Windows.Forms.PictureBox()
        Me.TrackBarB10 = New System.Windows.Forms.TrackBar()
        Me.LabelB24 = New System.Windows.Forms.Label()
        Me.ComboBoxB2 = New System.Windows.Forms.ComboBox()
        Me.LabelB22 = New System.Windows.Forms.Label()
        Me.LabelB23 = New System.Windows.Forms.Label()
        Me.SelectButtonB1 = New System.Windows.Forms.Button()
        Me.SuffixBoxB1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonB2c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB2b = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB2a = New System.Windows.Forms.RadioButton()
        Me.LabelB21 = New System.Windows.Forms.Label()
        Me.LabelB20 = New System.Windows.Forms.Label()
        Me.DropBoxB1 = New System.Windows.Forms.PictureBox()
        Me.ElseBoxB1 = New System.Windows.Forms.TextBox()
        Me.GroupBoxB1 = New System.Windows.Forms.GroupBox()
        Me.HeightBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB5 = New System.Windows.Forms.Label()
        Me.WidthBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB4 = New System.Windows.Forms.Label()
        Me.ComboBoxB1 = New System.Windows.Forms.ComboBox()
        Me.LabelB3 = New System.Windows.Forms.Label()
        Me.SizeBoxB2 = New System.Windows.Forms.TextBox()
        Me.LabelB2 = New System.Windows.Forms.Label()
        Me.SizeBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBoxC2 = New System.Windows.Forms.GroupBox()
        Me.JPEGBoxC1 = New System.Windows.Forms.TextBox()
        Me.ReadyBoxC1 = New System.Windows.Forms.PictureBox()
        Me.TrackBarC10 = New System.Windows.Forms.TrackBar()
        Me.LabelC24 = New System.Windows.Forms.Label()
        Me.ComboBoxC2 = New System.Windows.Forms.ComboBox()
        Me.LabelC22 = New System.Windows.Forms.Label()
        Me.LabelC23 = New System.Windows.Forms.Label()
        Me.SelectButtonC1 = New System.Windows.Forms.Button()
        Me.SuffixBoxC1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonC2c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC2b = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC2a = New System.Windows.Forms.RadioButton()
        Me.LabelC21 = New System.Windows.Forms.Label()
        Me.LabelC20 = New System.Windows.Forms.Label()
        Me.DropBoxC1 = New System.Windows.Forms.PictureBox()
        Me.ElseBoxC1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxC1b = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC1a = New System.Windows.Forms.CheckBox()
        Me.LabelC4 = New System.Windows.Forms.Label()
        Me.RadioButtonC3c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC3d = New System.Windows.Forms.RadioButton()
        Me.ComboBoxC0 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownC2 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonC3b = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownC1 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonC3a = New System.Windows.Forms.RadioButton()
        Me.LabelC3 = New System.Windows.Forms.Label()
        Me.OpenButtonC1 = New System.Windows.Forms.Button()
        Me.LabelC1 = New System.Windows.Forms.Label()
        Me.PictureBoxC1 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBoxD2 = New System.Windows.Forms.GroupBox()
        Me.JPEGBoxD1 = New System.Windows.Forms.TextBox()
        Me.ReadyBoxD1 = New System.Windows.Forms.PictureBox()
        Me.TrackBarD10 = New System.Windows.Forms.TrackBar()
        Me.LabelD24 = New System.Windows.Forms.Label()
        Me.ComboBoxD2 = New System.Windows.Forms.ComboBox()
        Me.LabelD22 = New System.Windows.Forms.Label()
        Me.LabelD23 = New System.Windows.Forms.Label()
        Me.SelectButtonD1 = New System.Windows.Forms.Button()
        Me.SuffixBoxD1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonD2c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonD2b = New System.Windows.Forms.RadioButton()
        Me.RadioButtonD2a = New System.Windows.Forms.RadioButton()
        Me.LabelD21 = New System.Windows.Forms.Label()
        Me.LabelD20 = New System.Windows.Forms.Label()
        Me.DropBoxD1 = New System.Windows.Forms.PictureBox()
        Me.ElseBoxD1 = New System.Windows.Forms.TextBox()
        Me.GroupBoxD1 = New System.Windows.Forms.GroupBox()
        Me.ColorButtonD1 = New System.Windows.Forms.Button()
        Me.LabelD3 = New System.Windows.Forms.Label()
        Me.TextBoxD1 = New System.Windows.Forms.TextBox()
        Me.TrackBarD1 = New System.Windows.Forms.TrackBar()
        Me.LabelD11 = New System.Windows.Forms.Label()
        Me.ComboBoxD1 = New System.Windows.Forms.ComboBox()
        Me.ColorBoxD1 = New System.Windows.Forms.PictureBox()
        Me.LabelD10 = New System.Windows.Forms.Label()
        Me.ComboBoxD0 = New System.Windows.Forms.ComboBox()
        Me.LabelD2 = New System.Windows.Forms.Label()
        Me.OpenButtonD1 = New System.Windows.Forms.Button()
        Me.LabelD1 = New System.Windows.Forms.Label()
        Me.PictureBoxD1 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBoxE2 = New System.Windows.Forms.GroupBox()
        Me.JPEGBoxE1 = New System.Windows.Forms.TextBox()
        Me.ReadyBoxE1 = New System.Windows.Forms.PictureBox()
        Me.TrackBarE10 = New System.Windows.Forms.TrackBar()
        Me.LabelE24 = New System.Windows.Forms.Label()
        Me.ComboBoxE2 = New System.Windows.Forms.ComboBox()
        Me.LabelE22 = New System.Windows.Forms.Label()
        Me.LabelE23 = New System.Windows.Forms.Label()
        Me.SelectButtonE1 = New System.Windows.Forms.Button()
        Me.SuffixBoxE1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonE2c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonE2b = New System.Windows.Forms.RadioButton()
        Me.RadioButtonE2a = New System.Windows.Forms.RadioButton()
        Me.LabelE21 = New System.Windows.Forms.Label()
        Me.LabelE20 = New System.Windows.Forms.Label()
        Me.DropBoxE1 = New System.Windows.Forms.PictureBox()
        Me.ElseBoxE1 = New System.Windows.Forms.TextBox()
        Me.GroupBoxE1 = New System.Windows.Forms.GroupBox()
        Me.oTextBoxE1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackBarE1 = New System.Windows.Forms.TrackBar()
        Me.LabelE2 = New System.Windows.Forms.Label()
        Me.HScrollBarE1 = New System.Windows.Forms.HScrollBar()
        Me.VScrollBarE1 = New System.Windows.Forms.VScrollBar()
        Me.wTextBoxE1 = New System.Windows.Forms.TextBox()
        Me.LabelE3 = New System.Windows.Forms.Label()
        Me.ComboBoxE5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxE4 = New System.Windows.Forms.ComboBox()
        Me.ColorButtonE1 = New System.Windows.Forms.Button()
        Me.ComboBoxE1 = New System.Windows.Forms.ComboBox()
        Me.ColorBoxE1 = New System.Windows.Forms.PictureBox()
        Me.LabelE10 = New System.Windows.Forms.Label()
        Me.ComboBoxE0 = New System.Windows.Forms.ComboBox()
        Me.OpenButtonE1 = New System.Windows.Forms.Button()
        Me.LabelE1 = New System.Windows.Forms.Label()
        Me.PictureBoxE1 = New System.Windows.Forms.PictureBox()
        Me.TimerA1 = New System.Windows.Forms.Timer(Me.components)
        Me.FileBoxA1 = New System.Windows.Forms.TextBox()
        Me.SampleButtonA1 = New System.Windows.Forms.Button()
        Me.TimerA2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerB1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerB2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerB0 = New System.Windows.Forms.Timer(Me.components)
        Me.SampleButtonC1 = New System.Windows.Forms.Button()
        Me.TimerC1 = New System.Windows.Forms.Timer(Me.components)
        Me.FileBoxC1 = New System.Windows.Forms.TextBox()
        Me.TimerC2 = New System.Windows.Forms.Timer(Me.components)
        Me.FileBoxD1 = New System.Windows.Forms.TextBox()
        Me.SampleButtonD1 = New System.Windows.Forms.Button()
        Me.TimerD2 = New System.Windows.Forms.Timer(Me.components)
        Me.FileBoxE1 = New System.Windows.Forms.TextBox()
        Me.SampleButtonE1 = New System.Windows.Forms.Button()
        Me.TimerD1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerE1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerT0 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerE2 = New System.Windows.Forms.Timer(Me.components)
        Me.StartPictBox0 = New System.Windows.Forms.PictureBox()
        Me.StartButton1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxA2.SuspendLayout()
        CType(Me.TrackBarA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadyBoxA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DropBoxA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA1.SuspendLayout()
        CType(Me.TrackBarA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxB2.SuspendLayout()
        CType(Me.ReadyBoxB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DropBoxB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxB1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBoxC2.SuspendLayout()
        CType(Me.ReadyBoxC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DropBoxC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBoxD2.SuspendLayout()
        CType(Me.ReadyBoxD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DropBoxD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxD1.SuspendLayout()
        CType(Me.TrackBarD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBoxD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBoxE2.SuspendLayout()
        CType(Me.ReadyBoxE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DropBoxE1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxE1.SuspendLayout()
        CType(Me.TrackBarE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBoxE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartPictBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(724, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.ToolStripSeparator6, Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(132, 6)
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.QuitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(160, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyAppsWebsiteToolStripMenuItem, Me.UsersGuideToolStripMenuItem, Me.VersionHistoryToolStripMenuItem, Me.SupportToolStripMenuItem, Me.ToolStripSeparator1, Me.PreferencesToolStripMenuItem, Me.AboutMyAppToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'MyAppsWebsiteToolStripMenuItem
        '
        Me.MyAppsWebsiteToolStripMenuItem.Name = "MyAppsWebsiteToolStripMenuItem"
        Me.MyAppsWebsiteToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.MyAppsWebsiteToolStripMenuItem.Text = "Img2Drop's Website"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.UsersGuideToolStripMenuItem.Text = "User's Guide"
        '
        'VersionHistoryToolStripMenuItem
        '
        Me.VersionHistoryToolStripMenuItem.Name = "VersionHistoryToolStripMenuItem"
        Me.VersionHistoryToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.VersionHistoryToolStripMenuItem.Text = "Version History"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SupportToolStripMenuItem.Text = "Support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'AboutMyAppToolStripMenuItem
        '
        Me.AboutMyAppToolStripMenuItem.Name = "AboutMyAppToolStripMenuItem"
        Me.AboutMyAppToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AboutMyAppToolStripMenuItem.Text = "About Img2Drop"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 148)
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(121, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(121, 6)
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'Form4HBox1
        '
        Me.Form4HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form4HBox1.Location = New System.Drawing.Point(170, 755)
        Me.Form4HBox1.Name = "Form4HBox1"
        Me.Form4HBox1.ShortcutsEnabled = False
        Me.Form4HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4HBox1.TabIndex = 100
        Me.Form4HBox1.TabStop = False
        Me.Form4HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4HBox1.Visible = False
        '
        'Form4Box1
        '
        Me.Form4Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form4Box1.Location = New System.Drawing.Point(70, 755)
        Me.Form4Box1.Name = "Form4Box1"
        Me.Form4Box1.ShortcutsEnabled = False
        Me.Form4Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form4Box1.TabIndex = 96
        Me.Form4Box1.TabStop = False
        Me.Form4Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4Box1.Visible = False
        '
        'Form4WBox1
        '
        Me.Form4WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form4WBox1.Location = New System.Drawing.Point(145, 755)
        Me.Form4WBox1.Name = "Form4WBox1"
        Me.Form4WBox1.ShortcutsEnabled = False
        Me.Form4WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4WBox1.TabIndex = 99
        Me.Form4WBox1.TabStop = False
        Me.Form4WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4WBox1.Visible = False
        '
        'Form4TBox1
        '
        Me.Form4TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form4TBox1.Location = New System.Drawing.Point(120, 755)
        Me.Form4TBox1.Name = "Form4TBox1"
        Me.Form4TBox1.ShortcutsEnabled = False
        Me.Form4TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4TBox1.TabIndex = 98
        Me.Form4TBox1.TabStop = False
        Me.Form4TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4TBox1.Visible = False
        '
        'Form4LBox1
        '
        Me.Form4LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form4LBox1.Location = New System.Drawing.Point(95, 755)
        Me.Form4LBox1.Name = "Form4LBox1"
        Me.Form4LBox1.ShortcutsEnabled = False
        Me.Form4LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4LBox1.TabIndex = 97
        Me.Form4LBox1.TabStop = False
        Me.Form4LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4LBox1.Visible = False
        '
        'Form3HBox1
        '
        Me.Form3HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form3HBox1.Location = New System.Drawing.Point(170, 730)
        Me.Form3HBox1.Name = "Form3HBox1"
        Me.Form3HBox1.ShortcutsEnabled = False
        Me.Form3HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3HBox1.TabIndex = 95
        Me.Form3HBox1.TabStop = False
        Me.Form3HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3HBox1.Visible = False
        '
        'Form3Box1
        '
        Me.Form3Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form3Box1.Location = New System.Drawing.Point(70, 730)
        Me.Form3Box1.Name = "Form3Box1"
        Me.Form3Box1.ShortcutsEnabled = False
        Me.Form3Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form3Box1.TabIndex = 91
        Me.Form3Box1.TabStop = False
        Me.Form3Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3Box1.Visible = False
        '
        'Form3WBox1
        '
        Me.Form3WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form3WBox1.Location = New System.Drawing.Point(145, 730)
        Me.Form3WBox1.Name = "Form3WBox1"
        Me.Form3WBox1.ShortcutsEnabled = False
        Me.Form3WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3WBox1.TabIndex = 94
        Me.Form3WBox1.TabStop = False
        Me.Form3WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3WBox1.Visible = False
        '
        'Form3TBox1
        '
        Me.Form3TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form3TBox1.Location = New System.Drawing.Point(120, 730)
        Me.Form3TBox1.Name = "Form3TBox1"
        Me.Form3TBox1.ShortcutsEnabled = False
        Me.Form3TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3TBox1.TabIndex = 93
        Me.Form3TBox1.TabStop = False
        Me.Form3TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3TBox1.Visible = False
        '
        'Form3LBox1
        '
        Me.Form3LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form3LBox1.Location = New System.Drawing.Point(95, 730)
        Me.Form3LBox1.Name = "Form3LBox1"
        Me.Form3LBox1.ShortcutsEnabled = False
        Me.Form3LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3LBox1.TabIndex = 92
        Me.Form3LBox1.TabStop = False
        Me.Form3LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3LBox1.Visible = False
        '
        'Form2HBox1
        '
        Me.Form2HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form2HBox1.Location = New System.Drawing.Point(170, 705)
        Me.Form2HBox1.Name = "Form2HBox1"
        Me.Form2HBox1.ShortcutsEnabled = False
        Me.Form2HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2HBox1.TabIndex = 90
        Me.Form2HBox1.TabStop = False
        Me.Form2HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2HBox1.Visible = False
        '
        'Form2Box1
        '
        Me.Form2Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form2Box1.Location = New System.Drawing.Point(70, 705)
        Me.Form2Box1.Name = "Form2Box1"
        Me.Form2Box1.ShortcutsEnabled = False
        Me.Form2Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form2Box1.TabIndex = 86
        Me.Form2Box1.TabStop = False
        Me.Form2Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2Box1.Visible = False
        '
        'Form2WBox1
        '
        Me.Form2WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form2WBox1.Location = New System.Drawing.Point(145, 705)
        Me.Form2WBox1.Name = "Form2WBox1"
        Me.Form2WBox1.ShortcutsEnabled = False
        Me.Form2WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2WBox1.TabIndex = 89
        Me.Form2WBox1.TabStop = False
        Me.Form2WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2WBox1.Visible = False
        '
        'Form2TBox1
        '
        Me.Form2TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form2TBox1.Location = New System.Drawing.Point(120, 705)
        Me.Form2TBox1.Name = "Form2TBox1"
        Me.Form2TBox1.ShortcutsEnabled = False
        Me.Form2TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2TBox1.TabIndex = 88
        Me.Form2TBox1.TabStop = False
        Me.Form2TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2TBox1.Visible = False
        '
        'Form2LBox1
        '
        Me.Form2LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.Form2LBox1.Location = New System.Drawing.Point(95, 705)
        Me.Form2LBox1.Name = "Form2LBox1"
        Me.Form2LBox1.ShortcutsEnabled = False
        Me.Form2LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2LBox1.TabIndex = 87
        Me.Form2LBox1.TabStop = False
        Me.Form2LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2LBox1.Visible = False
        '
        'FormPHBox1
        '
        Me.FormPHBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.FormPHBox1.Location = New System.Drawing.Point(170, 680)
        Me.FormPHBox1.Name = "FormPHBox1"
        Me.FormPHBox1.ShortcutsEnabled = False
        Me.FormPHBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPHBox1.TabIndex = 105
        Me.FormPHBox1.TabStop = False
        Me.FormPHBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPHBox1.Visible = False
        '
        'FormPLBox1
        '
        Me.FormPLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.FormPLBox1.Location = New System.Drawing.Point(95, 680)
        Me.FormPLBox1.Name = "FormPLBox1"
        Me.FormPLBox1.ShortcutsEnabled = False
        Me.FormPLBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPLBox1.TabIndex = 102
        Me.FormPLBox1.TabStop = False
        Me.FormPLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPLBox1.Visible = False
        '
        'FormPBox1
        '
        Me.FormPBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.FormPBox1.Location = New System.Drawing.Point(70, 680)
        Me.FormPBox1.Name = "FormPBox1"
        Me.FormPBox1.ShortcutsEnabled = False
        Me.FormPBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPBox1.TabIndex = 101
        Me.FormPBox1.TabStop = False
        Me.FormPBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPBox1.Visible = False
        '
        'FormPWBox1
        '
        Me.FormPWBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.FormPWBox1.Location = New System.Drawing.Point(145, 680)
        Me.FormPWBox1.Name = "FormPWBox1"
        Me.FormPWBox1.ShortcutsEnabled = False
        Me.FormPWBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPWBox1.TabIndex = 104
        Me.FormPWBox1.TabStop = False
        Me.FormPWBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPWBox1.Visible = False
        '
        'FormPTBox1
        '
        Me.FormPTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.FormPTBox1.Location = New System.Drawing.Point(120, 680)
        Me.FormPTBox1.Name = "FormPTBox1"
        Me.FormPTBox1.ShortcutsEnabled = False
        Me.FormPTBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPTBox1.TabIndex = 103
        Me.FormPTBox1.TabStop = False
        Me.FormPTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPTBox1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(700, 580)
        Me.TabControl1.TabIndex = 106
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBoxA2)
        Me.TabPage1.Controls.Add(Me.GroupBoxA1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(692, 554)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Colors"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBoxA2
        '
        Me.GroupBoxA2.Controls.Add(Me.JPEGBoxA1)
        Me.GroupBoxA2.Controls.Add(Me.LabelA24)
        Me.GroupBoxA2.Controls.Add(Me.TrackBarA10)
        Me.GroupBoxA2.Controls.Add(Me.ReadyBoxA1)
        Me.GroupBoxA2.Controls.Add(Me.ComboBoxA2)
        Me.GroupBoxA2.Controls.Add(Me.LabelA22)
        Me.GroupBoxA2.Controls.Add(Me.LabelA23)
        Me.GroupBoxA2.Controls.Add(Me.SelectButtonA1)
        Me.GroupBoxA2.Controls.Add(Me.SuffixBoxA1)
        Me.GroupBoxA2.Controls.Add(Me.RadioButtonA2c)
        Me.GroupBoxA2.Controls.Add(Me.RadioButtonA2b)
        Me.GroupBoxA2.Controls.Add(Me.RadioButtonA2a)
        Me.GroupBoxA2.Controls.Add(Me.LabelA21)
        Me.GroupBoxA2.Controls.Add(Me.LabelA20)
        Me.GroupBoxA2.Controls.Add(Me.DropBoxA1)
        Me.GroupBoxA2.Controls.Add(Me.ElseBoxA1)
        Me.GroupBoxA2.Location = New System.Drawing.Point(30, 335)
        Me.GroupBoxA2.Name = "GroupBoxA2"
        Me.GroupBoxA2.Size = New System.Drawing.Size(632, 200)
        Me.GroupBoxA2.TabIndex = 1
        Me.GroupBoxA2.TabStop = False
        Me.GroupBoxA2.Text = "Export settings"
        Me.GroupBoxA2.Visible = False
        '
        'JPEGBoxA1
        '
        Me.JPEGBoxA1.Location = New System.Drawing.Point(560, 165)
        Me.JPEGBoxA1.Name = "JPEGBoxA1"
        Me.JPEGBoxA1.Size = New System.Drawing.Size(30, 20)
        Me.JPEGBoxA1.TabIndex = 16
        Me.JPEGBoxA1.Text = "0"
        Me.JPEGBoxA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JPEGBoxA1.Visible = False
        '
        'LabelA24
        '
        Me.LabelA24.AutoSize = True
        Me.LabelA24.ForeColor = System.Drawing.Color.Red
        Me.LabelA24.Location = New System.Drawing.Point(311, 165)
        Me.LabelA24.Name = "LabelA24"
        Me.LabelA24.Size = New System.Drawing.Size(210, 13)
        Me.LabelA24.TabIndex = 9
        Me.LabelA24.Text = "One or more illegal characters are detected"
        Me.LabelA24.Visible = False
        '
        'TrackBarA10
        '
        Me.TrackBarA10.AutoSize = False
        Me.TrackBarA10.BackColor = System.Drawing.Color.White
        Me.TrackBarA10.Location = New System.Drawing.Point(470, 133)
        Me.TrackBarA10.Maximum = 99
        Me.TrackBarA10.Minimum = 10
        Me.TrackBarA10.Name = "TrackBarA10"
        Me.TrackBarA10.Size = New System.Drawing.Size(130, 30)
        Me.TrackBarA10.TabIndex = 15
        Me.TrackBarA10.TickFrequency = 10
        Me.TrackBarA10.Value = 10
        Me.TrackBarA10.Visible = False
        '
        'ReadyBoxA1
        '
        Me.ReadyBoxA1.Image = My.Resources.Resources.ready0
        Me.ReadyBoxA1.Location = New System.Drawing.Point(35, 159)
        Me.ReadyBoxA1.Name = "ReadyBoxA1"
        Me.ReadyBoxA1.Size = New System.Drawing.Size(118, 26)
        Me.ReadyBoxA1.TabIndex = 2
        Me.ReadyBoxA1.TabStop = False
        '
        'ComboBoxA2
        '
        Me.ComboBoxA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA2.FormattingEnabled = True
        Me.ComboBoxA2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxA2.Location = New System.Drawing.Point(360, 137)
        Me.ComboBoxA2.Name = "ComboBoxA2"
        Me.ComboBoxA2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxA2.TabIndex = 14
        '
        'LabelA22
        '
        Me.LabelA22.AutoSize = True
        Me.LabelA22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelA22.Location = New System.Drawing.Point(357, 115)
        Me.LabelA22.Name = "LabelA22"
        Me.LabelA22.Size = New System.Drawing.Size(69, 13)
        Me.LabelA22.TabIndex = 7
        Me.LabelA22.Text = "Export format"
        '
        'LabelA23
        '
        Me.LabelA23.AutoSize = True
        Me.LabelA23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelA23.Location = New System.Drawing.Point(220, 165)
        Me.LabelA23.Name = "LabelA23"
        Me.LabelA23.Size = New System.Drawing.Size(75, 13)
        Me.LabelA23.TabIndex = 6
        Me.LabelA23.Text = "No overwriting"
        Me.LabelA23.Visible = False
        '
        'SelectButtonA1
        '
        Me.SelectButtonA1.Location = New System.Drawing.Point(540, 77)
        Me.SelectButtonA1.Name = "SelectButtonA1"
        Me.SelectButtonA1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonA1.TabIndex = 0
        Me.SelectButtonA1.TabStop = False
        Me.SelectButtonA1.Text = "Select"
        Me.SelectButtonA1.UseVisualStyleBackColor = True
        '
        'SuffixBoxA1
        '
        Me.SuffixBoxA1.Location = New System.Drawing.Point(220, 140)
        Me.SuffixBoxA1.Name = "SuffixBoxA1"
        Me.SuffixBoxA1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxA1.TabIndex = 13
        '
        'RadioButtonA2c
        '
        Me.RadioButtonA2c.AutoSize = True
        Me.RadioButtonA2c.Location = New System.Drawing.Point(220, 80)
        Me.RadioButtonA2c.Name = "RadioButtonA2c"
        Me.RadioButtonA2c.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonA2c.TabIndex = 12
        Me.RadioButtonA2c.Text = "Same as file"
        Me.RadioButtonA2c.UseVisualStyleBackColor = True
        '
        'RadioButtonA2b
        '
        Me.RadioButtonA2b.AutoSize = True
        Me.RadioButtonA2b.Location = New System.Drawing.Point(300, 55)
        Me.RadioButtonA2b.Name = "RadioButtonA2b"
        Me.RadioButtonA2b.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonA2b.TabIndex = 11
        Me.RadioButtonA2b.Text = "Else"
        Me.RadioButtonA2b.UseVisualStyleBackColor = True
        '
        'RadioButtonA2a
        '
        Me.RadioButtonA2a.AutoSize = True
        Me.RadioButtonA2a.Location = New System.Drawing.Point(220, 55)
        Me.RadioButtonA2a.Name = "RadioButtonA2a"
        Me.RadioButtonA2a.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonA2a.TabIndex = 10
        Me.RadioButtonA2a.Text = "Desktop"
        Me.RadioButtonA2a.UseVisualStyleBackColor = True
        '
        'LabelA21
        '
        Me.LabelA21.AutoSize = True
        Me.LabelA21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelA21.Location = New System.Drawing.Point(200, 115)
        Me.LabelA21.Name = "LabelA21"
        Me.LabelA21.Size = New System.Drawing.Size(62, 13)
        Me.LabelA21.TabIndex = 2
        Me.LabelA21.Text = "Name suffix"
        '
        'LabelA20
        '
        Me.LabelA20.AutoSize = True
        Me.LabelA20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelA20.Location = New System.Drawing.Point(200, 30)
        Me.LabelA20.Name = "LabelA20"
        Me.LabelA20.Size = New System.Drawing.Size(60, 13)
        Me.LabelA20.TabIndex = 2
        Me.LabelA20.Text = "Destination"
        '
        'DropBoxA1
        '
        Me.DropBoxA1.BackgroundImage = My.Resources.Resources.DropImages2a
        Me.DropBoxA1.Location = New System.Drawing.Point(30, 25)
        Me.DropBoxA1.Name = "DropBoxA1"
        Me.DropBoxA1.Size = New System.Drawing.Size(128, 128)
        Me.DropBoxA1.TabIndex = 1
        Me.DropBoxA1.TabStop = False
        '
        'ElseBoxA1
        '
        Me.ElseBoxA1.Enabled = False
        Me.ElseBoxA1.Location = New System.Drawing.Point(360, 54)
        Me.ElseBoxA1.Name = "ElseBoxA1"
        Me.ElseBoxA1.ReadOnly = True
        Me.ElseBoxA1.Size = New System.Drawing.Size(240, 20)
        Me.ElseBoxA1.TabIndex = 0
        Me.ElseBoxA1.TabStop = False
        '
        'GroupBoxA1
        '
        Me.GroupBoxA1.Controls.Add(Me.ComboBoxA0)
        Me.GroupBoxA1.Controls.Add(Me.LabelA12)
        Me.GroupBoxA1.Controls.Add(Me.TextBoxA3)
        Me.GroupBoxA1.Controls.Add(Me.LabelA5)
        Me.GroupBoxA1.Controls.Add(Me.TextBoxA2)
        Me.GroupBoxA1.Controls.Add(Me.LabelA4)
        Me.GroupBoxA1.Controls.Add(Me.TextBoxA1)
        Me.GroupBoxA1.Controls.Add(Me.LabelA3)
        Me.GroupBoxA1.Controls.Add(Me.TrackBarA3)
        Me.GroupBoxA1.Controls.Add(Me.TrackBarA2)
        Me.GroupBoxA1.Controls.Add(Me.TrackBarA1)
        Me.GroupBoxA1.Controls.Add(Me.OpenButtonA1)
        Me.GroupBoxA1.Controls.Add(Me.LabelA2)
        Me.GroupBoxA1.Controls.Add(Me.PictureBoxA1)
        Me.GroupBoxA1.Controls.Add(Me.LabelA1)
        Me.GroupBoxA1.Controls.Add(Me.ComboBoxA1)
        Me.GroupBoxA1.Location = New System.Drawing.Point(30, 20)
        Me.GroupBoxA1.Name = "GroupBoxA1"
        Me.GroupBoxA1.Size = New System.Drawing.Size(632, 290)
        Me.GroupBoxA1.TabIndex = 0
        Me.GroupBoxA1.TabStop = False
        Me.GroupBoxA1.Text = "Settings"
        '
        'ComboBoxA0
        '
        Me.ComboBoxA0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA0.FormattingEnabled = True
        Me.ComboBoxA0.Items.AddRange(New Object() {"- Select one -", "Selection", "Drop box"})
        Me.ComboBoxA0.Location = New System.Drawing.Point(420, 26)
        Me.ComboBoxA0.Name = "ComboBoxA0"
        Me.ComboBoxA0.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxA0.TabIndex = 119
        '
        'LabelA12
        '
        Me.LabelA12.AutoSize = True
        Me.LabelA12.ForeColor = System.Drawing.Color.Black
        Me.LabelA12.Location = New System.Drawing.Point(277, 255)
        Me.LabelA12.Name = "LabelA12"
        Me.LabelA12.Size = New System.Drawing.Size(22, 13)
        Me.LabelA12.TabIndex = 118
        Me.LabelA12.Text = "     "
        '
        'TextBoxA3
        '
        Me.TextBoxA3.Location = New System.Drawing.Point(100, 210)
        Me.TextBoxA3.Name = "TextBoxA3"
        Me.TextBoxA3.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxA3.TabIndex = 8
        Me.TextBoxA3.Text = "0"
        Me.TextBoxA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxA3.Visible = False
        '
        'LabelA5
        '
        Me.LabelA5.AutoSize = True
        Me.LabelA5.Location = New System.Drawing.Point(25, 213)
        Me.LabelA5.Name = "LabelA5"
        Me.LabelA5.Size = New System.Drawing.Size(67, 13)
        Me.LabelA5.TabIndex = 115
        Me.LabelA5.Text = "Blue (0-255):"
        '
        'TextBoxA2
        '
        Me.TextBoxA2.Location = New System.Drawing.Point(100, 140)
        Me.TextBoxA2.Name = "TextBoxA2"
        Me.TextBoxA2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxA2.TabIndex = 6
        Me.TextBoxA2.Text = "0"
        Me.TextBoxA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxA2.Visible = False
        '
        'LabelA4
        '
        Me.LabelA4.AutoSize = True
        Me.LabelA4.Location = New System.Drawing.Point(25, 143)
        Me.LabelA4.Name = "LabelA4"
        Me.LabelA4.Size = New System.Drawing.Size(75, 13)
        Me.LabelA4.TabIndex = 113
        Me.LabelA4.Text = "Green (0-255):"
        '
        'TextBoxA1
        '
        Me.TextBoxA1.Location = New System.Drawing.Point(100, 70)
        Me.TextBoxA1.Name = "TextBoxA1"
        Me.TextBoxA1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxA1.TabIndex = 4
        Me.TextBoxA1.Text = "0"
        Me.TextBoxA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxA1.Visible = False
        '
        'LabelA3
        '
        Me.LabelA3.AutoSize = True
        Me.LabelA3.Location = New System.Drawing.Point(25, 73)
        Me.LabelA3.Name = "LabelA3"
        Me.LabelA3.Size = New System.Drawing.Size(66, 13)
        Me.LabelA3.TabIndex = 111
        Me.LabelA3.Text = "Red (0-255):"
        '
        'TrackBarA3
        '
        Me.TrackBarA3.AutoSize = False
        Me.TrackBarA3.BackColor = System.Drawing.Color.White
        Me.TrackBarA3.Location = New System.Drawing.Point(28, 235)
        Me.TrackBarA3.Maximum = 255
        Me.TrackBarA3.Name = "TrackBarA3"
        Me.TrackBarA3.Size = New System.Drawing.Size(230, 25)
        Me.TrackBarA3.TabIndex = 9
        Me.TrackBarA3.TickFrequency = 10
        Me.TrackBarA3.Visible = False
        '
        'TrackBarA2
        '
        Me.TrackBarA2.AutoSize = False
        Me.TrackBarA2.BackColor = System.Drawing.Color.White
        Me.TrackBarA2.Location = New System.Drawing.Point(28, 165)
        Me.TrackBarA2.Maximum = 255
        Me.TrackBarA2.Name = "TrackBarA2"
        Me.TrackBarA2.Size = New System.Drawing.Size(230, 25)
        Me.TrackBarA2.TabIndex = 7
        Me.TrackBarA2.TickFrequency = 10
        Me.TrackBarA2.Visible = False
        '
        'TrackBarA1
        '
        Me.TrackBarA1.AutoSize = False
        Me.TrackBarA1.BackColor = System.Drawing.Color.White
        Me.TrackBarA1.Location = New System.Drawing.Point(28, 95)
        Me.TrackBarA1.Maximum = 255
        Me.TrackBarA1.Name = "TrackBarA1"
        Me.TrackBarA1.Size = New System.Drawing.Size(230, 25)
        Me.TrackBarA1.TabIndex = 5
        Me.TrackBarA1.TickFrequency = 10
        Me.TrackBarA1.Visible = False
        '
        'OpenButtonA1
        '
        Me.OpenButtonA1.Enabled = False
        Me.OpenButtonA1.Location = New System.Drawing.Point(540, 25)
        Me.OpenButtonA1.Name = "OpenButtonA1"
        Me.OpenButtonA1.Size = New System.Drawing.Size(60, 23)
        Me.OpenButtonA1.TabIndex = 0
        Me.OpenButtonA1.TabStop = False
        Me.OpenButtonA1.Text = "Open"
        Me.OpenButtonA1.UseVisualStyleBackColor = True
        '
        'LabelA2
        '
        Me.LabelA2.AutoSize = True
        Me.LabelA2.Location = New System.Drawing.Point(280, 30)
        Me.LabelA2.Name = "LabelA2"
        Me.LabelA2.Size = New System.Drawing.Size(42, 13)
        Me.LabelA2.TabIndex = 3
        Me.LabelA2.Text = "Sample"
        '
        'PictureBoxA1
        '
        Me.PictureBoxA1.BackColor = System.Drawing.Color.Gray
        Me.PictureBoxA1.BackgroundImage = My.Resources.Resources.Background1
        Me.PictureBoxA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxA1.Location = New System.Drawing.Point(280, 50)
        Me.PictureBoxA1.Name = "PictureBoxA1"
        Me.PictureBoxA1.Size = New System.Drawing.Size(320, 200)
        Me.PictureBoxA1.TabIndex = 2
        Me.PictureBoxA1.TabStop = False
        '
        'LabelA1
        '
        Me.LabelA1.AutoSize = True
        Me.LabelA1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelA1.Location = New System.Drawing.Point(25, 33)
        Me.LabelA1.Name = "LabelA1"
        Me.LabelA1.Size = New System.Drawing.Size(63, 13)
        Me.LabelA1.TabIndex = 1
        Me.LabelA1.Text = "Color menu:"
        '
        'ComboBoxA1
        '
        Me.ComboBoxA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA1.FormattingEnabled = True
        Me.ComboBoxA1.Items.AddRange(New Object() {"- Select one -", "Grayscale", "Sepia", "Colors"})
        Me.ComboBoxA1.Location = New System.Drawing.Point(90, 30)
        Me.ComboBoxA1.Name = "ComboBoxA1"
        Me.ComboBoxA1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxA1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBoxB2)
        Me.TabPage2.Controls.Add(Me.GroupBoxB1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(692, 554)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Resize"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBoxB2
        '
        Me.GroupBoxB2.Controls.Add(Me.JPEGBoxB1)
        Me.GroupBoxB2.Controls.Add(Me.ReadyBoxB1)
        Me.GroupBoxB2.Controls.Add(Me.TrackBarB10)
        Me.GroupBoxB2.Controls.Add(Me.LabelB24)
        Me.GroupBoxB2.Controls.Add(Me.ComboBoxB2)
        Me.GroupBoxB2.Controls.Add(Me.LabelB22)
        Me.GroupBoxB2.Controls.Add(Me.LabelB23)
        Me.GroupBoxB2.Controls.Add(Me.SelectButtonB1)
        Me.GroupBoxB2.Controls.Add(Me.SuffixBoxB1)
        Me.GroupBoxB2.Controls.Add(Me.RadioButtonB2c)
        Me.GroupBoxB2.Controls.Add(Me.RadioButtonB2b)
        Me.GroupBoxB2.Controls.Add(Me.RadioButtonB2a)
        Me.GroupBoxB2.Controls.Add(Me.LabelB21)
        Me.GroupBoxB2.Controls.Add(Me.LabelB20)
        Me.GroupBoxB2.Controls.Add(Me.DropBoxB1)
        Me.GroupBoxB2.Controls.Add(Me.ElseBoxB1)
        Me.GroupBoxB2.Location = New System.Drawing.Point(30, 335)
        Me.GroupBoxB2.Name = "GroupBoxB2"
        Me.GroupBoxB2.Size = New System.Drawing.Size(632, 200)
        Me.GroupBoxB2.TabIndex = 8
        Me.GroupBoxB2.TabStop = False
        Me.GroupBoxB2.Text = "Export settings"
        Me.GroupBoxB2.Visible = False
        '
        'JPEGBoxB1
        '
        Me.JPEGBoxB1.Location = New System.Drawing.Point(567, 165)
        Me.JPEGBoxB1.Name = "JPEGBoxB1"
        Me.JPEGBoxB1.Size = New System.Drawing.Size(30, 20)
        Me.JPEGBoxB1.TabIndex = 18
        Me.JPEGBoxB1.Text = "0"
        Me.JPEGBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JPEGBoxB1.Visible = False
        '
        'ReadyBoxB1
        '
        Me.ReadyBoxB1.Image = My.Resources.Resources.ready0
        Me.ReadyBoxB1.Location = New System.Drawing.Point(35, 159)
        Me.ReadyBoxB1.Name = "ReadyBoxB1"
        Me.ReadyBoxB1.Size = New System.Drawing.Size(118, 26)
        Me.ReadyBoxB1.TabIndex = 2
        Me.ReadyBoxB1.TabStop = False
        '
        'TrackBarB10
        '
        Me.TrackBarB10.AutoSize = False
        Me.TrackBarB10.BackColor = System.Drawing.Color.White
        Me.TrackBarB10.Location = New System.Drawing.Point(477, 133)
        Me.TrackBarB10.Maximum = 99
        Me.TrackBarB10.Minimum = 10
        Me.TrackBarB10.Name = "TrackBarB10"
        Me.TrackBarB10.Size = New System.Drawing.Size(130, 30)
        Me.TrackBarB10.TabIndex = 17
        Me.TrackBarB10.TickFrequency = 10
        Me.TrackBarB10.Value = 10
        Me.TrackBarB10.Visible = False
        '
        'LabelB24
        '
        Me.LabelB24.AutoSize = True
        Me.LabelB24.ForeColor = System.Drawing.Color.Red
        Me.LabelB24.Location = New System.Drawing.Point(311, 165)
        Me.LabelB24.Name = "LabelB24"
        Me.LabelB24.Size = New System.Drawing.Size(210, 13)
        Me.LabelB24.TabIndex = 9
        Me.LabelB24.Text = "One or more illegal characters are detected"
        Me.LabelB24.Visible = False
        '
        'ComboBoxB2
        '
        Me.ComboBoxB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB2.FormattingEnabled = True
        Me.ComboBoxB2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxB2.Location = New System.Drawing.Point(360, 137)
        Me.ComboBoxB2.Name = "ComboBoxB2"
        Me.ComboBoxB2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxB2.TabIndex = 14
        '
        'LabelB22
        '
        Me.LabelB22.AutoSize = True
        Me.LabelB22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelB22.Location = New System.Drawing.Point(357, 115)
        Me.LabelB22.Name = "LabelB22"
        Me.LabelB22.Size = New System.Drawing.Size(69, 13)
        Me.LabelB22.TabIndex = 7
        Me.LabelB22.Text = "Export format"
        '
        'LabelB23
        '
        Me.LabelB23.AutoSize = True
        Me.LabelB23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelB23.Location = New System.Drawing.Point(220, 165)
        Me.LabelB23.Name = "LabelB23"
        Me.LabelB23.Size = New System.Drawing.Size(75, 13)
        Me.LabelB23.TabIndex = 6
        Me.LabelB23.Text = "No overwriting"
        Me.LabelB23.Visible = False
        '
        'SelectButtonB1
        '
        Me.SelectButtonB1.Location = New System.Drawing.Point(540, 77)
        Me.SelectButtonB1.Name = "SelectButtonB1"
        Me.SelectButtonB1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonB1.TabIndex = 0
        Me.SelectButtonB1.TabStop = False
        Me.SelectButtonB1.Text = "Select"
        Me.SelectButtonB1.UseVisualStyleBackColor = True
        '
        'SuffixBoxB1
        '
        Me.SuffixBoxB1.Location = New System.Drawing.Point(220, 140)
        Me.SuffixBoxB1.Name = "SuffixBoxB1"
        Me.SuffixBoxB1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxB1.TabIndex = 13
        '
        'RadioButtonB2c
        '
        Me.RadioButtonB2c.AutoSize = True
        Me.RadioButtonB2c.Location = New System.Drawing.Point(220, 80)
        Me.RadioButtonB2c.Name = "RadioButtonB2c"
        Me.RadioButtonB2c.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonB2c.TabIndex = 12
        Me.RadioButtonB2c.Text = "Same as file"
        Me.RadioButtonB2c.UseVisualStyleBackColor = True
        '
        'RadioButtonB2b
        '
        Me.RadioButtonB2b.AutoSize = True
        Me.RadioButtonB2b.Location = New System.Drawing.Point(300, 55)
        Me.RadioButtonB2b.Name = "RadioButtonB2b"
        Me.RadioButtonB2b.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonB2b.TabIndex = 11
        Me.RadioButtonB2b.Text = "Else"
        Me.RadioButtonB2b.UseVisualStyleBackColor = True
        '
        'RadioButtonB2a
        '
        Me.RadioButtonB2a.AutoSize = True
        Me.RadioButtonB2a.Location = New System.Drawing.Point(220, 55)
        Me.RadioButtonB2a.Name = "RadioButtonB2a"
        Me.RadioButtonB2a.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonB2a.TabIndex = 10
        Me.RadioButtonB2a.Text = "Desktop"
        Me.RadioButtonB2a.UseVisualStyleBackColor = True
        '
        'LabelB21
        '
        Me.LabelB21.AutoSize = True
        Me.LabelB21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelB21.Location = New System.Drawing.Point(200, 115)
        Me.LabelB21.Name = "LabelB21"
        Me.LabelB21.Size = New System.Drawing.Size(62, 13)
        Me.LabelB21.TabIndex = 2
        Me.LabelB21.Text = "Name suffix"
        '
        'LabelB20
        '
        Me.LabelB20.AutoSize = True
        Me.LabelB20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelB20.Location = New System.Drawing.Point(200, 30)
        Me.LabelB20.Name = "LabelB20"
        Me.LabelB20.Size = New System.Drawing.Size(60, 13)
        Me.LabelB20.TabIndex = 2
        Me.LabelB20.Text = "Destination"
        '
        'DropBoxB1
        '
        Me.DropBoxB1.BackgroundImage = My.Resources.Resources.DropImages2a
        Me.DropBoxB1.Location = New System.Drawing.Point(30, 25)
        Me.DropBoxB1.Name = "DropBoxB1"
        Me.DropBoxB1.Size = New System.Drawing.Size(128, 128)
        Me.DropBoxB1.TabIndex = 1
        Me.DropBoxB1.TabStop = False
        '
        'ElseBoxB1
        '
        Me.ElseBoxB1.Location = New System.Drawing.Point(360, 54)
        Me.ElseBoxB1.Name = "ElseBoxB1"
        Me.ElseBoxB1.ReadOnly = True
        Me.ElseBoxB1.Size = New System.Drawing.Size(240, 20)
        Me.ElseBoxB1.TabIndex = 0
        Me.ElseBoxB1.TabStop = False
        '
        'GroupBoxB1
        '
        Me.GroupBoxB1.Controls.Add(Me.HeightBoxB1)
        Me.GroupBoxB1.Controls.Add(Me.LabelB5)
        Me.GroupBoxB1.Controls.Add(Me.WidthBoxB1)
        Me.GroupBoxB1.Controls.Add(Me.LabelB4)
        Me.GroupBoxB1.Controls.Add(Me.ComboBoxB1)
        Me.GroupBoxB1.Controls.Add(Me.LabelB3)
        Me.GroupBoxB1.Controls.Add(Me.SizeBoxB2)
        Me.GroupBoxB1.Controls.Add(Me.LabelB2)
        Me.GroupBoxB1.Controls.Add(Me.SizeBoxB1)
        Me.GroupBoxB1.Controls.Add(Me.LabelB1)
        Me.GroupBoxB1.Location = New System.Drawing.Point(30, 20)
        Me.GroupBoxB1.Name = "GroupBoxB1"
        Me.GroupBoxB1.Size = New System.Drawing.Size(632, 100)
        Me.GroupBoxB1.TabIndex = 1
        Me.GroupBoxB1.TabStop = False
        Me.GroupBoxB1.Text = "Settings"
        '
        'HeightBoxB1
        '
        Me.HeightBoxB1.Location = New System.Drawing.Point(405, 30)
        Me.HeightBoxB1.Name = "HeightBoxB1"
        Me.HeightBoxB1.Size = New System.Drawing.Size(40, 20)
        Me.HeightBoxB1.TabIndex = 4
        Me.HeightBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelB5
        '
        Me.LabelB5.Location = New System.Drawing.Point(385, 30)
        Me.LabelB5.Name = "LabelB5"
        Me.LabelB5.Size = New System.Drawing.Size(20, 20)
        Me.LabelB5.TabIndex = 12
        Me.LabelB5.Text = "x"
        Me.LabelB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WidthBoxB1
        '
        Me.WidthBoxB1.Location = New System.Drawing.Point(345, 30)
        Me.WidthBoxB1.Name = "WidthBoxB1"
        Me.WidthBoxB1.Size = New System.Drawing.Size(40, 20)
        Me.WidthBoxB1.TabIndex = 3
        Me.WidthBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelB4
        '
        Me.LabelB4.AutoSize = True
        Me.LabelB4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB4.Location = New System.Drawing.Point(260, 33)
        Me.LabelB4.Name = "LabelB4"
        Me.LabelB4.Size = New System.Drawing.Size(58, 13)
        Me.LabelB4.TabIndex = 10
        Me.LabelB4.Text = "New sizes:"
        '
        'ComboBoxB1
        '
        Me.ComboBoxB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB1.FormattingEnabled = True
        Me.ComboBoxB1.Items.AddRange(New Object() {"- Select one -", "100%", "95%", "90%", "85%", "80%", "75%", "70%", "65%", "60%", "55%", "50%", "45%", "40%", "35%", "30%", "25%", "20%", "15%", "10%", "5%"})
        Me.ComboBoxB1.Location = New System.Drawing.Point(110, 55)
        Me.ComboBoxB1.Name = "ComboBoxB1"
        Me.ComboBoxB1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxB1.TabIndex = 5
        '
        'LabelB3
        '
        Me.LabelB3.AutoSize = True
        Me.LabelB3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB3.Location = New System.Drawing.Point(25, 58)
        Me.LabelB3.Name = "LabelB3"
        Me.LabelB3.Size = New System.Drawing.Size(60, 13)
        Me.LabelB3.TabIndex = 8
        Me.LabelB3.Text = "Scale ratio:"
        '
        'SizeBoxB2
        '
        Me.SizeBoxB2.Location = New System.Drawing.Point(170, 30)
        Me.SizeBoxB2.Name = "SizeBoxB2"
        Me.SizeBoxB2.Size = New System.Drawing.Size(40, 20)
        Me.SizeBoxB2.TabIndex = 2
        Me.SizeBoxB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelB2
        '
        Me.LabelB2.Location = New System.Drawing.Point(150, 30)
        Me.LabelB2.Name = "LabelB2"
        Me.LabelB2.Size = New System.Drawing.Size(20, 20)
        Me.LabelB2.TabIndex = 6
        Me.LabelB2.Text = "x"
        Me.LabelB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SizeBoxB1
        '
        Me.SizeBoxB1.Location = New System.Drawing.Point(110, 30)
        Me.SizeBoxB1.Name = "SizeBoxB1"
        Me.SizeBoxB1.Size = New System.Drawing.Size(40, 20)
        Me.SizeBoxB1.TabIndex = 1
        Me.SizeBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelB1
        '
        Me.LabelB1.AutoSize = True
        Me.LabelB1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB1.Location = New System.Drawing.Point(25, 33)
        Me.LabelB1.Name = "LabelB1"
        Me.LabelB1.Size = New System.Drawing.Size(71, 13)
        Me.LabelB1.TabIndex = 1
        Me.LabelB1.Text = "Original sizes:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBoxC2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(692, 554)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Reshape"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBoxC2
        '
        Me.GroupBoxC2.Controls.Add(Me.JPEGBoxC1)
        Me.GroupBoxC2.Controls.Add(Me.ReadyBoxC1)
        Me.GroupBoxC2.Controls.Add(Me.TrackBarC10)
        Me.GroupBoxC2.Controls.Add(Me.LabelC24)
        Me.GroupBoxC2.Controls.Add(Me.ComboBoxC2)
        Me.GroupBoxC2.Controls.Add(Me.LabelC22)
        Me.GroupBoxC2.Controls.Add(Me.LabelC23)
        Me.GroupBoxC2.Controls.Add(Me.SelectButtonC1)
        Me.GroupBoxC2.Controls.Add(Me.SuffixBoxC1)
        Me.GroupBoxC2.Controls.Add(Me.RadioButtonC2c)
        Me.GroupBoxC2.Controls.Add(Me.RadioButtonC2b)
        Me.GroupBoxC2.Controls.Add(Me.RadioButtonC2a)
        Me.GroupBoxC2.Controls.Add(Me.LabelC21)
        Me.GroupBoxC2.Controls.Add(Me.LabelC20)
        Me.GroupBoxC2.Controls.Add(Me.DropBoxC1)
        Me.GroupBoxC2.Controls.Add(Me.ElseBoxC1)
        Me.GroupBoxC2.Location = New System.Drawing.Point(30, 335)
        Me.GroupBoxC2.Name = "GroupBoxC2"
        Me.GroupBoxC2.Size = New System.Drawing.Size(632, 200)
        Me.GroupBoxC2.TabIndex = 10
        Me.GroupBoxC2.TabStop = False
        Me.GroupBoxC2.Text = "Export settings"
        Me.GroupBoxC2.Visible = False
        '
        'JPEGBoxC1
        '
        Me.JPEGBoxC1.Location = New System.Drawing.Point(567, 165)
        Me.JPEGBoxC1.Name = "JPEGBoxC1"
        Me.JPEGBoxC1.Size = New System.Drawing.Size(30, 20)
        Me.JPEGBoxC1.TabIndex = 18
        Me.JPEGBoxC1.Text = "0"
        Me.JPEGBoxC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JPEGBoxC1.Visible = False
        '
        'ReadyBoxC1
        '
        Me.ReadyBoxC1.Image = My.Resources.Resources.ready0
        Me.ReadyBoxC1.Location = New System.Drawing.Point(35, 159)
        Me.ReadyBoxC1.Name = "ReadyBoxC1"
        Me.ReadyBoxC1.Size = New System.Drawing.Size(118, 26)
        Me.ReadyBoxC1.TabIndex = 2
        Me.ReadyBoxC1.TabStop = False
        '
        'TrackBarC10
        '
        Me.TrackBarC10.AutoSize = False
        Me.TrackBarC10.BackColor = System.Drawing.Color.White
        Me.TrackBarC10.Location = New System.Drawing.Point(477, 133)
        Me.TrackBarC10.Maximum = 99
        Me.TrackBarC10.Minimum = 10
        Me.TrackBarC10.Name = "TrackBarC10"
        Me.TrackBarC10.Size = New System.Drawing.Size(130, 30)
        Me.TrackBarC10.TabIndex = 17
        Me.TrackBarC10.TickFrequency = 10
        Me.TrackBarC10.Value = 10
        Me.TrackBarC10.Visible = False
        '
        'LabelC24
        '
        Me.LabelC24.AutoSize = True
        Me.LabelC24.ForeColor = System.Drawing.Color.Red
        Me.LabelC24.Location = New System.Drawing.Point(311, 165)
        Me.LabelC24.Name = "LabelC24"
        Me.LabelC24.Size = New System.Drawing.Size(210, 13)
        Me.LabelC24.TabIndex = 9
        Me.LabelC24.Text = "One or more illegal characters are detected"
        Me.LabelC24.Visible = False
        '
        'ComboBoxC2
        '
        Me.ComboBoxC2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxC2.FormattingEnabled = True
        Me.ComboBoxC2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxC2.Location = New System.Drawing.Point(360, 137)
        Me.ComboBoxC2.Name = "ComboBoxC2"
        Me.ComboBoxC2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxC2.TabIndex = 14
        '
        'LabelC22
        '
        Me.LabelC22.AutoSize = True
        Me.LabelC22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelC22.Location = New System.Drawing.Point(357, 115)
        Me.LabelC22.Name = "LabelC22"
        Me.LabelC22.Size = New System.Drawing.Size(69, 13)
        Me.LabelC22.TabIndex = 7
        Me.LabelC22.Text = "Export format"
        '
        'LabelC23
        '
        Me.LabelC23.AutoSize = True
        Me.LabelC23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelC23.Location = New System.Drawing.Point(220, 165)
        Me.LabelC23.Name = "LabelC23"
        Me.LabelC23.Size = New System.Drawing.Size(75, 13)
        Me.LabelC23.TabIndex = 6
        Me.LabelC23.Text = "No overwriting"
        Me.LabelC23.Visible = False
        '
        'SelectButtonC1
        '
        Me.SelectButtonC1.Location = New System.Drawing.Point(540, 77)
        Me.SelectButtonC1.Name = "SelectButtonC1"
        Me.SelectButtonC1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonC1.TabIndex = 0
        Me.SelectButtonC1.TabStop = False
        Me.SelectButtonC1.Text = "Select"
        Me.SelectButtonC1.UseVisualStyleBackColor = True
        '
        'SuffixBoxC1
        '
        Me.SuffixBoxC1.Location = New System.Drawing.Point(220, 140)
        Me.SuffixBoxC1.Name = "SuffixBoxC1"
        Me.SuffixBoxC1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxC1.TabIndex = 13
        '
        'RadioButtonC2c
        '
        Me.RadioButtonC2c.AutoSize = True
        Me.RadioButtonC2c.Location = New System.Drawing.Point(220, 80)
        Me.RadioButtonC2c.Name = "RadioButtonC2c"
        Me.RadioButtonC2c.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonC2c.TabIndex = 12
        Me.RadioButtonC2c.Text = "Same as file"
        Me.RadioButtonC2c.UseVisualStyleBackColor = True
        '
        'RadioButtonC2b
        '
        Me.RadioButtonC2b.AutoSize = True
        Me.RadioButtonC2b.Location = New System.Drawing.Point(300, 55)
        Me.RadioButtonC2b.Name = "RadioButtonC2b"
        Me.RadioButtonC2b.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonC2b.TabIndex = 11
        Me.RadioButtonC2b.Text = "Else"
        Me.RadioButtonC2b.UseVisualStyleBackColor = True
        '
        'RadioButtonC2a
        '
        Me.RadioButtonC2a.AutoSize = True
        Me.RadioButtonC2a.Location = New System.Drawing.Point(220, 55)
        Me.RadioButtonC2a.Name = "RadioButtonC2a"
        Me.RadioButtonC2a.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonC2a.TabIndex = 10
        Me.RadioButtonC2a.Text = "Desktop"
        Me.RadioButtonC2a.UseVisualStyleBackColor = True
        '
        'LabelC21
        '
        Me.LabelC21.AutoSize = True
        Me.LabelC21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelC21.Location = New System.Drawing.Point(200, 115)
        Me.LabelC21.Name = "LabelC21"
        Me.LabelC21.Size = New System.Drawing.Size(62, 13)
        Me.LabelC21.TabIndex = 2
        Me.LabelC21.Text = "Name suffix"
        '
        'LabelC20
        '
        Me.LabelC20.AutoSize = True
        Me.LabelC20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelC20.Location = New System.Drawing.Point(200, 30)
        Me.LabelC20.Name = "LabelC20"
        Me.LabelC20.Size = New System.Drawing.Size(60, 13)
        Me.LabelC20.TabIndex = 2
        Me.LabelC20.Text = "Destination"
        '
        'DropBoxC1
        '
        Me.DropBoxC1.BackgroundImage = My.Resources.Resources.DropImages2a
        Me.DropBoxC1.Location = New System.Drawing.Point(30, 25)
        Me.DropBoxC1.Name = "DropBoxC1"
        Me.DropBoxC1.Size = New System.Drawing.Size(128, 128)
        Me.DropBoxC1.TabIndex = 1
        Me.DropBoxC1.TabStop = False
        '
        'ElseBoxC1
        '
        Me.ElseBoxC1.Enabled = False
        Me.ElseBoxC1.Location = New System.Drawing.Point(360, 54)
        Me.ElseBoxC1.Name = "ElseBoxC1"
        Me.ElseBoxC1.ReadOnly = True
        Me.ElseBoxC1.Size = New System.Drawing.Size(240, 20)
        Me.ElseBoxC1.TabIndex = 0
        Me.ElseBoxC1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxC1b)
        Me.GroupBox1.Controls.Add(Me.CheckBoxC1a)
        Me.GroupBox1.Controls.Add(Me.LabelC4)
        Me.GroupBox1.Controls.Add(Me.RadioButtonC3c)
        Me.GroupBox1.Controls.Add(Me.RadioButtonC3d)
        Me.GroupBox1.Controls.Add(Me.ComboBoxC0)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownC2)
        Me.GroupBox1.Controls.Add(Me.RadioButtonC3b)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownC1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonC3a)
        Me.GroupBox1.Controls.Add(Me.LabelC3)
        Me.GroupBox1.Controls.Add(Me.OpenButtonC1)
        Me.GroupBox1.Controls.Add(Me.LabelC1)
        Me.GroupBox1.Controls.Add(Me.PictureBoxC1)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(632, 290)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Settings"
        '
        'CheckBoxC1b
        '
        Me.CheckBoxC1b.AutoSize = True
        Me.CheckBoxC1b.Location = New System.Drawing.Point(150, 110)
        Me.CheckBoxC1b.Name = "CheckBoxC1b"
        Me.CheckBoxC1b.Size = New System.Drawing.Size(68, 17)
        Me.CheckBoxC1b.TabIndex = 6
        Me.CheckBoxC1b.Text = "Upwards"
        Me.CheckBoxC1b.UseVisualStyleBackColor = True
        '
        'CheckBoxC1a
        '
        Me.CheckBoxC1a.AutoSize = True
        Me.CheckBoxC1a.Location = New System.Drawing.Point(150, 55)
        Me.CheckBoxC1a.Name = "CheckBoxC1a"
        Me.CheckBoxC1a.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxC1a.TabIndex = 3
        Me.CheckBoxC1a.Text = "To the right"
        Me.CheckBoxC1a.UseVisualStyleBackColor = True
        '
        'LabelC4
        '
        Me.LabelC4.AutoSize = True
        Me.LabelC4.ForeColor = System.Drawing.Color.Black
        Me.LabelC4.Location = New System.Drawing.Point(475, 255)
        Me.LabelC4.Name = "LabelC4"
        Me.LabelC4.Size = New System.Drawing.Size(22, 13)
        Me.LabelC4.TabIndex = 128
        Me.LabelC4.Text = "     "
        '
        'RadioButtonC3c
        '
        Me.RadioButtonC3c.AutoSize = True
        Me.RadioButtonC3c.Location = New System.Drawing.Point(25, 158)
        Me.RadioButtonC3c.Name = "RadioButtonC3c"
        Me.RadioButtonC3c.Size = New System.Drawing.Size(96, 17)
        Me.RadioButtonC3c.TabIndex = 127
        Me.RadioButtonC3c.Text = "Flip horizontally"
        Me.RadioButtonC3c.UseVisualStyleBackColor = True
        Me.RadioButtonC3c.Visible = False
        '
        'RadioButtonC3d
        '
        Me.RadioButtonC3d.AutoSize = True
        Me.RadioButtonC3d.Location = New System.Drawing.Point(25, 188)
        Me.RadioButtonC3d.Name = "RadioButtonC3d"
        Me.RadioButtonC3d.Size = New System.Drawing.Size(85, 17)
        Me.RadioButtonC3d.TabIndex = 126
        Me.RadioButtonC3d.Text = "Flip vertically"
        Me.RadioButtonC3d.UseVisualStyleBackColor = True
        Me.RadioButtonC3d.Visible = False
        '
        'ComboBoxC0
        '
        Me.ComboBoxC0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxC0.FormattingEnabled = True
        Me.ComboBoxC0.Items.AddRange(New Object() {"- Select one -", "Selection", "Drop box"})
        Me.ComboBoxC0.Location = New System.Drawing.Point(420, 26)
        Me.ComboBoxC0.Name = "ComboBoxC0"
        Me.ComboBoxC0.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxC0.TabIndex = 7
        '
        'NumericUpDownC2
        '
        Me.NumericUpDownC2.Enabled = False
        Me.NumericUpDownC2.Location = New System.Drawing.Point(150, 85)
        Me.NumericUpDownC2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownC2.Name = "NumericUpDownC2"
        Me.NumericUpDownC2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownC2.TabIndex = 5
        '
        'RadioButtonC3b
        '
        Me.RadioButtonC3b.AutoSize = True
        Me.RadioButtonC3b.Location = New System.Drawing.Point(25, 85)
        Me.RadioButtonC3b.Name = "RadioButtonC3b"
        Me.RadioButtonC3b.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonC3b.TabIndex = 4
        Me.RadioButtonC3b.TabStop = True
        Me.RadioButtonC3b.Text = "Vertical skew"
        Me.RadioButtonC3b.UseVisualStyleBackColor = True
        '
        'NumericUpDownC1
        '
        Me.NumericUpDownC1.Enabled = False
        Me.NumericUpDownC1.Location = New System.Drawing.Point(150, 30)
        Me.NumericUpDownC1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownC1.Name = "NumericUpDownC1"
        Me.NumericUpDownC1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownC1.TabIndex = 2
        '
        'RadioButtonC3a
        '
        Me.RadioButtonC3a.AutoSize = True
        Me.RadioButtonC3a.Location = New System.Drawing.Point(25, 30)
        Me.RadioButtonC3a.Name = "RadioButtonC3a"
        Me.RadioButtonC3a.Size = New System.Drawing.Size(100, 17)
        Me.RadioButtonC3a.TabIndex = 1
        Me.RadioButtonC3a.TabStop = True
        Me.RadioButtonC3a.Text = "Horizontal skew"
        Me.RadioButtonC3a.UseVisualStyleBackColor = True
        '
        'LabelC3
        '
        Me.LabelC3.AutoSize = True
        Me.LabelC3.ForeColor = System.Drawing.Color.Black
        Me.LabelC3.Location = New System.Drawing.Point(277, 255)
        Me.LabelC3.Name = "LabelC3"
        Me.LabelC3.Size = New System.Drawing.Size(22, 13)
        Me.LabelC3.TabIndex = 118
        Me.LabelC3.Text = "     "
        '
        'OpenButtonC1
        '
        Me.OpenButtonC1.Enabled = False
        Me.OpenButtonC1.Location = New System.Drawing.Point(540, 25)
        Me.OpenButtonC1.Name = "OpenButtonC1"
        Me.OpenButtonC1.Size = New System.Drawing.Size(60, 23)
        Me.OpenButtonC1.TabIndex = 0
        Me.OpenButtonC1.TabStop = False
        Me.OpenButtonC1.Text = "Open"
        Me.OpenButtonC1.UseVisualStyleBackColor = True
        '
        'LabelC1
        '
        Me.LabelC1.AutoSize = True
        Me.LabelC1.Location = New System.Drawing.Point(280, 30)
        Me.LabelC1.Name = "LabelC1"
        Me.LabelC1.Size = New System.Drawing.Size(42, 13)
        Me.LabelC1.TabIndex = 3
        Me.LabelC1.Text = "Sample"
        '
        'PictureBoxC1
        '
        Me.PictureBoxC1.BackColor = System.Drawing.Color.Gray
        Me.PictureBoxC1.BackgroundImage = My.Resources.Resources.Background1
        Me.PictureBoxC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxC1.Location = New System.Drawing.Point(280, 50)
        Me.PictureBoxC1.Name = "PictureBoxC1"
        Me.PictureBoxC1.Size = New System.Drawing.Size(320, 200)
        Me.PictureBoxC1.TabIndex = 2
        Me.PictureBoxC1.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBoxD2)
        Me.TabPage4.Controls.Add(Me.GroupBoxD1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(692, 554)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Frame"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBoxD2
        '
        Me.GroupBoxD2.Controls.Add(Me.JPEGBoxD1)
        Me.GroupBoxD2.Controls.Add(Me.ReadyBoxD1)
        Me.GroupBoxD2.Controls.Add(Me.TrackBarD10)
        Me.GroupBoxD2.Controls.Add(Me.LabelD24)
        Me.GroupBoxD2.Controls.Add(Me.ComboBoxD2)
        Me.GroupBoxD2.Controls.Add(Me.LabelD22)
        Me.GroupBoxD2.Controls.Add(Me.LabelD23)
        Me.GroupBoxD2.Controls.Add(Me.SelectButtonD1)
        Me.GroupBoxD2.Controls.Add(Me.SuffixBoxD1)
        Me.GroupBoxD2.Controls.Add(Me.RadioButtonD2c)
        Me.GroupBoxD2.Controls.Add(Me.RadioButtonD2b)
        Me.GroupBoxD2.Controls.Add(Me.RadioButtonD2a)
        Me.GroupBoxD2.Controls.Add(Me.LabelD21)
        Me.GroupBoxD2.Controls.Add(Me.LabelD20)
        Me.GroupBoxD2.Controls.Add(Me.DropBoxD1)
        Me.GroupBoxD2.Controls.Add(Me.ElseBoxD1)
        Me.GroupBoxD2.Location = New System.Drawing.Point(30, 335)
        Me.GroupBoxD2.Name = "GroupBoxD2"
        Me.GroupBoxD2.Size = New System.Drawing.Size(632, 200)
        Me.GroupBoxD2.TabIndex = 10
        Me.GroupBoxD2.TabStop = False
        Me.GroupBoxD2.Text = "Export settings"
        Me.GroupBoxD2.Visible = False
        '
        'JPEGBoxD1
        '
        Me.JPEGBoxD1.Location = New System.Drawing.Point(567, 165)
        Me.JPEGBoxD1.Name = "JPEGBoxD1"
        Me.JPEGBoxD1.Size = New System.Drawing.Size(30, 20)
        Me.JPEGBoxD1.TabIndex = 18
        Me.JPEGBoxD1.Text = "0"
        Me.JPEGBoxD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JPEGBoxD1.Visible = False
        '
        'ReadyBoxD1
        '
        Me.ReadyBoxD1.Image = My.Resources.Resources.ready0
        Me.ReadyBoxD1.Location = New System.Drawing.Point(35, 159)
        Me.ReadyBoxD1.Name = "ReadyBoxD1"
        Me.ReadyBoxD1.Size = New System.Drawing.Size(118, 26)
        Me.ReadyBoxD1.TabIndex = 2
        Me.ReadyBoxD1.TabStop = False
        '
        'TrackBarD10
        '
        Me.TrackBarD10.AutoSize = False
        Me.TrackBarD10.BackColor = System.Drawing.Color.White
        Me.TrackBarD10.Location = New System.Drawing.Point(477, 133)
        Me.TrackBarD10.Maximum = 99
        Me.TrackBarD10.Minimum = 10
        Me.TrackBarD10.Name = "TrackBarD10"
        Me.TrackBarD10.Size = New System.Drawing.Size(130, 30)
        Me.TrackBarD10.TabIndex = 17
        Me.TrackBarD10.TickFrequency = 10
        Me.TrackBarD10.Value = 10
        Me.TrackBarD10.Visible = False
        '
        'LabelD24
        '
        Me.LabelD24.AutoSize = True
        Me.LabelD24.ForeColor = System.Drawing.Color.Red
        Me.LabelD24.Location = New System.Drawing.Point(311, 165)
        Me.LabelD24.Name = "LabelD24"
        Me.LabelD24.Size = New System.Drawing.Size(210, 13)
        Me.LabelD24.TabIndex = 9
        Me.LabelD24.Text = "One or more illegal characters are detected"
        Me.LabelD24.Visible = False
        '
        'ComboBoxD2
        '
        Me.ComboBoxD2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD2.FormattingEnabled = True
        Me.ComboBoxD2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxD2.Location = New System.Drawing.Point(360, 137)
        Me.ComboBoxD2.Name = "ComboBoxD2"
        Me.ComboBoxD2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxD2.TabIndex = 14
        '
        'LabelD22
        '
        Me.LabelD22.AutoSize = True
        Me.LabelD22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelD22.Location = New System.Drawing.Point(357, 115)
        Me.LabelD22.Name = "LabelD22"
        Me.LabelD22.Size = New System.Drawing.Size(69, 13)
        Me.LabelD22.TabIndex = 7
        Me.LabelD22.Text = "Export format"
        '
        'LabelD23
        '
        Me.LabelD23.AutoSize = True
        Me.LabelD23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelD23.Location = New System.Drawing.Point(220, 165)
        Me.LabelD23.Name = "LabelD23"
        Me.LabelD23.Size = New System.Drawing.Size(75, 13)
        Me.LabelD23.TabIndex = 6
        Me.LabelD23.Text = "No overwriting"
        Me.LabelD23.Visible = False
        '
        'SelectButtonD1
        '
        Me.SelectButtonD1.Location = New System.Drawing.Point(540, 77)
        Me.SelectButtonD1.Name = "SelectButtonD1"
        Me.SelectButtonD1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonD1.TabIndex = 0
        Me.SelectButtonD1.TabStop = False
        Me.SelectButtonD1.Text = "Select"
        Me.SelectButtonD1.UseVisualStyleBackColor = True
        '
        'SuffixBoxD1
        '
        Me.SuffixBoxD1.Location = New System.Drawing.Point(220, 140)
        Me.SuffixBoxD1.Name = "SuffixBoxD1"
        Me.SuffixBoxD1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxD1.TabIndex = 13
        '
        'RadioButtonD2c
        '
        Me.RadioButtonD2c.AutoSize = True
        Me.RadioButtonD2c.Location = New System.Drawing.Point(220, 80)
        Me.RadioButtonD2c.Name = "RadioButtonD2c"
        Me.RadioButtonD2c.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonD2c.TabIndex = 12
        Me.RadioButtonD2c.Text = "Same as file"
        Me.RadioButtonD2c.UseVisualStyleBackColor = True
        '
        'RadioButtonD2b
        '
        Me.RadioButtonD2b.AutoSize = True
        Me.RadioButtonD2b.Location = New System.Drawing.Point(300, 55)
        Me.RadioButtonD2b.Name = "RadioButtonD2b"
        Me.RadioButtonD2b.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonD2b.TabIndex = 11
        Me.RadioButtonD2b.Text = "Else"
        Me.RadioButtonD2b.UseVisualStyleBackColor = True
        '
        'RadioButtonD2a
        '
        Me.RadioButtonD2a.AutoSize = True
        Me.RadioButtonD2a.Location = New System.Drawing.Point(220, 55)
        Me.RadioButtonD2a.Name = "RadioButtonD2a"
        Me.RadioButtonD2a.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonD2a.TabIndex = 10
        Me.RadioButtonD2a.Text = "Desktop"
        Me.RadioButtonD2a.UseVisualStyleBackColor = True
        '
        'LabelD21
        '
        Me.LabelD21.AutoSize = True
        Me.LabelD21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelD21.Location = New System.Drawing.Point(200, 115)
        Me.LabelD21.Name = "LabelD21"
        Me.LabelD21.Size = New System.Drawing.Size(62, 13)
        Me.LabelD21.TabIndex = 2
        Me.LabelD21.Text = "Name suffix"
        '
        'LabelD20
        '
        Me.LabelD20.AutoSize = True
        Me.LabelD20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelD20.Location = New System.Drawing.Point(200, 30)
        Me.LabelD20.Name = "LabelD20"
        Me.LabelD20.Size = New System.Drawing.Size(60, 13)
        Me.LabelD20.TabIndex = 2
        Me.LabelD20.Text = "Destination"
        '
        'DropBoxD1
        '
        Me.DropBoxD1.BackgroundImage = My.Resources.Resources.DropImages2a
        Me.DropBoxD1.Location = New System.Drawing.Point(30, 25)
        Me.DropBoxD1.Name = "DropBoxD1"
        Me.DropBoxD1.Size = New System.Drawing.Size(128, 128)
        Me.DropBoxD1.TabIndex = 1
        Me.DropBoxD1.TabStop = False
        '
        'ElseBoxD1
        '
        Me.ElseBoxD1.Enabled = False
        Me.ElseBoxD1.Location = New System.Drawing.Point(360, 54)
        Me.ElseBoxD1.Name = "ElseBoxD1"
        Me.ElseBoxD1.ReadOnly = True
        Me.ElseBoxD1.Size = New System.Drawing.Size(240, 20)
        Me.ElseBoxD1.TabIndex = 0
        Me.ElseBoxD1.TabStop = False
        '
        'GroupBoxD1
        '
        Me.GroupBoxD1.Controls.Add(Me.ColorButtonD1)
        Me.GroupBoxD1.Controls.Add(Me.LabelD3)
        Me.GroupBoxD1.Controls.Add(Me.TextBoxD1)
        Me.GroupBoxD1.Controls.Add(Me.TrackBarD1)
        Me.GroupBoxD1.Controls.Add(Me.LabelD11)
        Me.GroupBoxD1.Controls.Add(Me.ComboBoxD1)
        Me.GroupBoxD1.Controls.Add(Me.ColorBoxD1)
        Me.GroupBoxD1.Controls.Add(Me.LabelD10)
        Me.GroupBoxD1.Controls.Add(Me.ComboBoxD0)
        Me.GroupBoxD1.Controls.Add(Me.LabelD2)
        Me.GroupBoxD1.Controls.Add(Me.OpenButtonD1)
        Me.GroupBoxD1.Controls.Add(Me.LabelD1)
        Me.GroupBoxD1.Controls.Add(Me.PictureBoxD1)
        Me.GroupBoxD1.Location = New System.Drawing.Point(30, 20)
        Me.GroupBoxD1.Name = "GroupBoxD1"
        Me.GroupBoxD1.Size = New System.Drawing.Size(632, 290)
        Me.GroupBoxD1.TabIndex = 9
        Me.GroupBoxD1.TabStop = False
        Me.GroupBoxD1.Text = "Settings"
        '
        'ColorButtonD1
        '
        Me.ColorButtonD1.BackgroundImage = My.Resources.Resources.ColorIcon
        Me.ColorButtonD1.Location = New System.Drawing.Point(193, 80)
        Me.ColorButtonD1.Name = "ColorButtonD1"
        Me.ColorButtonD1.Size = New System.Drawing.Size(28, 28)
        Me.ColorButtonD1.TabIndex = 130
        Me.ColorButtonD1.UseVisualStyleBackColor = True
        '
        'LabelD3
        '
        Me.LabelD3.AutoSize = True
        Me.LabelD3.ForeColor = System.Drawing.Color.Black
        Me.LabelD3.Location = New System.Drawing.Point(475, 255)
        Me.LabelD3.Name = "LabelD3"
        Me.LabelD3.Size = New System.Drawing.Size(43, 13)
        Me.LabelD3.TabIndex = 129
        Me.LabelD3.Text = "            "
        '
        'TextBoxD1
        '
        Me.TextBoxD1.Location = New System.Drawing.Point(206, 165)
        Me.TextBoxD1.Name = "TextBoxD1"
        Me.TextBoxD1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxD1.TabIndex = 125
        Me.TextBoxD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TrackBarD1
        '
        Me.TrackBarD1.AutoSize = False
        Me.TrackBarD1.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarD1.Location = New System.Drawing.Point(45, 125)
        Me.TrackBarD1.Maximum = 500
        Me.TrackBarD1.Name = "TrackBarD1"
        Me.TrackBarD1.Size = New System.Drawing.Size(210, 25)
        Me.TrackBarD1.TabIndex = 3
        Me.TrackBarD1.TickFrequency = 20
        '
        'LabelD11
        '
        Me.LabelD11.AutoSize = True
        Me.LabelD11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD11.Location = New System.Drawing.Point(25, 100)
        Me.LabelD11.Name = "LabelD11"
        Me.LabelD11.Size = New System.Drawing.Size(62, 13)
        Me.LabelD11.TabIndex = 124
        Me.LabelD11.Text = "Border size:"
        '
        'ComboBoxD1
        '
        Me.ComboBoxD1.AccessibleDescription = "Watermark color"
        Me.ComboBoxD1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxD1.FormattingEnabled = True
        Me.ComboBoxD1.Items.AddRange(New Object() {"- Color -", "White", "Black", "AliceBlue", "AntiqueWhite", "Aqua", "Aquamarine", "Azure", "Beige", "Bisque", "BlanchedAlmond", "Blue", "BlueViolet", "Brown", "BurlyWood", "CadetBlue", "Chartreuse", "Chocolate", "Coral", "CornflowerBlue", "Cornsilk", "Crimson", "Cyan", "DarkBlue", "DarkCyan", "DarkGoldenrod", "DarkGray", "DarkGreen", "DarkKhaki", "DarkMagenta", "DarkOliveGreen", "DarkOrange", "DarkOrchid", "DarkRed", "DarkSalmon", "DarkSeaGreen", "DarkSlateBlue", "DarkSlateGray", "DarkTurquoise", "DarkViolet", "DeepPink", "DeepSkyBlue", "DimGray", "DodgerBlue", "Firebrick", "FloralWhite", "ForestGreen", "Fuchsia", "Gainsboro", "GhostWhite", "Gold", "Goldenrod", "Gray", "Green", "GreenYellow", "Honeydew", "HotPink", "IndianRed", "Indigo", "Ivory", "Khaki", "Lavender", "LavenderBlush", "LawnGreen", "LemonChiffon", "LightBlue", "LightCoral", "LightCyan", "LightGoldenrodYellow", "LightGray", "LightGreen", "LightPink", "LightSalmon", "LightSeaGreen", "LightSkyBlue", "LightSlateGray", "LightSteelBlue", "LightYellow", "Lime", "LimeGreen", "Linen", "Magenta", "Maroon", "MediumAquamarine", "MediumBlue", "MediumOrchid", "MediumPurple", "MediumSeaGreen", "MediumSlateBlue", "MediumSpringGreen", "MediumTurquoise", "MediumVioletRed", "MidnightBlue", "MintCream", "MistyRose", "Moccasin", "NavajoWhite", "Navy", "OldLace", "Olive", "OliveDrab", "Orange", "OrangeRed", "Orchid", "PaleGoldenrod", "PaleGreen", "PaleTurquoise", "PaleVioletRed", "PapayaWhip", "PeachPuff", "Peru", "Pink", "Plum", "PowderBlue", "Purple", "Red", "RosyBrown", "RoyalBlue", "SaddleBrown", "Salmon", "SandyBrown", "SeaGreen     ", "SeaShell", "Sienna", "Silver", "SkyBlue", "SlateBlue", "SlateGray", "Snow", "SpringGreen", "SteelBlue", "Tan", "Teal", "Thistle", "Tomato", "Turquoise", "Violet", "Wheat", "WhiteSmoke"})
        Me.ComboBoxD1.Location = New System.Drawing.Point(91, 55)
        Me.ComboBoxD1.Name = "ComboBoxD1"
        Me.ComboBoxD1.Size = New System.Drawing.Size(130, 21)
        Me.ComboBoxD1.TabIndex = 1
        '
        'ColorBoxD1
        '
        Me.ColorBoxD1.BackColor = System.Drawing.Color.White
        Me.ColorBoxD1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorBoxD1.Location = New System.Drawing.Point(45, 55)
        Me.ColorBoxD1.Name = "ColorBoxD1"
        Me.ColorBoxD1.Size = New System.Drawing.Size(40, 23)
        Me.ColorBoxD1.TabIndex = 123
        Me.ColorBoxD1.TabStop = False
        '
        'LabelD10
        '
        Me.LabelD10.AutoSize = True
        Me.LabelD10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD10.Location = New System.Drawing.Point(25, 30)
        Me.LabelD10.Name = "LabelD10"
        Me.LabelD10.Size = New System.Drawing.Size(67, 13)
        Me.LabelD10.TabIndex = 121
        Me.LabelD10.Text = "Border color:"
        '
        'ComboBoxD0
        '
        Me.ComboBoxD0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD0.FormattingEnabled = True
        Me.ComboBoxD0.Items.AddRange(New Object() {"- Select one -", "Selection", "Drop box"})
        Me.ComboBoxD0.Location = New System.Drawing.Point(420, 26)
        Me.ComboBoxD0.Name = "ComboBoxD0"
        Me.ComboBoxD0.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxD0.TabIndex = 119
        '
        'LabelD2
        '
        Me.LabelD2.AutoSize = True
        Me.LabelD2.ForeColor = System.Drawing.Color.Black
        Me.LabelD2.Location = New System.Drawing.Point(277, 255)
        Me.LabelD2.Name = "LabelD2"
        Me.LabelD2.Size = New System.Drawing.Size(22, 13)
        Me.LabelD2.TabIndex = 118
        Me.LabelD2.Text = "     "
        '
        'OpenButtonD1
        '
        Me.OpenButtonD1.Enabled = False
        Me.OpenButtonD1.Location = New System.Drawing.Point(540, 25)
        Me.OpenButtonD1.Name = "OpenButtonD1"
        Me.OpenButtonD1.Size = New System.Drawing.Size(60, 23)
        Me.OpenButtonD1.TabIndex = 0
        Me.OpenButtonD1.TabStop = False
        Me.OpenButtonD1.Text = "Open"
        Me.OpenButtonD1.UseVisualStyleBackColor = True
        '
        'LabelD1
        '
        Me.LabelD1.AutoSize = True
        Me.LabelD1.Location = New System.Drawing.Point(280, 30)
        Me.LabelD1.Name = "LabelD1"
        Me.LabelD1.Size = New System.Drawing.Size(42, 13)
        Me.LabelD1.TabIndex = 3
        Me.LabelD1.Text = "Sample"
        '
        'PictureBoxD1
        '
        Me.PictureBoxD1.BackColor = System.Drawing.Color.Gray
        Me.PictureBoxD1.BackgroundImage = My.Resources.Resources.Background1
        Me.PictureBoxD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxD1.Location = New System.Drawing.Point(280, 50)
        Me.PictureBoxD1.Name = "PictureBoxD1"
        Me.PictureBoxD1.Size = New System.Drawing.Size(320, 200)
        Me.PictureBoxD1.TabIndex = 2
        Me.PictureBoxD1.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBoxE2)
        Me.TabPage5.Controls.Add(Me.GroupBoxE1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(692, 554)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Watermark"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBoxE2
        '
        Me.GroupBoxE2.Controls.Add(Me.JPEGBoxE1)
        Me.GroupBoxE2.Controls.Add(Me.ReadyBoxE1)
        Me.GroupBoxE2.Controls.Add(Me.TrackBarE10)
        Me.GroupBoxE2.Controls.Add(Me.LabelE24)
        Me.GroupBoxE2.Controls.Add(Me.ComboBoxE2)
        Me.GroupBoxE2.Controls.Add(Me.LabelE22)
        Me.GroupBoxE2.Controls.Add(Me.LabelE23)
        Me.GroupBoxE2.Controls.Add(Me.SelectButtonE1)
        Me.GroupBoxE2.Controls.Add(Me.SuffixBoxE1)
        Me.GroupBoxE2.Controls.Add(Me.RadioButtonE2c)
        Me.GroupBoxE2.Controls.Add(Me.RadioButtonE2b)
        Me.GroupBoxE2.Controls.Add(Me.RadioButtonE2a)
        Me.GroupBoxE2.Controls.Add(Me.LabelE21)
        Me.GroupBoxE2.Controls.Add(Me.LabelE20)
        Me.GroupBoxE2.Controls.Add(Me.DropBoxE1)
        Me.GroupBoxE2.Controls.Add(Me.ElseBoxE1)
        Me.GroupBoxE2.Location = New System.Drawing.Point(30, 335)
        Me.GroupBoxE2.Name = "GroupBoxE2"
        Me.GroupBoxE2.Size = New System.Drawing.Size(632, 200)
        Me.GroupBoxE2.TabIndex = 12
        Me.GroupBoxE2.TabStop = False
        Me.GroupBoxE2.Text = "Export settings"
        Me.GroupBoxE2.Visible = False
        '
        'JPEGBoxE1
        '
        Me.JPEGBoxE1.Location = New System.Drawing.Point(567, 165)
        Me.JPEGBoxE1.Name = "JPEGBoxE1"
        Me.JPEGBoxE1.Size = New System.Drawing.Size(30, 20)
        Me.JPEGBoxE1.TabIndex = 18
        Me.JPEGBoxE1.Text = "0"
        Me.JPEGBoxE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JPEGBoxE1.Visible = False
        '
        'ReadyBoxE1
        '
        Me.ReadyBoxE1.Image = My.Resources.Resources.ready0
        Me.ReadyBoxE1.Location = New System.Drawing.Point(35, 159)
        Me.ReadyBoxE1.Name = "ReadyBoxE1"
        Me.ReadyBoxE1.Size = New System.Drawing.Size(118, 26)
        Me.ReadyBoxE1.TabIndex = 2
        Me.ReadyBoxE1.TabStop = False
        '
        'TrackBarE10
        '
        Me.TrackBarE10.AutoSize = False
        Me.TrackBarE10.BackColor = System.Drawing.Color.White
        Me.TrackBarE10.Location = New System.Drawing.Point(477, 133)
        Me.TrackBarE10.Maximum = 99
        Me.TrackBarE10.Minimum = 10
        Me.TrackBarE10.Name = "TrackBarE10"
        Me.TrackBarE10.Size = New System.Drawing.Size(130, 30)
        Me.TrackBarE10.TabIndex = 17
        Me.TrackBarE10.TickFrequency = 10
        Me.TrackBarE10.Value = 10
        Me.TrackBarE10.Visible = False
        '
        'LabelE24
        '
        Me.LabelE24.AutoSize = True
        Me.LabelE24.ForeColor = System.Drawing.Color.Red
        Me.LabelE24.Location = New System.Drawing.Point(311, 165)
        Me.LabelE24.Name = "LabelE24"
        Me.LabelE24.Size = New System.Drawing.Size(210, 13)
        Me.LabelE24.TabIndex = 9
        Me.LabelE24.Text = "One or more illegal characters are detected"
        Me.LabelE24.Visible = False
        '
        'ComboBoxE2
        '
        Me.ComboBoxE2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE2.FormattingEnabled = True
        Me.ComboBoxE2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxE2.Location = New System.Drawing.Point(360, 137)
        Me.ComboBoxE2.Name = "ComboBoxE2"
        Me.ComboBoxE2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxE2.TabIndex = 14
        '
        'LabelE22
        '
        Me.LabelE22.AutoSize = True
        Me.LabelE22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelE22.Location = New System.Drawing.Point(357, 115)
        Me.LabelE22.Name = "LabelE22"
        Me.LabelE22.Size = New System.Drawing.Size(69, 13)
        Me.LabelE22.TabIndex = 7
        Me.LabelE22.Text = "Export format"
        '
        'LabelE23
        '
        Me.LabelE23.AutoSize = True
        Me.LabelE23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelE23.Location = New System.Drawing.Point(220, 165)
        Me.LabelE23.Name = "LabelE23"
        Me.LabelE23.Size = New System.Drawing.Size(75, 13)
        Me.LabelE23.TabIndex = 6
        Me.LabelE23.Text = "No overwriting"
        Me.LabelE23.Visible = False
        '
        'SelectButtonE1
        '
        Me.SelectButtonE1.Location = New System.Drawing.Point(540, 77)
        Me.SelectButtonE1.Name = "SelectButtonE1"
        Me.SelectButtonE1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonE1.TabIndex = 0
        Me.SelectButtonE1.TabStop = False
        Me.SelectButtonE1.Text = "Select"
        Me.SelectButtonE1.UseVisualStyleBackColor = True
        '
        'SuffixBoxE1
        '
        Me.SuffixBoxE1.Location = New System.Drawing.Point(220, 140)
        Me.SuffixBoxE1.Name = "SuffixBoxE1"
        Me.SuffixBoxE1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxE1.TabIndex = 13
        '
        'RadioButtonE2c
        '
        Me.RadioButtonE2c.AutoSize = True
        Me.RadioButtonE2c.Location = New System.Drawing.Point(220, 80)
        Me.RadioButtonE2c.Name = "RadioButtonE2c"
        Me.RadioButtonE2c.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonE2c.TabIndex = 12
        Me.RadioButtonE2c.Text = "Same as file"
        Me.RadioButtonE2c.UseVisualStyleBackColor = True
        '
        'RadioButtonE2b
        '
        Me.RadioButtonE2b.AutoSize = True
        Me.RadioButtonE2b.Location = New System.Drawing.Point(300, 55)
        Me.RadioButtonE2b.Name = "RadioButtonE2b"
        Me.RadioButtonE2b.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonE2b.TabIndex = 11
        Me.RadioButtonE2b.Text = "Else"
        Me.RadioButtonE2b.UseVisualStyleBackColor = True
        '
        'RadioButtonE2a
        '
        Me.RadioButtonE2a.AutoSize = True
        Me.RadioButtonE2a.Location = New System.Drawing.Point(220, 55)
        Me.RadioButtonE2a.Name = "RadioButtonE2a"
        Me.RadioButtonE2a.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonE2a.TabIndex = 10
        Me.RadioButtonE2a.Text = "Desktop"
        Me.RadioButtonE2a.UseVisualStyleBackColor = True
        '
        'LabelE21
        '
        Me.LabelE21.AutoSize = True
        Me.LabelE21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelE21.Location = New System.Drawing.Point(200, 115)
        Me.LabelE21.Name = "LabelE21"
        Me.LabelE21.Size = New System.Drawing.Size(62, 13)
        Me.LabelE21.TabIndex = 2
        Me.LabelE21.Text = "Name suffix"
        '
        'LabelE20
        '
        Me.LabelE20.AutoSize = True
        Me.LabelE20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelE20.Location = New System.Drawing.Point(200, 30)
        Me.LabelE20.Name = "LabelE20"
        Me.LabelE20.Size = New System.Drawing.Size(60, 13)
        Me.LabelE20.TabIndex = 2
        Me.LabelE20.Text = "Destination"
        '
        'DropBoxE1
        '
        Me.DropBoxE1.BackgroundImage = My.Resources.Resources.DropImages2a
        Me.DropBoxE1.Location = New System.Drawing.Point(30, 25)
        Me.DropBoxE1.Name = "DropBoxE1"
        Me.DropBoxE1.Size = New System.Drawing.Size(128, 128)
        Me.DropBoxE1.TabIndex = 1
        Me.DropBoxE1.TabStop = False
        '
        'ElseBoxE1
        '
        Me.ElseBoxE1.Enabled = False
        Me.ElseBoxE1.Location = New System.Drawing.Point(360, 54)
        Me.ElseBoxE1.Name = "ElseBoxE1"
        Me.ElseBoxE1.ReadOnly = True
        Me.ElseBoxE1.Size = New System.Drawing.Size(240, 20)
        Me.ElseBoxE1.TabIndex = 0
        Me.ElseBoxE1.TabStop = False
        '
        'GroupBoxE1
        '
        Me.GroupBoxE1.Controls.Add(Me.oTextBoxE1)
        Me.GroupBoxE1.Controls.Add(Me.Label4)
        Me.GroupBoxE1.Controls.Add(Me.Label3)
        Me.GroupBoxE1.Controls.Add(Me.Label2)
        Me.GroupBoxE1.Controls.Add(Me.Label1)
        Me.GroupBoxE1.Controls.Add(Me.TrackBarE1)
        Me.GroupBoxE1.Controls.Add(Me.LabelE2)
        Me.GroupBoxE1.Controls.Add(Me.HScrollBarE1)
        Me.GroupBoxE1.Controls.Add(Me.VScrollBarE1)
        Me.GroupBoxE1.Controls.Add(Me.wTextBoxE1)
        Me.GroupBoxE1.Controls.Add(Me.LabelE3)
        Me.GroupBoxE1.Controls.Add(Me.ComboBoxE5)
        Me.GroupBoxE1.Controls.Add(Me.ComboBoxE4)
        Me.GroupBoxE1.Controls.Add(Me.ColorButtonE1)
        Me.GroupBoxE1.Controls.Add(Me.ComboBoxE1)
        Me.GroupBoxE1.Controls.Add(Me.ColorBoxE1)
        Me.GroupBoxE1.Controls.Add(Me.LabelE10)
        Me.GroupBoxE1.Controls.Add(Me.ComboBoxE0)
        Me.GroupBoxE1.Controls.Add(Me.OpenButtonE1)
        Me.GroupBoxE1.Controls.Add(Me.LabelE1)
        Me.GroupBoxE1.Controls.Add(Me.PictureBoxE1)
        Me.GroupBoxE1.Location = New System.Drawing.Point(30, 20)
        Me.GroupBoxE1.Name = "GroupBoxE1"
        Me.GroupBoxE1.Size = New System.Drawing.Size(632, 290)
        Me.GroupBoxE1.TabIndex = 11
        Me.GroupBoxE1.TabStop = False
        Me.GroupBoxE1.Text = "Settings"
        '
        'oTextBoxE1
        '
        Me.oTextBoxE1.Location = New System.Drawing.Point(216, 185)
        Me.oTextBoxE1.Name = "oTextBoxE1"
        Me.oTextBoxE1.Size = New System.Drawing.Size(40, 20)
        Me.oTextBoxE1.TabIndex = 126
        Me.oTextBoxE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(25, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "Watermark text:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(25, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 140
        Me.Label3.Text = "Text opacity:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(25, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "Text size:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(25, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Text font:"
        '
        'TrackBarE1
        '
        Me.TrackBarE1.AutoSize = False
        Me.TrackBarE1.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarE1.Location = New System.Drawing.Point(110, 150)
        Me.TrackBarE1.Maximum = 100
        Me.TrackBarE1.Name = "TrackBarE1"
        Me.TrackBarE1.Size = New System.Drawing.Size(146, 25)
        Me.TrackBarE1.TabIndex = 137
        Me.TrackBarE1.TickFrequency = 10
        '
        'LabelE2
        '
        Me.LabelE2.AutoSize = True
        Me.LabelE2.ForeColor = System.Drawing.Color.Black
        Me.LabelE2.Location = New System.Drawing.Point(280, 10)
        Me.LabelE2.Name = "LabelE2"
        Me.LabelE2.Size = New System.Drawing.Size(22, 13)
        Me.LabelE2.TabIndex = 118
        Me.LabelE2.Text = "     "
        '
        'HScrollBarE1
        '
        Me.HScrollBarE1.Location = New System.Drawing.Point(280, 255)
        Me.HScrollBarE1.Name = "HScrollBarE1"
        Me.HScrollBarE1.Size = New System.Drawing.Size(340, 17)
        Me.HScrollBarE1.TabIndex = 136
        '
        'VScrollBarE1
        '
        Me.VScrollBarE1.Location = New System.Drawing.Point(603, 50)
        Me.VScrollBarE1.Name = "VScrollBarE1"
        Me.VScrollBarE1.Size = New System.Drawing.Size(17, 200)
        Me.VScrollBarE1.TabIndex = 0
        '
        'wTextBoxE1
        '
        Me.wTextBoxE1.Location = New System.Drawing.Point(28, 234)
        Me.wTextBoxE1.Multiline = True
        Me.wTextBoxE1.Name = "wTextBoxE1"
        Me.wTextBoxE1.Size = New System.Drawing.Size(228, 40)
        Me.wTextBoxE1.TabIndex = 135
        '
        'LabelE3
        '
        Me.LabelE3.AutoSize = True
        Me.LabelE3.ForeColor = System.Drawing.Color.Black
        Me.LabelE3.Location = New System.Drawing.Point(470, 10)
        Me.LabelE3.Name = "LabelE3"
        Me.LabelE3.Size = New System.Drawing.Size(112, 13)
        Me.LabelE3.TabIndex = 129
        Me.LabelE3.Text = "Watermark test at 0 ,0"
        '
        'ComboBoxE5
        '
        Me.ComboBoxE5.AccessibleDescription = "Watermark color"
        Me.ComboBoxE5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxE5.FormattingEnabled = True
        Me.ComboBoxE5.Items.AddRange(New Object() {"- Text size -", "8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.ComboBoxE5.Location = New System.Drawing.Point(186, 120)
        Me.ComboBoxE5.Name = "ComboBoxE5"
        Me.ComboBoxE5.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxE5.TabIndex = 133
        '
        'ComboBoxE4
        '
        Me.ComboBoxE4.AccessibleDescription = "Watermark color"
        Me.ComboBoxE4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxE4.FormattingEnabled = True
        Me.ComboBoxE4.Location = New System.Drawing.Point(110, 90)
        Me.ComboBoxE4.Name = "ComboBoxE4"
        Me.ComboBoxE4.Size = New System.Drawing.Size(146, 21)
        Me.ComboBoxE4.TabIndex = 132
        '
        'ColorButtonE1
        '
        Me.ColorButtonE1.BackgroundImage = My.Resources.Resources.ColorIcon
        Me.ColorButtonE1.Location = New System.Drawing.Point(228, 55)
        Me.ColorButtonE1.Name = "ColorButtonE1"
        Me.ColorButtonE1.Size = New System.Drawing.Size(28, 28)
        Me.ColorButtonE1.TabIndex = 130
        Me.ColorButtonE1.UseVisualStyleBackColor = True
        '
        'ComboBoxE1
        '
        Me.ComboBoxE1.AccessibleDescription = "Watermark color"
        Me.ComboBoxE1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxE1.FormattingEnabled = True
        Me.ComboBoxE1.Items.AddRange(New Object() {"- Color -", "White", "Black", "AliceBlue", "AntiqueWhite", "Aqua", "Aquamarine", "Azure", "Beige", "Bisque", "BlanchedAlmond", "Blue", "BlueViolet", "Brown", "BurlyWood", "CadetBlue", "Chartreuse", "Chocolate", "Coral", "CornflowerBlue", "Cornsilk", "Crimson", "Cyan", "DarkBlue", "DarkCyan", "DarkGoldenrod", "DarkGray", "DarkGreen", "DarkKhaki", "DarkMagenta", "DarkOliveGreen", "DarkOrange", "DarkOrchid", "DarkRed", "DarkSalmon", "DarkSeaGreen", "DarkSlateBlue", "DarkSlateGray", "DarkTurquoise", "DarkViolet", "DeepPink", "DeepSkyBlue", "DimGray", "DodgerBlue", "Firebrick", "FloralWhite", "ForestGreen", "Fuchsia", "Gainsboro", "GhostWhite", "Gold", "Goldenrod", "Gray", "Green", "GreenYellow", "Honeydew", "HotPink", "IndianRed", "Indigo", "Ivory", "Khaki", "Lavender", "LavenderBlush", "LawnGreen", "LemonChiffon", "LightBlue", "LightCoral", "LightCyan", "LightGoldenrodYellow", "LightGray", "LightGreen", "LightPink", "LightSalmon", "LightSeaGreen", "LightSkyBlue", "LightSlateGray", "LightSteelBlue", "LightYellow", "Lime", "LimeGreen", "Linen", "Magenta", "Maroon", "MediumAquamarine", "MediumBlue", "MediumOrchid", "MediumPurple", "MediumSeaGreen", "MediumSlateBlue", "MediumSpringGreen", "MediumTurquoise", "MediumVioletRed", "MidnightBlue", "MintCream", "MistyRose", "Moccasin", "NavajoWhite", "Navy", "OldLace", "Olive", "OliveDrab", "Orange", "OrangeRed", "Orchid", "PaleGoldenrod", "PaleGreen", "PaleTurquoise", "PaleVioletRed", "PapayaWhip", "PeachPuff", "Peru", "Pink", "Plum", "PowderBlue", "Purple", "Red", "RosyBrown", "RoyalBlue", "SaddleBrown", "Salmon", "SandyBrown", "SeaGreen     ", "SeaShell", "Sienna", "Silver", "SkyBlue", "SlateBlue", "SlateGray", "Snow", "SpringGreen", "SteelBlue", "Tan", "Teal", "Thistle", "Tomato", "Turquoise", "Violet", "Wheat", "WhiteSmoke"})
        Me.ComboBoxE1.Location = New System.Drawing.Point(156, 30)
        Me.ComboBoxE1.Name = "ComboBoxE1"
        Me.ComboBoxE1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxE1.TabIndex = 1
        '
        'ColorBoxE1
        '
        Me.ColorBoxE1.BackColor = System.Drawing.Color.White
        Me.ColorBoxE1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorBoxE1.Location = New System.Drawing.Point(110, 30)
        Me.ColorBoxE1.Name = "ColorBoxE1"
        Me.ColorBoxE1.Size = New System.Drawing.Size(40, 23)
        Me.ColorBoxE1.TabIndex = 123
        Me.ColorBoxE1.TabStop = False
        '
        'LabelE10
        '
        Me.LabelE10.AutoSize = True
        Me.LabelE10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelE10.Location = New System.Drawing.Point(25, 33)
        Me.LabelE10.Name = "LabelE10"
        Me.LabelE10.Size = New System.Drawing.Size(57, 13)
        Me.LabelE10.TabIndex = 121
        Me.LabelE10.Text = "Text color:"
        '
        'ComboBoxE0
        '
        Me.ComboBoxE0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE0.FormattingEnabled = True
        Me.ComboBoxE0.Items.AddRange(New Object() {"- Select one -", "Selection", "Drop box"})
        Me.ComboBoxE0.Location = New System.Drawing.Point(420, 26)
        Me.ComboBoxE0.Name = "ComboBoxE0"
        Me.ComboBoxE0.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxE0.TabIndex = 119
        '
        'OpenButtonE1
        '
        Me.OpenButtonE1.Location = New System.Drawing.Point(540, 25)
        Me.OpenButtonE1.Name = "OpenButtonE1"
        Me.OpenButtonE1.Size = New System.Drawing.Size(60, 23)
        Me.OpenButtonE1.TabIndex = 0
        Me.OpenButtonE1.TabStop = False
        Me.OpenButtonE1.Text = "Open"
        Me.OpenButtonE1.UseVisualStyleBackColor = True
        '
        'LabelE1
        '
        Me.LabelE1.AutoSize = True
        Me.LabelE1.Location = New System.Drawing.Point(280, 30)
        Me.LabelE1.Name = "LabelE1"
        Me.LabelE1.Size = New System.Drawing.Size(42, 13)
        Me.LabelE1.TabIndex = 3
        Me.LabelE1.Text = "Sample"
        '
        'PictureBoxE1
        '
        Me.PictureBoxE1.BackColor = System.Drawing.Color.Gray
        Me.PictureBoxE1.BackgroundImage = My.Resources.Resources.Background1
        Me.PictureBoxE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxE1.Location = New System.Drawing.Point(280, 50)
        Me.PictureBoxE1.Name = "PictureBoxE1"
        Me.PictureBoxE1.Size = New System.Drawing.Size(320, 200)
        Me.PictureBoxE1.TabIndex = 2
        Me.PictureBoxE1.TabStop = False
        '
        'TimerA1
        '
        Me.TimerA1.Enabled = True
        Me.TimerA1.Interval = 250
        '
        'FileBoxA1
        '
        Me.FileBoxA1.Location = New System.Drawing.Point(199, 705)
        Me.FileBoxA1.Name = "FileBoxA1"
        Me.FileBoxA1.Size = New System.Drawing.Size(100, 20)
        Me.FileBoxA1.TabIndex = 117
        Me.FileBoxA1.TabStop = False
        '
        'SampleButtonA1
        '
        Me.SampleButtonA1.Location = New System.Drawing.Point(304, 703)
        Me.SampleButtonA1.Name = "SampleButtonA1"
        Me.SampleButtonA1.Size = New System.Drawing.Size(60, 23)
        Me.SampleButtonA1.TabIndex = 118
        Me.SampleButtonA1.Text = "Sample"
        Me.SampleButtonA1.UseVisualStyleBackColor = True
        '
        'TimerA2
        '
        Me.TimerA2.Enabled = True
        Me.TimerA2.Interval = 250
        '
        'TimerB1
        '
        Me.TimerB1.Enabled = True
        Me.TimerB1.Interval = 2000
        '
        'TimerB2
        '
        Me.TimerB2.Enabled = True
        Me.TimerB2.Interval = 250
        '
        'TimerB0
        '
        Me.TimerB0.Enabled = True
        Me.TimerB0.Interval = 250
        '
        'SampleButtonC1
        '
        Me.SampleButtonC1.Location = New System.Drawing.Point(304, 728)
        Me.SampleButtonC1.Name = "SampleButtonC1"
        Me.SampleButtonC1.Size = New System.Drawing.Size(60, 23)
        Me.SampleButtonC1.TabIndex = 119
        Me.SampleButtonC1.Text = "Sample"
        Me.SampleButtonC1.UseVisualStyleBackColor = True
        '
        'TimerC1
        '
        Me.TimerC1.Enabled = True
        Me.TimerC1.Interval = 250
        '
        'FileBoxC1
        '
        Me.FileBoxC1.Location = New System.Drawing.Point(199, 730)
        Me.FileBoxC1.Name = "FileBoxC1"
        Me.FileBoxC1.Size = New System.Drawing.Size(100, 20)
        Me.FileBoxC1.TabIndex = 120
        Me.FileBoxC1.TabStop = False
        '
        'TimerC2
        '
        Me.TimerC2.Enabled = True
        Me.TimerC2.Interval = 250
        '
        'FileBoxD1
        '
        Me.FileBoxD1.Location = New System.Drawing.Point(199, 755)
        Me.FileBoxD1.Name = "FileBoxD1"
        Me.FileBoxD1.Size = New System.Drawing.Size(100, 20)
        Me.FileBoxD1.TabIndex = 122
        Me.FileBoxD1.TabStop = False
        '
        'SampleButtonD1
        '
        Me.SampleButtonD1.Location = New System.Drawing.Point(304, 753)
        Me.SampleButtonD1.Name = "SampleButtonD1"
        Me.SampleButtonD1.Size = New System.Drawing.Size(60, 23)
        Me.SampleButtonD1.TabIndex = 121
        Me.SampleButtonD1.Text = "Sample"
        Me.SampleButtonD1.UseVisualStyleBackColor = True
        '
        'TimerD2
        '
        Me.TimerD2.Enabled = True
        Me.TimerD2.Interval = 250
        '
        'FileBoxE1
        '
        Me.FileBoxE1.Location = New System.Drawing.Point(199, 782)
        Me.FileBoxE1.Name = "FileBoxE1"
        Me.FileBoxE1.Size = New System.Drawing.Size(100, 20)
        Me.FileBoxE1.TabIndex = 124
        Me.FileBoxE1.TabStop = False
        '
        'SampleButtonE1
        '
        Me.SampleButtonE1.Location = New System.Drawing.Point(304, 780)
        Me.SampleButtonE1.Name = "SampleButtonE1"
        Me.SampleButtonE1.Size = New System.Drawing.Size(60, 23)
        Me.SampleButtonE1.TabIndex = 123
        Me.SampleButtonE1.Text = "Sample"
        Me.SampleButtonE1.UseVisualStyleBackColor = True
        '
        'TimerD1
        '
        Me.TimerD1.Enabled = True
        Me.TimerD1.Interval = 250
        '
        'TimerE1
        '
        Me.TimerE1.Enabled = True
        Me.TimerE1.Interval = 250
        '
        'TimerT0
        '
        Me.TimerT0.Enabled = True
        Me.TimerT0.Interval = 2000
        '
        'TimerE2
        '
        Me.TimerE2.Enabled = True
        Me.TimerE2.Interval = 250
        '
        'StartPictBox0
        '
        Me.StartPictBox0.Image = My.Resources.Resources.Background0
        Me.StartPictBox0.Location = New System.Drawing.Point(-54, 808)
        Me.StartPictBox0.Name = "StartPictBox0"
        Me.StartPictBox0.Size = New System.Drawing.Size(700, 580)
        Me.StartPictBox0.TabIndex = 125
        Me.StartPictBox0.TabStop = False
        '
        'StartButton1
        '
        Me.StartButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton1.Location = New System.Drawing.Point(370, 779)
        Me.StartButton1.Name = "StartButton1"
        Me.StartButton1.Size = New System.Drawing.Size(75, 23)
        Me.StartButton1.TabIndex = 126
        Me.StartButton1.Text = "Start"
        Me.StartButton1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 635)
        Me.Controls.Add(Me.FileBoxE1)
        Me.Controls.Add(Me.SampleButtonE1)
        Me.Controls.Add(Me.StartPictBox0)
        Me.Controls.Add(Me.StartButton1)
        Me.Controls.Add(Me.FileBoxD1)
        Me.Controls.Add(Me.SampleButtonD1)
        Me.Controls.Add(Me.FileBoxC1)
        Me.Controls.Add(Me.SampleButtonA1)
        Me.Controls.Add(Me.FileBoxA1)
        Me.Controls.Add(Me.FormPBox1)
        Me.Controls.Add(Me.Form2WBox1)
        Me.Controls.Add(Me.SampleButtonC1)
        Me.Controls.Add(Me.FormPHBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Form2HBox1)
        Me.Controls.Add(Me.Form4Box1)
        Me.Controls.Add(Me.Form3LBox1)
        Me.Controls.Add(Me.Form4HBox1)
        Me.Controls.Add(Me.FormPWBox1)
        Me.Controls.Add(Me.Form4WBox1)
        Me.Controls.Add(Me.Form3TBox1)
        Me.Controls.Add(Me.Form2Box1)
        Me.Controls.Add(Me.Form2TBox1)
        Me.Controls.Add(Me.Form4TBox1)
        Me.Controls.Add(Me.Form3WBox1)
        Me.Controls.Add(Me.FormPTBox1)
        Me.Controls.Add(Me.FormPLBox1)
        Me.Controls.Add(Me.Form4LBox1)
        Me.Controls.Add(Me.Form3Box1)
        Me.Controls.Add(Me.Form2LBox1)
        Me.Controls.Add(Me.Form3HBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBoxA2.ResumeLayout(False)
        Me.GroupBoxA2.PerformLayout()
        CType(Me.TrackBarA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadyBoxA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DropBoxA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA1.ResumeLayout(False)
        Me.GroupBoxA1.PerformLayout()
        CType(Me.TrackBarA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBoxB2.ResumeLayout(False)
        Me.GroupBoxB2.PerformLayout()
        CType(Me.ReadyBoxB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DropBoxB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxB1.ResumeLayout(False)
        Me.GroupBoxB1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBoxC2.ResumeLayout(False)
        Me.GroupBoxC2.PerformLayout()
        CType(Me.ReadyBoxC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DropBoxC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBoxD2.ResumeLayout(False)
        Me.GroupBoxD2.PerformLayout()
        CType(Me.ReadyBoxD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarD10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DropBoxD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxD1.ResumeLayout(False)
        Me.GroupBoxD1.PerformLayout()
        CType(Me.TrackBarD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBoxD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBoxE2.ResumeLayout(False)
        Me.GroupBoxE2.PerformLayout()
        CType(Me.ReadyBoxE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DropBoxE1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxE1.ResumeLayout(False)
        Me.GroupBoxE1.PerformLayout()
        CType(Me.TrackBarE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBoxE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartPictBox0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
