<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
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
        Me.GroupBoxF2 = New System.Windows.Forms.GroupBox()
        Me.JPEGBoxF1 = New System.Windows.Forms.TextBox()
        Me.TrackBarF10 = New System.Windows.Forms.TrackBar()
        Me.LabelF24 = New System.Windows.Forms.Label()
        Me.ComboBoxF2 = New System.Windows.Forms.ComboBox()
        Me.LabelF22 = New System.Windows.Forms.Label()
        Me.LabelF23 = New System.Windows.Forms.Label()
        Me.SelectButtonF1 = New System.Windows.Forms.Button()
        Me.SuffixBoxF1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonF2c = New System.Windows.Forms.RadioButton()
        Me.RadioButtonF2b = New System.Windows.Forms.RadioButton()
        Me.RadioButtonF2a = New System.Windows.Forms.RadioButton()
        Me.LabelF21 = New System.Windows.Forms.Label()
        Me.LabelF20 = New System.Windows.Forms.Label()
        Me.ElseBoxF1 = New System.Windows.Forms.TextBox()
        Me.ReadyBoxF1 = New System.Windows.Forms.PictureBox()
        Me.DropBoxE1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBoxF2.SuspendLayout()
        CType(Me.TrackBarF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadyBoxF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DropBoxE1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(739, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem.Text = "File"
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
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem})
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
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'Timer0
        '
        Me.Timer0.Enabled = True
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
        'GroupBoxF2
        '
        Me.GroupBoxF2.Controls.Add(Me.JPEGBoxF1)
        Me.GroupBoxF2.Controls.Add(Me.ReadyBoxF1)
        Me.GroupBoxF2.Controls.Add(Me.TrackBarF10)
        Me.GroupBoxF2.Controls.Add(Me.LabelF24)
        Me.GroupBoxF2.Controls.Add(Me.ComboBoxF2)
        Me.GroupBoxF2.Controls.Add(Me.LabelF22)
        Me.GroupBoxF2.Controls.Add(Me.LabelF23)
        Me.GroupBoxF2.Controls.Add(Me.SelectButtonF1)
        Me.GroupBoxF2.Controls.Add(Me.SuffixBoxF1)
        Me.GroupBoxF2.Controls.Add(Me.RadioButtonF2c)
        Me.GroupBoxF2.Controls.Add(Me.RadioButtonF2b)
        Me.GroupBoxF2.Controls.Add(Me.RadioButtonF2a)
        Me.GroupBoxF2.Controls.Add(Me.LabelF21)
        Me.GroupBoxF2.Controls.Add(Me.LabelF20)
        Me.GroupBoxF2.Controls.Add(Me.DropBoxE1)
        Me.GroupBoxF2.Controls.Add(Me.ElseBoxF1)
        Me.GroupBoxF2.Location = New System.Drawing.Point(30, 335)
        Me.GroupBoxF2.Name = "GroupBoxF2"
        Me.GroupBoxF2.Size = New System.Drawing.Size(632, 200)
        Me.GroupBoxF2.TabIndex = 7
        Me.GroupBoxF2.TabStop = False
        Me.GroupBoxF2.Text = "Export settings"
        '
        'JPEGBoxF1
        '
        Me.JPEGBoxF1.Location = New System.Drawing.Point(567, 165)
        Me.JPEGBoxF1.Name = "JPEGBoxF1"
        Me.JPEGBoxF1.Size = New System.Drawing.Size(30, 20)
        Me.JPEGBoxF1.TabIndex = 18
        Me.JPEGBoxF1.Text = "0"
        Me.JPEGBoxF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JPEGBoxF1.Visible = False
        '
        'TrackBarF10
        '
        Me.TrackBarF10.AutoSize = False
        Me.TrackBarF10.BackColor = System.Drawing.Color.White
        Me.TrackBarF10.Location = New System.Drawing.Point(477, 133)
        Me.TrackBarF10.Maximum = 99
        Me.TrackBarF10.Minimum = 10
        Me.TrackBarF10.Name = "TrackBarF10"
        Me.TrackBarF10.Size = New System.Drawing.Size(130, 30)
        Me.TrackBarF10.TabIndex = 17
        Me.TrackBarF10.TickFrequency = 10
        Me.TrackBarF10.Value = 10
        Me.TrackBarF10.Visible = False
        '
        'LabelF24
        '
        Me.LabelF24.AutoSize = True
        Me.LabelF24.ForeColor = System.Drawing.Color.Red
        Me.LabelF24.Location = New System.Drawing.Point(311, 165)
        Me.LabelF24.Name = "LabelF24"
        Me.LabelF24.Size = New System.Drawing.Size(210, 13)
        Me.LabelF24.TabIndex = 9
        Me.LabelF24.Text = "One or more illegal characters are detected"
        Me.LabelF24.Visible = False
        '
        'ComboBoxF2
        '
        Me.ComboBoxF2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxF2.FormattingEnabled = True
        Me.ComboBoxF2.Items.AddRange(New Object() {"- Select one -", "BMP", "JPEG", "PNG", "TIFF"})
        Me.ComboBoxF2.Location = New System.Drawing.Point(360, 137)
        Me.ComboBoxF2.Name = "ComboBoxF2"
        Me.ComboBoxF2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxF2.TabIndex = 14
        '
        'LabelF22
        '
        Me.LabelF22.AutoSize = True
        Me.LabelF22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelF22.Location = New System.Drawing.Point(357, 115)
        Me.LabelF22.Name = "LabelF22"
        Me.LabelF22.Size = New System.Drawing.Size(69, 13)
        Me.LabelF22.TabIndex = 7
        Me.LabelF22.Text = "Export format"
        '
        'LabelF23
        '
        Me.LabelF23.AutoSize = True
        Me.LabelF23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelF23.Location = New System.Drawing.Point(220, 165)
        Me.LabelF23.Name = "LabelF23"
        Me.LabelF23.Size = New System.Drawing.Size(75, 13)
        Me.LabelF23.TabIndex = 6
        Me.LabelF23.Text = "No overwriting"
        Me.LabelF23.Visible = False
        '
        'SelectButtonF1
        '
        Me.SelectButtonF1.Location = New System.Drawing.Point(540, 77)
        Me.SelectButtonF1.Name = "SelectButtonF1"
        Me.SelectButtonF1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonF1.TabIndex = 0
        Me.SelectButtonF1.TabStop = False
        Me.SelectButtonF1.Text = "Select"
        Me.SelectButtonF1.UseVisualStyleBackColor = True
        '
        'SuffixBoxF1
        '
        Me.SuffixBoxF1.Location = New System.Drawing.Point(220, 140)
        Me.SuffixBoxF1.Name = "SuffixBoxF1"
        Me.SuffixBoxF1.Size = New System.Drawing.Size(120, 20)
        Me.SuffixBoxF1.TabIndex = 13
        '
        'RadioButtonF2c
        '
        Me.RadioButtonF2c.AutoSize = True
        Me.RadioButtonF2c.Location = New System.Drawing.Point(220, 80)
        Me.RadioButtonF2c.Name = "RadioButtonF2c"
        Me.RadioButtonF2c.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonF2c.TabIndex = 12
        Me.RadioButtonF2c.Text = "Same as file"
        Me.RadioButtonF2c.UseVisualStyleBackColor = True
        '
        'RadioButtonF2b
        '
        Me.RadioButtonF2b.AutoSize = True
        Me.RadioButtonF2b.Location = New System.Drawing.Point(300, 55)
        Me.RadioButtonF2b.Name = "RadioButtonF2b"
        Me.RadioButtonF2b.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonF2b.TabIndex = 11
        Me.RadioButtonF2b.Text = "Else"
        Me.RadioButtonF2b.UseVisualStyleBackColor = True
        '
        'RadioButtonF2a
        '
        Me.RadioButtonF2a.AutoSize = True
        Me.RadioButtonF2a.Location = New System.Drawing.Point(220, 55)
        Me.RadioButtonF2a.Name = "RadioButtonF2a"
        Me.RadioButtonF2a.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonF2a.TabIndex = 10
        Me.RadioButtonF2a.Text = "Desktop"
        Me.RadioButtonF2a.UseVisualStyleBackColor = True
        '
        'LabelF21
        '
        Me.LabelF21.AutoSize = True
        Me.LabelF21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelF21.Location = New System.Drawing.Point(200, 115)
        Me.LabelF21.Name = "LabelF21"
        Me.LabelF21.Size = New System.Drawing.Size(62, 13)
        Me.LabelF21.TabIndex = 2
        Me.LabelF21.Text = "Name suffix"
        '
        'LabelF20
        '
        Me.LabelF20.AutoSize = True
        Me.LabelF20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelF20.Location = New System.Drawing.Point(200, 30)
        Me.LabelF20.Name = "LabelF20"
        Me.LabelF20.Size = New System.Drawing.Size(60, 13)
        Me.LabelF20.TabIndex = 2
        Me.LabelF20.Text = "Destination"
        '
        'ElseBoxF1
        '
        Me.ElseBoxF1.Enabled = False
        Me.ElseBoxF1.Location = New System.Drawing.Point(360, 54)
        Me.ElseBoxF1.Name = "ElseBoxF1"
        Me.ElseBoxF1.ReadOnly = True
        Me.ElseBoxF1.Size = New System.Drawing.Size(240, 20)
        Me.ElseBoxF1.TabIndex = 0
        Me.ElseBoxF1.TabStop = False
        '
        'ReadyBoxF1
        '
        Me.ReadyBoxF1.Image = My.Resources.Resources.ready0
        Me.ReadyBoxF1.Location = New System.Drawing.Point(35, 159)
        Me.ReadyBoxF1.Name = "ReadyBoxF1"
        Me.ReadyBoxF1.Size = New System.Drawing.Size(118, 26)
        Me.ReadyBoxF1.TabIndex = 2
        Me.ReadyBoxF1.TabStop = False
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
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(739, 599)
        Me.Controls.Add(Me.GroupBoxF2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBoxF2.ResumeLayout(False)
        Me.GroupBoxF2.PerformLayout()
        CType(Me.TrackBarF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadyBoxF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DropBoxE1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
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
    Friend WithEvents GroupBoxF2 As System.Windows.Forms.GroupBox
    Friend WithEvents ReadyBoxF1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelF24 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxF2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelF22 As System.Windows.Forms.Label
    Friend WithEvents LabelF23 As System.Windows.Forms.Label
    Friend WithEvents SelectButtonF1 As System.Windows.Forms.Button
    Friend WithEvents SuffixBoxF1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonF2c As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonF2b As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonF2a As System.Windows.Forms.RadioButton
    Friend WithEvents LabelF21 As System.Windows.Forms.Label
    Friend WithEvents LabelF20 As System.Windows.Forms.Label
    Friend WithEvents DropBoxE1 As System.Windows.Forms.PictureBox
    Friend WithEvents ElseBoxF1 As System.Windows.Forms.TextBox
    Friend WithEvents JPEGBoxF1 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBarF10 As System.Windows.Forms.TrackBar
End Class
