Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TrackBarE1 As System.Windows.Forms.TrackBar
    Friend WithEvents TimerD1 As System.Windows.Forms.Timer
    Friend WithEvents TimerE1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents oTextBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxE2 As System.Windows.Forms.GroupBox
    Friend WithEvents JPEGBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents ReadyBoxE1 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBarE10 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelE24 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxE2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelE22 As System.Windows.Forms.Label
    Friend WithEvents LabelE23 As System.Windows.Forms.Label
    Friend WithEvents SelectButtonE1 As System.Windows.Forms.Button
    Friend WithEvents SuffixBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonE2c As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonE2b As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonE2a As System.Windows.Forms.RadioButton
    Friend WithEvents LabelE21 As System.Windows.Forms.Label
    Friend WithEvents LabelE20 As System.Windows.Forms.Label
    Friend WithEvents DropBoxE1 As System.Windows.Forms.PictureBox
    Friend WithEvents ElseBoxE1 As System.Windows.Forms.TextBox
    Friend WithEvents TimerT0 As System.Windows.Forms.Timer
    Friend WithEvents TimerE2 As System.Windows.Forms.Timer
    Friend WithEvents StartPictBox0 As System.Windows.Forms.PictureBox
    Friend WithEvents StartButton1 As System.Windows.Forms.Button
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
End Class
