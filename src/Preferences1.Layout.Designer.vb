Partial Class Preferences1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preferences1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.CheckBox01 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox02 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OpenButtonA1 = New System.Windows.Forms.Button()
        Me.PathBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBoxA2 = New System.Windows.Forms.GroupBox()
        Me.ColorBoxB3 = New System.Windows.Forms.TextBox()
        Me.ColorBoxB2 = New System.Windows.Forms.TextBox()
        Me.ColorBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelA5 = New System.Windows.Forms.Label()
        Me.LabelA3 = New System.Windows.Forms.Label()
        Me.LabelA4 = New System.Windows.Forms.Label()
        Me.GroupBoxA1 = New System.Windows.Forms.GroupBox()
        Me.SelectButtonA10 = New System.Windows.Forms.Button()
        Me.PathBoxA1 = New System.Windows.Forms.TextBox()
        Me.LabelA30 = New System.Windows.Forms.Label()
        Me.SuffixBoxA1 = New System.Windows.Forms.TextBox()
        Me.LabelA7 = New System.Windows.Forms.Label()
        Me.ComboBoxA3 = New System.Windows.Forms.ComboBox()
        Me.LabelA6 = New System.Windows.Forms.Label()
        Me.ComboBoxA2 = New System.Windows.Forms.ComboBox()
        Me.LabelA10 = New System.Windows.Forms.Label()
        Me.LabelA1 = New System.Windows.Forms.Label()
        Me.ComboBoxA1 = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBoxB1 = New System.Windows.Forms.GroupBox()
        Me.SelectButtonB10 = New System.Windows.Forms.Button()
        Me.PathBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB30 = New System.Windows.Forms.Label()
        Me.SuffixBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB7 = New System.Windows.Forms.Label()
        Me.ComboBoxB3 = New System.Windows.Forms.ComboBox()
        Me.LabelB6 = New System.Windows.Forms.Label()
        Me.ComboBoxB2 = New System.Windows.Forms.ComboBox()
        Me.LabelB10 = New System.Windows.Forms.Label()
        Me.HeightBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB5 = New System.Windows.Forms.Label()
        Me.WidthBoxB1 = New System.Windows.Forms.TextBox()
        Me.LabelB4 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.LabelC20 = New System.Windows.Forms.Label()
        Me.LabelC21 = New System.Windows.Forms.Label()
        Me.NumericUpDownC2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownC1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxC1 = New System.Windows.Forms.ComboBox()
        Me.LabelC1 = New System.Windows.Forms.Label()
        Me.GroupBoxC1 = New System.Windows.Forms.GroupBox()
        Me.SelectButtonC10 = New System.Windows.Forms.Button()
        Me.PathBoxC1 = New System.Windows.Forms.TextBox()
        Me.LabelC30 = New System.Windows.Forms.Label()
        Me.SuffixBoxC1 = New System.Windows.Forms.TextBox()
        Me.LabelC7 = New System.Windows.Forms.Label()
        Me.ComboBoxC3 = New System.Windows.Forms.ComboBox()
        Me.LabelC6 = New System.Windows.Forms.Label()
        Me.ComboBoxC2 = New System.Windows.Forms.ComboBox()
        Me.LabelC10 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ColorButtonD1 = New System.Windows.Forms.Button()
        Me.LabelD12 = New System.Windows.Forms.Label()
        Me.LabelD11 = New System.Windows.Forms.Label()
        Me.GroupBoxD1 = New System.Windows.Forms.GroupBox()
        Me.SelectButtonD10 = New System.Windows.Forms.Button()
        Me.PathBoxD1 = New System.Windows.Forms.TextBox()
        Me.LabelD30 = New System.Windows.Forms.Label()
        Me.SuffixBoxD1 = New System.Windows.Forms.TextBox()
        Me.LabelD7 = New System.Windows.Forms.Label()
        Me.ComboBoxD3 = New System.Windows.Forms.ComboBox()
        Me.LabelD6 = New System.Windows.Forms.Label()
        Me.ComboBoxD2 = New System.Windows.Forms.ComboBox()
        Me.LabelD10 = New System.Windows.Forms.Label()
        Me.TextBoxD1 = New System.Windows.Forms.TextBox()
        Me.ComboBoxD1 = New System.Windows.Forms.ComboBox()
        Me.ColorBoxD1 = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBoxE1 = New System.Windows.Forms.GroupBox()
        Me.SelectButtonE10 = New System.Windows.Forms.Button()
        Me.PathBoxE1 = New System.Windows.Forms.TextBox()
        Me.LabelE30 = New System.Windows.Forms.Label()
        Me.SuffixBoxE1 = New System.Windows.Forms.TextBox()
        Me.LabelE7 = New System.Windows.Forms.Label()
        Me.ComboBoxE3 = New System.Windows.Forms.ComboBox()
        Me.LabelE6 = New System.Windows.Forms.Label()
        Me.ComboBoxE2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.oTextBoxE1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.wTextBoxE1 = New System.Windows.Forms.TextBox()
        Me.ComboBoxE5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxE4 = New System.Windows.Forms.ComboBox()
        Me.ColorButtonE1 = New System.Windows.Forms.Button()
        Me.ComboBoxE1 = New System.Windows.Forms.ComboBox()
        Me.ColorBoxE1 = New System.Windows.Forms.PictureBox()
        Me.LabelE10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ShowButton1 = New System.Windows.Forms.Button()
        Me.SystemPath1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer0 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerA1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerE1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBoxA2.SuspendLayout()
        Me.GroupBoxA1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBoxB1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericUpDownC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxC1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBoxD1.SuspendLayout()
        CType(Me.ColorBoxD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBoxE1.SuspendLayout()
        CType(Me.ColorBoxE1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'TableLayoutPanel1
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(17, 414)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(420, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        'OK_Button
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(176, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        'CheckBox01
        Me.CheckBox01.AutoSize = True
        Me.CheckBox01.Location = New System.Drawing.Point(20, 20)
        Me.CheckBox01.Name = "CheckBox01"
        Me.CheckBox01.Size = New System.Drawing.Size(222, 17)
        Me.CheckBox01.TabIndex = 2
        Me.CheckBox01.Text = "No confirmation when accessing web site"
        Me.CheckBox01.UseVisualStyleBackColor = True
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(7, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(440, 375)
        Me.TabControl1.TabIndex = 3
        'TabPage1
        Me.TabPage1.Controls.Add(Me.CheckBox02)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.CheckBox01)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(432, 349)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        'CheckBox02
        Me.CheckBox02.AutoSize = True
        Me.CheckBox02.Location = New System.Drawing.Point(20, 45)
        Me.CheckBox02.Name = "CheckBox02"
        Me.CheckBox02.Size = New System.Drawing.Size(211, 17)
        Me.CheckBox02.TabIndex = 6
        Me.CheckBox02.Text = "Close drop box after importing an image"
        Me.CheckBox02.UseVisualStyleBackColor = True
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.OpenButtonA1)
        Me.GroupBox1.Controls.Add(Me.PathBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 240)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 85)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Open folder"
        'OpenButtonA1
        Me.OpenButtonA1.Location = New System.Drawing.Point(310, 50)
        Me.OpenButtonA1.Name = "OpenButtonA1"
        Me.OpenButtonA1.Size = New System.Drawing.Size(60, 23)
        Me.OpenButtonA1.TabIndex = 2
        Me.OpenButtonA1.Text = "Select"
        Me.OpenButtonA1.UseVisualStyleBackColor = True
        'PathBox1
        Me.PathBox1.Location = New System.Drawing.Point(90, 22)
        Me.PathBox1.Name = "PathBox1"
        Me.PathBox1.ReadOnly = True
        Me.PathBox1.Size = New System.Drawing.Size(280, 20)
        Me.PathBox1.TabIndex = 1
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Folder path: "
        'TabPage3
        Me.TabPage3.Controls.Add(Me.GroupBoxA2)
        Me.TabPage3.Controls.Add(Me.GroupBoxA1)
        Me.TabPage3.Controls.Add(Me.SuffixBoxA1)
        Me.TabPage3.Controls.Add(Me.LabelA7)
        Me.TabPage3.Controls.Add(Me.ComboBoxA3)
        Me.TabPage3.Controls.Add(Me.LabelA6)
        Me.TabPage3.Controls.Add(Me.ComboBoxA2)
        Me.TabPage3.Controls.Add(Me.LabelA10)
        Me.TabPage3.Controls.Add(Me.LabelA1)
        Me.TabPage3.Controls.Add(Me.ComboBoxA1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(432, 349)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Colors"
        Me.TabPage3.UseVisualStyleBackColor = True
        'GroupBoxA2
        Me.GroupBoxA2.Controls.Add(Me.ColorBoxB3)
        Me.GroupBoxA2.Controls.Add(Me.ColorBoxB2)
        Me.GroupBoxA2.Controls.Add(Me.ColorBoxB1)
        Me.GroupBoxA2.Controls.Add(Me.LabelA5)
        Me.GroupBoxA2.Controls.Add(Me.LabelA3)
        Me.GroupBoxA2.Controls.Add(Me.LabelA4)
        Me.GroupBoxA2.Enabled = False
        Me.GroupBoxA2.Location = New System.Drawing.Point(251, 25)
        Me.GroupBoxA2.Name = "GroupBoxA2"
        Me.GroupBoxA2.Size = New System.Drawing.Size(160, 110)
        Me.GroupBoxA2.TabIndex = 15
        Me.GroupBoxA2.TabStop = False
        Me.GroupBoxA2.Text = "Colors"
        'ColorBoxB3
        Me.ColorBoxB3.Location = New System.Drawing.Point(100, 72)
        Me.ColorBoxB3.Name = "ColorBoxB3"
        Me.ColorBoxB3.Size = New System.Drawing.Size(40, 20)
        Me.ColorBoxB3.TabIndex = 7
        Me.ColorBoxB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ColorBoxB2
        Me.ColorBoxB2.Location = New System.Drawing.Point(100, 47)
        Me.ColorBoxB2.Name = "ColorBoxB2"
        Me.ColorBoxB2.Size = New System.Drawing.Size(40, 20)
        Me.ColorBoxB2.TabIndex = 6
        Me.ColorBoxB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ColorBoxB1
        Me.ColorBoxB1.Location = New System.Drawing.Point(100, 22)
        Me.ColorBoxB1.Name = "ColorBoxB1"
        Me.ColorBoxB1.Size = New System.Drawing.Size(40, 20)
        Me.ColorBoxB1.TabIndex = 5
        Me.ColorBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelA5
        Me.LabelA5.AutoSize = True
        Me.LabelA5.Location = New System.Drawing.Point(20, 75)
        Me.LabelA5.Name = "LabelA5"
        Me.LabelA5.Size = New System.Drawing.Size(67, 13)
        Me.LabelA5.TabIndex = 118
        Me.LabelA5.Text = "Blue (0-255):"
        'LabelA3
        Me.LabelA3.AutoSize = True
        Me.LabelA3.Location = New System.Drawing.Point(20, 25)
        Me.LabelA3.Name = "LabelA3"
        Me.LabelA3.Size = New System.Drawing.Size(66, 13)
        Me.LabelA3.TabIndex = 116
        Me.LabelA3.Text = "Red (0-255):"
        'LabelA4
        Me.LabelA4.AutoSize = True
        Me.LabelA4.Location = New System.Drawing.Point(20, 50)
        Me.LabelA4.Name = "LabelA4"
        Me.LabelA4.Size = New System.Drawing.Size(75, 13)
        Me.LabelA4.TabIndex = 117
        Me.LabelA4.Text = "Green (0-255):"
        'GroupBoxA1
        Me.GroupBoxA1.Controls.Add(Me.SelectButtonA10)
        Me.GroupBoxA1.Controls.Add(Me.PathBoxA1)
        Me.GroupBoxA1.Controls.Add(Me.LabelA30)
        Me.GroupBoxA1.Location = New System.Drawing.Point(21, 240)
        Me.GroupBoxA1.Name = "GroupBoxA1"
        Me.GroupBoxA1.Size = New System.Drawing.Size(390, 85)
        Me.GroupBoxA1.TabIndex = 14
        Me.GroupBoxA1.TabStop = False
        Me.GroupBoxA1.Text = "Export folder (else)"
        'SelectButtonA10
        Me.SelectButtonA10.Location = New System.Drawing.Point(310, 50)
        Me.SelectButtonA10.Name = "SelectButtonA10"
        Me.SelectButtonA10.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonA10.TabIndex = 2
        Me.SelectButtonA10.TabStop = False
        Me.SelectButtonA10.Text = "Select"
        Me.SelectButtonA10.UseVisualStyleBackColor = True
        'PathBoxA1
        Me.PathBoxA1.Location = New System.Drawing.Point(90, 22)
        Me.PathBoxA1.Name = "PathBoxA1"
        Me.PathBoxA1.ReadOnly = True
        Me.PathBoxA1.Size = New System.Drawing.Size(280, 20)
        Me.PathBoxA1.TabIndex = 1
        Me.PathBoxA1.TabStop = False
        'LabelA30
        Me.LabelA30.AutoSize = True
        Me.LabelA30.Location = New System.Drawing.Point(20, 25)
        Me.LabelA30.Name = "LabelA30"
        Me.LabelA30.Size = New System.Drawing.Size(66, 13)
        Me.LabelA30.TabIndex = 0
        Me.LabelA30.Text = "Folder path: "
        'SuffixBoxA1
        Me.SuffixBoxA1.Location = New System.Drawing.Point(105, 100)
        Me.SuffixBoxA1.Name = "SuffixBoxA1"
        Me.SuffixBoxA1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxA1.TabIndex = 4
        'LabelA7
        Me.LabelA7.AutoSize = True
        Me.LabelA7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelA7.Location = New System.Drawing.Point(26, 103)
        Me.LabelA7.Name = "LabelA7"
        Me.LabelA7.Size = New System.Drawing.Size(65, 13)
        Me.LabelA7.TabIndex = 13
        Me.LabelA7.Text = "Name suffix:"
        'ComboBoxA3
        Me.ComboBoxA3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA3.FormattingEnabled = True
        Me.ComboBoxA3.Items.AddRange(New Object() {"- Select one -", "Desktop", "Else", "Same as file"})
        Me.ComboBoxA3.Location = New System.Drawing.Point(105, 75)
        Me.ComboBoxA3.Name = "ComboBoxA3"
        Me.ComboBoxA3.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxA3.TabIndex = 3
        'LabelA6
        Me.LabelA6.AutoSize = True
        Me.LabelA6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelA6.Location = New System.Drawing.Point(25, 78)
        Me.LabelA6.Name = "LabelA6"
        Me.LabelA6.Size = New System.Drawing.Size(63, 13)
        Me.LabelA6.TabIndex = 11
        Me.LabelA6.Text = "Destination:"
        'ComboBoxA2
        Me.ComboBoxA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA2.FormattingEnabled = True
        Me.ComboBoxA2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxA2.Location = New System.Drawing.Point(105, 50)
        Me.ComboBoxA2.Name = "ComboBoxA2"
        Me.ComboBoxA2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxA2.TabIndex = 2
        'LabelA10
        Me.LabelA10.AutoSize = True
        Me.LabelA10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelA10.Location = New System.Drawing.Point(25, 53)
        Me.LabelA10.Name = "LabelA10"
        Me.LabelA10.Size = New System.Drawing.Size(72, 13)
        Me.LabelA10.TabIndex = 9
        Me.LabelA10.Text = "Export format:"
        'LabelA1
        Me.LabelA1.AutoSize = True
        Me.LabelA1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelA1.Location = New System.Drawing.Point(25, 28)
        Me.LabelA1.Name = "LabelA1"
        Me.LabelA1.Size = New System.Drawing.Size(63, 13)
        Me.LabelA1.TabIndex = 3
        Me.LabelA1.Text = "Color menu:"
        'ComboBoxA1
        Me.ComboBoxA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA1.FormattingEnabled = True
        Me.ComboBoxA1.Items.AddRange(New Object() {"- Select one -", "Grayscale", "Sepia", "Colors"})
        Me.ComboBoxA1.Location = New System.Drawing.Point(105, 25)
        Me.ComboBoxA1.Name = "ComboBoxA1"
        Me.ComboBoxA1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxA1.TabIndex = 1
        'TabPage4
        Me.TabPage4.Controls.Add(Me.GroupBoxB1)
        Me.TabPage4.Controls.Add(Me.SuffixBoxB1)
        Me.TabPage4.Controls.Add(Me.LabelB7)
        Me.TabPage4.Controls.Add(Me.ComboBoxB3)
        Me.TabPage4.Controls.Add(Me.LabelB6)
        Me.TabPage4.Controls.Add(Me.ComboBoxB2)
        Me.TabPage4.Controls.Add(Me.LabelB10)
        Me.TabPage4.Controls.Add(Me.HeightBoxB1)
        Me.TabPage4.Controls.Add(Me.LabelB5)
        Me.TabPage4.Controls.Add(Me.WidthBoxB1)
        Me.TabPage4.Controls.Add(Me.LabelB4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(432, 349)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Resize"
        Me.TabPage4.UseVisualStyleBackColor = True
        'GroupBoxB1
        Me.GroupBoxB1.Controls.Add(Me.SelectButtonB10)
        Me.GroupBoxB1.Controls.Add(Me.PathBoxB1)
        Me.GroupBoxB1.Controls.Add(Me.LabelB30)
        Me.GroupBoxB1.Location = New System.Drawing.Point(21, 240)
        Me.GroupBoxB1.Name = "GroupBoxB1"
        Me.GroupBoxB1.Size = New System.Drawing.Size(390, 85)
        Me.GroupBoxB1.TabIndex = 28
        Me.GroupBoxB1.TabStop = False
        Me.GroupBoxB1.Text = "Export folder (else)"
        'SelectButtonB10
        Me.SelectButtonB10.Location = New System.Drawing.Point(310, 50)
        Me.SelectButtonB10.Name = "SelectButtonB10"
        Me.SelectButtonB10.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonB10.TabIndex = 2
        Me.SelectButtonB10.Text = "Select"
        Me.SelectButtonB10.UseVisualStyleBackColor = True
        'PathBoxB1
        Me.PathBoxB1.Location = New System.Drawing.Point(90, 22)
        Me.PathBoxB1.Name = "PathBoxB1"
        Me.PathBoxB1.ReadOnly = True
        Me.PathBoxB1.Size = New System.Drawing.Size(280, 20)
        Me.PathBoxB1.TabIndex = 1
        'LabelB30
        Me.LabelB30.AutoSize = True
        Me.LabelB30.Location = New System.Drawing.Point(20, 25)
        Me.LabelB30.Name = "LabelB30"
        Me.LabelB30.Size = New System.Drawing.Size(66, 13)
        Me.LabelB30.TabIndex = 0
        Me.LabelB30.Text = "Folder path: "
        'SuffixBoxB1
        Me.SuffixBoxB1.Location = New System.Drawing.Point(105, 100)
        Me.SuffixBoxB1.Name = "SuffixBoxB1"
        Me.SuffixBoxB1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxB1.TabIndex = 5
        'LabelB7
        Me.LabelB7.AutoSize = True
        Me.LabelB7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB7.Location = New System.Drawing.Point(26, 103)
        Me.LabelB7.Name = "LabelB7"
        Me.LabelB7.Size = New System.Drawing.Size(65, 13)
        Me.LabelB7.TabIndex = 27
        Me.LabelB7.Text = "Name suffix:"
        'ComboBoxB3
        Me.ComboBoxB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB3.FormattingEnabled = True
        Me.ComboBoxB3.Items.AddRange(New Object() {"- Select one -", "Desktop", "Else", "Same as file"})
        Me.ComboBoxB3.Location = New System.Drawing.Point(105, 75)
        Me.ComboBoxB3.Name = "ComboBoxB3"
        Me.ComboBoxB3.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxB3.TabIndex = 4
        'LabelB6
        Me.LabelB6.AutoSize = True
        Me.LabelB6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB6.Location = New System.Drawing.Point(25, 78)
        Me.LabelB6.Name = "LabelB6"
        Me.LabelB6.Size = New System.Drawing.Size(63, 13)
        Me.LabelB6.TabIndex = 26
        Me.LabelB6.Text = "Destination:"
        'ComboBoxB2
        Me.ComboBoxB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB2.FormattingEnabled = True
        Me.ComboBoxB2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxB2.Location = New System.Drawing.Point(105, 50)
        Me.ComboBoxB2.Name = "ComboBoxB2"
        Me.ComboBoxB2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxB2.TabIndex = 3
        'LabelB10
        Me.LabelB10.AutoSize = True
        Me.LabelB10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB10.Location = New System.Drawing.Point(25, 53)
        Me.LabelB10.Name = "LabelB10"
        Me.LabelB10.Size = New System.Drawing.Size(72, 13)
        Me.LabelB10.TabIndex = 25
        Me.LabelB10.Text = "Export format:"
        'HeightBoxB1
        Me.HeightBoxB1.Location = New System.Drawing.Point(165, 25)
        Me.HeightBoxB1.Name = "HeightBoxB1"
        Me.HeightBoxB1.Size = New System.Drawing.Size(40, 20)
        Me.HeightBoxB1.TabIndex = 2
        Me.HeightBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelB5
        Me.LabelB5.Location = New System.Drawing.Point(145, 25)
        Me.LabelB5.Name = "LabelB5"
        Me.LabelB5.Size = New System.Drawing.Size(20, 20)
        Me.LabelB5.TabIndex = 16
        Me.LabelB5.Text = "x"
        Me.LabelB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'WidthBoxB1
        Me.WidthBoxB1.Location = New System.Drawing.Point(105, 25)
        Me.WidthBoxB1.Name = "WidthBoxB1"
        Me.WidthBoxB1.Size = New System.Drawing.Size(40, 20)
        Me.WidthBoxB1.TabIndex = 1
        Me.WidthBoxB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelB4
        Me.LabelB4.AutoSize = True
        Me.LabelB4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelB4.Location = New System.Drawing.Point(25, 28)
        Me.LabelB4.Name = "LabelB4"
        Me.LabelB4.Size = New System.Drawing.Size(58, 13)
        Me.LabelB4.TabIndex = 15
        Me.LabelB4.Text = "New sizes:"
        'TabPage5
        Me.TabPage5.Controls.Add(Me.LabelC20)
        Me.TabPage5.Controls.Add(Me.LabelC21)
        Me.TabPage5.Controls.Add(Me.NumericUpDownC2)
        Me.TabPage5.Controls.Add(Me.NumericUpDownC1)
        Me.TabPage5.Controls.Add(Me.ComboBoxC1)
        Me.TabPage5.Controls.Add(Me.LabelC1)
        Me.TabPage5.Controls.Add(Me.GroupBoxC1)
        Me.TabPage5.Controls.Add(Me.SuffixBoxC1)
        Me.TabPage5.Controls.Add(Me.LabelC7)
        Me.TabPage5.Controls.Add(Me.ComboBoxC3)
        Me.TabPage5.Controls.Add(Me.LabelC6)
        Me.TabPage5.Controls.Add(Me.ComboBoxC2)
        Me.TabPage5.Controls.Add(Me.LabelC10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(432, 349)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Reshape"
        Me.TabPage5.UseVisualStyleBackColor = True
        'LabelC20
        Me.LabelC20.AutoSize = True
        Me.LabelC20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC20.Location = New System.Drawing.Point(240, 27)
        Me.LabelC20.Name = "LabelC20"
        Me.LabelC20.Size = New System.Drawing.Size(85, 13)
        Me.LabelC20.TabIndex = 127
        Me.LabelC20.Text = "Horizontal skew:"
        'LabelC21
        Me.LabelC21.AutoSize = True
        Me.LabelC21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC21.Location = New System.Drawing.Point(240, 52)
        Me.LabelC21.Name = "LabelC21"
        Me.LabelC21.Size = New System.Drawing.Size(73, 13)
        Me.LabelC21.TabIndex = 126
        Me.LabelC21.Text = "Vertical skew:"
        'NumericUpDownC2
        Me.NumericUpDownC2.Location = New System.Drawing.Point(331, 50)
        Me.NumericUpDownC2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownC2.Name = "NumericUpDownC2"
        Me.NumericUpDownC2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownC2.TabIndex = 6
        'NumericUpDownC1
        Me.NumericUpDownC1.Location = New System.Drawing.Point(331, 25)
        Me.NumericUpDownC1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownC1.Name = "NumericUpDownC1"
        Me.NumericUpDownC1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownC1.TabIndex = 5
        'ComboBoxC1
        Me.ComboBoxC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxC1.FormattingEnabled = True
        Me.ComboBoxC1.Items.AddRange(New Object() {"- Select one -", "Skew to the left", "Skew to the right", "Skew downwards", "Skew upwards"})
        Me.ComboBoxC1.Location = New System.Drawing.Point(105, 25)
        Me.ComboBoxC1.Name = "ComboBoxC1"
        Me.ComboBoxC1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxC1.TabIndex = 1
        'LabelC1
        Me.LabelC1.AutoSize = True
        Me.LabelC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC1.Location = New System.Drawing.Point(25, 28)
        Me.LabelC1.Name = "LabelC1"
        Me.LabelC1.Size = New System.Drawing.Size(52, 13)
        Me.LabelC1.TabIndex = 46
        Me.LabelC1.Text = "Direction:"
        'GroupBoxC1
        Me.GroupBoxC1.Controls.Add(Me.SelectButtonC10)
        Me.GroupBoxC1.Controls.Add(Me.PathBoxC1)
        Me.GroupBoxC1.Controls.Add(Me.LabelC30)
        Me.GroupBoxC1.Location = New System.Drawing.Point(21, 240)
        Me.GroupBoxC1.Name = "GroupBoxC1"
        Me.GroupBoxC1.Size = New System.Drawing.Size(390, 85)
        Me.GroupBoxC1.TabIndex = 44
        Me.GroupBoxC1.TabStop = False
        Me.GroupBoxC1.Text = "Export folder (else)"
        'SelectButtonC10
        Me.SelectButtonC10.Location = New System.Drawing.Point(310, 50)
        Me.SelectButtonC10.Name = "SelectButtonC10"
        Me.SelectButtonC10.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonC10.TabIndex = 2
        Me.SelectButtonC10.TabStop = False
        Me.SelectButtonC10.Text = "Select"
        Me.SelectButtonC10.UseVisualStyleBackColor = True
        'PathBoxC1
        Me.PathBoxC1.Location = New System.Drawing.Point(90, 22)
        Me.PathBoxC1.Name = "PathBoxC1"
        Me.PathBoxC1.ReadOnly = True
        Me.PathBoxC1.Size = New System.Drawing.Size(280, 20)
        Me.PathBoxC1.TabIndex = 1
        'LabelC30
        Me.LabelC30.AutoSize = True
        Me.LabelC30.Location = New System.Drawing.Point(20, 25)
        Me.LabelC30.Name = "LabelC30"
        Me.LabelC30.Size = New System.Drawing.Size(66, 13)
        Me.LabelC30.TabIndex = 0
        Me.LabelC30.Text = "Folder path: "
        'SuffixBoxC1
        Me.SuffixBoxC1.Location = New System.Drawing.Point(105, 100)
        Me.SuffixBoxC1.Name = "SuffixBoxC1"
        Me.SuffixBoxC1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxC1.TabIndex = 4
        'LabelC7
        Me.LabelC7.AutoSize = True
        Me.LabelC7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC7.Location = New System.Drawing.Point(26, 103)
        Me.LabelC7.Name = "LabelC7"
        Me.LabelC7.Size = New System.Drawing.Size(65, 13)
        Me.LabelC7.TabIndex = 43
        Me.LabelC7.Text = "Name suffix:"
        'ComboBoxC3
        Me.ComboBoxC3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxC3.FormattingEnabled = True
        Me.ComboBoxC3.Items.AddRange(New Object() {"- Select one -", "Desktop", "Else", "Same as file"})
        Me.ComboBoxC3.Location = New System.Drawing.Point(105, 75)
        Me.ComboBoxC3.Name = "ComboBoxC3"
        Me.ComboBoxC3.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxC3.TabIndex = 3
        'LabelC6
        Me.LabelC6.AutoSize = True
        Me.LabelC6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC6.Location = New System.Drawing.Point(25, 78)
        Me.LabelC6.Name = "LabelC6"
        Me.LabelC6.Size = New System.Drawing.Size(63, 13)
        Me.LabelC6.TabIndex = 42
        Me.LabelC6.Text = "Destination:"
        'ComboBoxC2
        Me.ComboBoxC2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxC2.FormattingEnabled = True
        Me.ComboBoxC2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxC2.Location = New System.Drawing.Point(105, 50)
        Me.ComboBoxC2.Name = "ComboBoxC2"
        Me.ComboBoxC2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxC2.TabIndex = 2
        'LabelC10
        Me.LabelC10.AutoSize = True
        Me.LabelC10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC10.Location = New System.Drawing.Point(25, 53)
        Me.LabelC10.Name = "LabelC10"
        Me.LabelC10.Size = New System.Drawing.Size(72, 13)
        Me.LabelC10.TabIndex = 41
        Me.LabelC10.Text = "Export format:"
        'TabPage6
        Me.TabPage6.Controls.Add(Me.ColorButtonD1)
        Me.TabPage6.Controls.Add(Me.LabelD12)
        Me.TabPage6.Controls.Add(Me.LabelD11)
        Me.TabPage6.Controls.Add(Me.GroupBoxD1)
        Me.TabPage6.Controls.Add(Me.SuffixBoxD1)
        Me.TabPage6.Controls.Add(Me.LabelD7)
        Me.TabPage6.Controls.Add(Me.ComboBoxD3)
        Me.TabPage6.Controls.Add(Me.LabelD6)
        Me.TabPage6.Controls.Add(Me.ComboBoxD2)
        Me.TabPage6.Controls.Add(Me.LabelD10)
        Me.TabPage6.Controls.Add(Me.TextBoxD1)
        Me.TabPage6.Controls.Add(Me.ComboBoxD1)
        Me.TabPage6.Controls.Add(Me.ColorBoxD1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(432, 349)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Frame"
        Me.TabPage6.UseVisualStyleBackColor = True
        'ColorButtonD1
        Me.ColorButtonD1.BackgroundImage = My.Resources.Resources.ColorIcon
        Me.ColorButtonD1.Location = New System.Drawing.Point(295, 20)
        Me.ColorButtonD1.Name = "ColorButtonD1"
        Me.ColorButtonD1.Size = New System.Drawing.Size(28, 28)
        Me.ColorButtonD1.TabIndex = 6
        Me.ColorButtonD1.UseVisualStyleBackColor = True
        Me.ColorButtonD1.Visible = False
        'LabelD12
        Me.LabelD12.AutoSize = True
        Me.LabelD12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD12.Location = New System.Drawing.Point(25, 52)
        Me.LabelD12.Name = "LabelD12"
        Me.LabelD12.Size = New System.Drawing.Size(62, 13)
        Me.LabelD12.TabIndex = 137
        Me.LabelD12.Text = "Border size:"
        'LabelD11
        Me.LabelD11.AutoSize = True
        Me.LabelD11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD11.Location = New System.Drawing.Point(25, 27)
        Me.LabelD11.Name = "LabelD11"
        Me.LabelD11.Size = New System.Drawing.Size(67, 13)
        Me.LabelD11.TabIndex = 136
        Me.LabelD11.Text = "Border color:"
        'GroupBoxD1
        Me.GroupBoxD1.Controls.Add(Me.SelectButtonD10)
        Me.GroupBoxD1.Controls.Add(Me.PathBoxD1)
        Me.GroupBoxD1.Controls.Add(Me.LabelD30)
        Me.GroupBoxD1.Location = New System.Drawing.Point(21, 240)
        Me.GroupBoxD1.Name = "GroupBoxD1"
        Me.GroupBoxD1.Size = New System.Drawing.Size(390, 85)
        Me.GroupBoxD1.TabIndex = 135
        Me.GroupBoxD1.TabStop = False
        Me.GroupBoxD1.Text = "Export folder (else)"
        'SelectButtonD10
        Me.SelectButtonD10.Location = New System.Drawing.Point(310, 50)
        Me.SelectButtonD10.Name = "SelectButtonD10"
        Me.SelectButtonD10.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonD10.TabIndex = 2
        Me.SelectButtonD10.TabStop = False
        Me.SelectButtonD10.Text = "Select"
        Me.SelectButtonD10.UseVisualStyleBackColor = True
        'PathBoxD1
        Me.PathBoxD1.Location = New System.Drawing.Point(90, 22)
        Me.PathBoxD1.Name = "PathBoxD1"
        Me.PathBoxD1.ReadOnly = True
        Me.PathBoxD1.Size = New System.Drawing.Size(280, 20)
        Me.PathBoxD1.TabIndex = 1
        'LabelD30
        Me.LabelD30.AutoSize = True
        Me.LabelD30.Location = New System.Drawing.Point(20, 25)
        Me.LabelD30.Name = "LabelD30"
        Me.LabelD30.Size = New System.Drawing.Size(66, 13)
        Me.LabelD30.TabIndex = 0
        Me.LabelD30.Text = "Folder path: "
        'SuffixBoxD1
        Me.SuffixBoxD1.Location = New System.Drawing.Point(105, 125)
        Me.SuffixBoxD1.Name = "SuffixBoxD1"
        Me.SuffixBoxD1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxD1.TabIndex = 5
        'LabelD7
        Me.LabelD7.AutoSize = True
        Me.LabelD7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD7.Location = New System.Drawing.Point(25, 127)
        Me.LabelD7.Name = "LabelD7"
        Me.LabelD7.Size = New System.Drawing.Size(65, 13)
        Me.LabelD7.TabIndex = 134
        Me.LabelD7.Text = "Name suffix:"
        'ComboBoxD3
        Me.ComboBoxD3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD3.FormattingEnabled = True
        Me.ComboBoxD3.Items.AddRange(New Object() {"- Select one -", "Desktop", "Else", "Same as file"})
        Me.ComboBoxD3.Location = New System.Drawing.Point(105, 100)
        Me.ComboBoxD3.Name = "ComboBoxD3"
        Me.ComboBoxD3.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxD3.TabIndex = 4
        'LabelD6
        Me.LabelD6.AutoSize = True
        Me.LabelD6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD6.Location = New System.Drawing.Point(25, 102)
        Me.LabelD6.Name = "LabelD6"
        Me.LabelD6.Size = New System.Drawing.Size(63, 13)
        Me.LabelD6.TabIndex = 133
        Me.LabelD6.Text = "Destination:"
        'ComboBoxD2
        Me.ComboBoxD2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD2.FormattingEnabled = True
        Me.ComboBoxD2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxD2.Location = New System.Drawing.Point(105, 75)
        Me.ComboBoxD2.Name = "ComboBoxD2"
        Me.ComboBoxD2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxD2.TabIndex = 3
        'LabelD10
        Me.LabelD10.AutoSize = True
        Me.LabelD10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelD10.Location = New System.Drawing.Point(25, 77)
        Me.LabelD10.Name = "LabelD10"
        Me.LabelD10.Size = New System.Drawing.Size(72, 13)
        Me.LabelD10.TabIndex = 132
        Me.LabelD10.Text = "Export format:"
        'TextBoxD1
        Me.TextBoxD1.Location = New System.Drawing.Point(105, 50)
        Me.TextBoxD1.Name = "TextBoxD1"
        Me.TextBoxD1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxD1.TabIndex = 2
        Me.TextBoxD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ComboBoxD1
        Me.ComboBoxD1.AccessibleDescription = "Watermark color"
        Me.ComboBoxD1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxD1.FormattingEnabled = True
        Me.ComboBoxD1.Items.AddRange(New Object() {"- Color -", "White", "Black", "AliceBlue", "AntiqueWhite", "Aqua", "Aquamarine", "Azure", "Beige", "Bisque", "BlanchedAlmond", "Blue", "BlueViolet", "Brown", "BurlyWood", "CadetBlue", "Chartreuse", "Chocolate", "Coral", "CornflowerBlue", "Cornsilk", "Crimson", "Cyan", "DarkBlue", "DarkCyan", "DarkGoldenrod", "DarkGray", "DarkGreen", "DarkKhaki", "DarkMagenta", "DarkOliveGreen", "DarkOrange", "DarkOrchid", "DarkRed", "DarkSalmon", "DarkSeaGreen", "DarkSlateBlue", "DarkSlateGray", "DarkTurquoise", "DarkViolet", "DeepPink", "DeepSkyBlue", "DimGray", "DodgerBlue", "Firebrick", "FloralWhite", "ForestGreen", "Fuchsia", "Gainsboro", "GhostWhite", "Gold", "Goldenrod", "Gray", "Green", "GreenYellow", "Honeydew", "HotPink", "IndianRed", "Indigo", "Ivory", "Khaki", "Lavender", "LavenderBlush", "LawnGreen", "LemonChiffon", "LightBlue", "LightCoral", "LightCyan", "LightGoldenrodYellow", "LightGray", "LightGreen", "LightPink", "LightSalmon", "LightSeaGreen", "LightSkyBlue", "LightSlateGray", "LightSteelBlue", "LightYellow", "Lime", "LimeGreen", "Linen", "Magenta", "Maroon", "MediumAquamarine", "MediumBlue", "MediumOrchid", "MediumPurple", "MediumSeaGreen", "MediumSlateBlue", "MediumSpringGreen", "MediumTurquoise", "MediumVioletRed", "MidnightBlue", "MintCream", "MistyRose", "Moccasin", "NavajoWhite", "Navy", "OldLace", "Olive", "OliveDrab", "Orange", "OrangeRed", "Orchid", "PaleGoldenrod", "PaleGreen", "PaleTurquoise", "PaleVioletRed", "PapayaWhip", "PeachPuff", "Peru", "Pink", "Plum", "PowderBlue", "Purple", "Red", "RosyBrown", "RoyalBlue", "SaddleBrown", "Salmon", "SandyBrown", "SeaGreen     ", "SeaShell", "Sienna", "Silver", "SkyBlue", "SlateBlue", "SlateGray", "Snow", "SpringGreen", "SteelBlue", "Tan", "Teal", "Thistle", "Tomato", "Turquoise", "Violet", "Wheat", "WhiteSmoke"})
        Me.ComboBoxD1.Location = New System.Drawing.Point(155, 25)
        Me.ComboBoxD1.Name = "ComboBoxD1"
        Me.ComboBoxD1.Size = New System.Drawing.Size(130, 21)
        Me.ComboBoxD1.TabIndex = 1
        'ColorBoxD1
        Me.ColorBoxD1.BackColor = System.Drawing.Color.White
        Me.ColorBoxD1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorBoxD1.Location = New System.Drawing.Point(105, 25)
        Me.ColorBoxD1.Name = "ColorBoxD1"
        Me.ColorBoxD1.Size = New System.Drawing.Size(40, 23)
        Me.ColorBoxD1.TabIndex = 127
        Me.ColorBoxD1.TabStop = False
        'TabPage7
        Me.TabPage7.Controls.Add(Me.GroupBoxE1)
        Me.TabPage7.Controls.Add(Me.SuffixBoxE1)
        Me.TabPage7.Controls.Add(Me.LabelE7)
        Me.TabPage7.Controls.Add(Me.ComboBoxE3)
        Me.TabPage7.Controls.Add(Me.LabelE6)
        Me.TabPage7.Controls.Add(Me.ComboBoxE2)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.oTextBoxE1)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.wTextBoxE1)
        Me.TabPage7.Controls.Add(Me.ComboBoxE5)
        Me.TabPage7.Controls.Add(Me.ComboBoxE4)
        Me.TabPage7.Controls.Add(Me.ColorButtonE1)
        Me.TabPage7.Controls.Add(Me.ComboBoxE1)
        Me.TabPage7.Controls.Add(Me.ColorBoxE1)
        Me.TabPage7.Controls.Add(Me.LabelE10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(432, 349)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Watermark"
        Me.TabPage7.UseVisualStyleBackColor = True
        'GroupBoxE1
        Me.GroupBoxE1.Controls.Add(Me.SelectButtonE10)
        Me.GroupBoxE1.Controls.Add(Me.PathBoxE1)
        Me.GroupBoxE1.Controls.Add(Me.LabelE30)
        Me.GroupBoxE1.Location = New System.Drawing.Point(21, 240)
        Me.GroupBoxE1.Name = "GroupBoxE1"
        Me.GroupBoxE1.Size = New System.Drawing.Size(390, 85)
        Me.GroupBoxE1.TabIndex = 161
        Me.GroupBoxE1.TabStop = False
        Me.GroupBoxE1.Text = "Export folder (else)"
        'SelectButtonE10
        Me.SelectButtonE10.Location = New System.Drawing.Point(310, 50)
        Me.SelectButtonE10.Name = "SelectButtonE10"
        Me.SelectButtonE10.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonE10.TabIndex = 2
        Me.SelectButtonE10.TabStop = False
        Me.SelectButtonE10.Text = "Select"
        Me.SelectButtonE10.UseVisualStyleBackColor = True
        'PathBoxE1
        Me.PathBoxE1.Location = New System.Drawing.Point(90, 22)
        Me.PathBoxE1.Name = "PathBoxE1"
        Me.PathBoxE1.ReadOnly = True
        Me.PathBoxE1.Size = New System.Drawing.Size(280, 20)
        Me.PathBoxE1.TabIndex = 1
        'LabelE30
        Me.LabelE30.AutoSize = True
        Me.LabelE30.Location = New System.Drawing.Point(20, 25)
        Me.LabelE30.Name = "LabelE30"
        Me.LabelE30.Size = New System.Drawing.Size(66, 13)
        Me.LabelE30.TabIndex = 0
        Me.LabelE30.Text = "Folder path: "
        'SuffixBoxE1
        Me.SuffixBoxE1.Location = New System.Drawing.Point(105, 190)
        Me.SuffixBoxE1.Name = "SuffixBoxE1"
        Me.SuffixBoxE1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxE1.TabIndex = 7
        'LabelE7
        Me.LabelE7.AutoSize = True
        Me.LabelE7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelE7.Location = New System.Drawing.Point(25, 192)
        Me.LabelE7.Name = "LabelE7"
        Me.LabelE7.Size = New System.Drawing.Size(65, 13)
        Me.LabelE7.TabIndex = 160
        Me.LabelE7.Text = "Name suffix:"
        'ComboBoxE3
        Me.ComboBoxE3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE3.FormattingEnabled = True
        Me.ComboBoxE3.Items.AddRange(New Object() {"- Select one -", "Desktop", "Else", "Same as file"})
        Me.ComboBoxE3.Location = New System.Drawing.Point(105, 165)
        Me.ComboBoxE3.Name = "ComboBoxE3"
        Me.ComboBoxE3.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxE3.TabIndex = 6
        'LabelE6
        Me.LabelE6.AutoSize = True
        Me.LabelE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelE6.Location = New System.Drawing.Point(25, 167)
        Me.LabelE6.Name = "LabelE6"
        Me.LabelE6.Size = New System.Drawing.Size(63, 13)
        Me.LabelE6.TabIndex = 159
        Me.LabelE6.Text = "Destination:"
        'ComboBoxE2
        Me.ComboBoxE2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE2.FormattingEnabled = True
        Me.ComboBoxE2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxE2.Location = New System.Drawing.Point(105, 140)
        Me.ComboBoxE2.Name = "ComboBoxE2"
        Me.ComboBoxE2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxE2.TabIndex = 5
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(25, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Export format:"
        'oTextBoxE1
        Me.oTextBoxE1.Location = New System.Drawing.Point(345, 75)
        Me.oTextBoxE1.Name = "oTextBoxE1"
        Me.oTextBoxE1.Size = New System.Drawing.Size(40, 20)
        Me.oTextBoxE1.TabIndex = 3
        Me.oTextBoxE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(25, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Watermark text:"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(270, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "Text opacity:"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(270, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "Text size:"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(25, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 151
        Me.Label6.Text = "Text font:"
        'wTextBoxE1
        Me.wTextBoxE1.Location = New System.Drawing.Point(25, 95)
        Me.wTextBoxE1.Multiline = True
        Me.wTextBoxE1.Name = "wTextBoxE1"
        Me.wTextBoxE1.Size = New System.Drawing.Size(228, 40)
        Me.wTextBoxE1.TabIndex = 4
        'ComboBoxE5
        Me.ComboBoxE5.AccessibleDescription = "Watermark color"
        Me.ComboBoxE5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxE5.FormattingEnabled = True
        Me.ComboBoxE5.Items.AddRange(New Object() {"- Text size -", "8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.ComboBoxE5.Location = New System.Drawing.Point(345, 50)
        Me.ComboBoxE5.Name = "ComboBoxE5"
        Me.ComboBoxE5.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxE5.TabIndex = 2
        'ComboBoxE4
        Me.ComboBoxE4.AccessibleDescription = "Watermark color"
        Me.ComboBoxE4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxE4.FormattingEnabled = True
        Me.ComboBoxE4.Location = New System.Drawing.Point(105, 50)
        Me.ComboBoxE4.Name = "ComboBoxE4"
        Me.ComboBoxE4.Size = New System.Drawing.Size(146, 21)
        Me.ComboBoxE4.TabIndex = 1
        'ColorButtonE1
        Me.ColorButtonE1.BackgroundImage = My.Resources.Resources.ColorIcon
        Me.ColorButtonE1.Location = New System.Drawing.Point(265, 20)
        Me.ColorButtonE1.Name = "ColorButtonE1"
        Me.ColorButtonE1.Size = New System.Drawing.Size(28, 28)
        Me.ColorButtonE1.TabIndex = 0
        Me.ColorButtonE1.TabStop = False
        Me.ColorButtonE1.UseVisualStyleBackColor = True
        'ComboBoxE1
        Me.ComboBoxE1.AccessibleDescription = "Watermark color"
        Me.ComboBoxE1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxE1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxE1.FormattingEnabled = True
        Me.ComboBoxE1.Items.AddRange(New Object() {"- Color -", "White", "Black", "AliceBlue", "AntiqueWhite", "Aqua", "Aquamarine", "Azure", "Beige", "Bisque", "BlanchedAlmond", "Blue", "BlueViolet", "Brown", "BurlyWood", "CadetBlue", "Chartreuse", "Chocolate", "Coral", "CornflowerBlue", "Cornsilk", "Crimson", "Cyan", "DarkBlue", "DarkCyan", "DarkGoldenrod", "DarkGray", "DarkGreen", "DarkKhaki", "DarkMagenta", "DarkOliveGreen", "DarkOrange", "DarkOrchid", "DarkRed", "DarkSalmon", "DarkSeaGreen", "DarkSlateBlue", "DarkSlateGray", "DarkTurquoise", "DarkViolet", "DeepPink", "DeepSkyBlue", "DimGray", "DodgerBlue", "Firebrick", "FloralWhite", "ForestGreen", "Fuchsia", "Gainsboro", "GhostWhite", "Gold", "Goldenrod", "Gray", "Green", "GreenYellow", "Honeydew", "HotPink", "IndianRed", "Indigo", "Ivory", "Khaki", "Lavender", "LavenderBlush", "LawnGreen", "LemonChiffon", "LightBlue", "LightCoral", "LightCyan", "LightGoldenrodYellow", "LightGray", "LightGreen", "LightPink", "LightSalmon", "LightSeaGreen", "LightSkyBlue", "LightSlateGray", "LightSteelBlue", "LightYellow", "Lime", "LimeGreen", "Linen", "Magenta", "Maroon", "MediumAquamarine", "MediumBlue", "MediumOrchid", "MediumPurple", "MediumSeaGreen", "MediumSlateBlue", "MediumSpringGreen", "MediumTurquoise", "MediumVioletRed", "MidnightBlue", "MintCream", "MistyRose", "Moccasin", "NavajoWhite", "Navy", "OldLace", "Olive", "OliveDrab", "Orange", "OrangeRed", "Orchid", "PaleGoldenrod", "PaleGreen", "PaleTurquoise", "PaleVioletRed", "PapayaWhip", "PeachPuff", "Peru", "Pink", "Plum", "PowderBlue", "Purple", "Red", "RosyBrown", "RoyalBlue", "SaddleBrown", "Salmon", "SandyBrown", "SeaGreen     ", "SeaShell", "Sienna", "Silver", "SkyBlue", "SlateBlue", "SlateGray", "Snow", "SpringGreen", "SteelBlue", "Tan", "Teal", "Thistle", "Tomato", "Turquoise", "Violet", "Wheat", "WhiteSmoke"})
        Me.ComboBoxE1.Location = New System.Drawing.Point(151, 25)
        Me.ComboBoxE1.Name = "ComboBoxE1"
        Me.ComboBoxE1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxE1.TabIndex = 1
        'ColorBoxE1
        Me.ColorBoxE1.BackColor = System.Drawing.Color.White
        Me.ColorBoxE1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorBoxE1.Location = New System.Drawing.Point(105, 25)
        Me.ColorBoxE1.Name = "ColorBoxE1"
        Me.ColorBoxE1.Size = New System.Drawing.Size(40, 23)
        Me.ColorBoxE1.TabIndex = 144
        Me.ColorBoxE1.TabStop = False
        'LabelE10
        Me.LabelE10.AutoSize = True
        Me.LabelE10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelE10.Location = New System.Drawing.Point(25, 27)
        Me.LabelE10.Name = "LabelE10"
        Me.LabelE10.Size = New System.Drawing.Size(57, 13)
        Me.LabelE10.TabIndex = 143
        Me.LabelE10.Text = "Text color:"
        'TabPage2
        Me.TabPage2.Controls.Add(Me.ShowButton1)
        Me.TabPage2.Controls.Add(Me.SystemPath1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(432, 349)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "System"
        Me.TabPage2.UseVisualStyleBackColor = True
        'ShowButton1
        Me.ShowButton1.Location = New System.Drawing.Point(90, 45)
        Me.ShowButton1.Name = "ShowButton1"
        Me.ShowButton1.Size = New System.Drawing.Size(60, 23)
        Me.ShowButton1.TabIndex = 2
        Me.ShowButton1.Text = "Show"
        Me.ShowButton1.UseVisualStyleBackColor = True
        'SystemPath1
        Me.SystemPath1.Location = New System.Drawing.Point(90, 20)
        Me.SystemPath1.Name = "SystemPath1"
        Me.SystemPath1.ReadOnly = True
        Me.SystemPath1.Size = New System.Drawing.Size(320, 20)
        Me.SystemPath1.TabIndex = 1
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "System file: "
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(454, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem.Text = "File"
        'QuitToolStripMenuItem
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.QuitToolStripMenuItem.Text = "Exit"
        'EditToolStripMenuItem
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        'UndoToolStripMenuItem
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        'CutToolStripMenuItem
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        'CopyToolStripMenuItem
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        'PasteToolStripMenuItem
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        'SelectAllToolStripMenuItem
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        'Timer0
        Me.Timer0.Enabled = True
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 148)
        'UndoToolStripMenuItem1
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        'RedoToolStripMenuItem
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(121, 6)
        'CutToolStripMenuItem1
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        'CopyToolStripMenuItem1
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        'PasteToolStripMenuItem1
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(121, 6)
        'SelectAllToolStripMenuItem1
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        'TimerA1
        Me.TimerA1.Enabled = True
        Me.TimerA1.Interval = 2000
        'TimerE1
        Me.TimerE1.Enabled = True
        Me.TimerE1.Interval = 2000
        'Preferences1
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 455)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Preferences1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences1"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBoxA2.ResumeLayout(False)
        Me.GroupBoxA2.PerformLayout()
        Me.GroupBoxA1.ResumeLayout(False)
        Me.GroupBoxA1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBoxB1.ResumeLayout(False)
        Me.GroupBoxB1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.NumericUpDownC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxC1.ResumeLayout(False)
        Me.GroupBoxC1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBoxD1.ResumeLayout(False)
        Me.GroupBoxD1.PerformLayout()
        CType(Me.ColorBoxD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBoxE1.ResumeLayout(False)
        Me.GroupBoxE1.PerformLayout()
        CType(Me.ColorBoxE1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
