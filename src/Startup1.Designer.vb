<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Startup1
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
        Me.TitleLabel1 = New System.Windows.Forms.Label()
        Me.VersionLabel1 = New System.Windows.Forms.Label()
        Me.CopyrightLabel1 = New System.Windows.Forms.Label()
        Me.DescriptionLabel1 = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TitleLabel1
        '
        Me.TitleLabel1.AutoSize = True
        Me.TitleLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel1.Location = New System.Drawing.Point(12, 12)
        Me.TitleLabel1.Name = "TitleLabel1"
        Me.TitleLabel1.TabIndex = 0
        '
        'VersionLabel1
        '
        Me.VersionLabel1.AutoSize = True
        Me.VersionLabel1.Location = New System.Drawing.Point(12, 40)
        Me.VersionLabel1.Name = "VersionLabel1"
        Me.VersionLabel1.TabIndex = 1
        '
        'CopyrightLabel1
        '
        Me.CopyrightLabel1.AutoSize = True
        Me.CopyrightLabel1.Location = New System.Drawing.Point(12, 60)
        Me.CopyrightLabel1.Name = "CopyrightLabel1"
        Me.CopyrightLabel1.TabIndex = 2
        '
        'DescriptionLabel1
        '
        Me.DescriptionLabel1.Location = New System.Drawing.Point(12, 88)
        Me.DescriptionLabel1.Name = "DescriptionLabel1"
        Me.DescriptionLabel1.Size = New System.Drawing.Size(336, 80)
        Me.DescriptionLabel1.TabIndex = 3
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(273, 176)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Startup1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 211)
        Me.Controls.Add(Me.TitleLabel1)
        Me.Controls.Add(Me.VersionLabel1)
        Me.Controls.Add(Me.CopyrightLabel1)
        Me.Controls.Add(Me.DescriptionLabel1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Startup1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel1 As System.Windows.Forms.Label
    Friend WithEvents VersionLabel1 As System.Windows.Forms.Label
    Friend WithEvents CopyrightLabel1 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
