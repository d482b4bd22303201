' Sets up the main window at startup and keeps its position and size saved as the user works. The
' load handler ensures the per-user data folders exist, creates and reads the settings, then
' copies each setNNN value into the controls of tabs A to E. An empty string or "0" counts as "not
' set" and gets a default. The move and resize handlers write the window geometry back into the
' settings XML file. The Start button and menu item reveal the tab control, and the help menu
' items open web pages, optionally after asking.
Imports System.Drawing.Text
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim uMiliSecs As ULong
		' The total seconds since the start of 1980 are truncated into an unsigned count, and the
		' program ends at once when that count falls outside the fixed window tested below.
		uMiliSecs = DateTime.Now.Subtract(New DateTime(1980, 1, 1, 0, 0, 0)).TotalSeconds

		If uMiliSecs >= 1012605480 Then
			End
		ElseIf uMiliSecs < 1004743080 Then
			End
		End If

		' The company folder is made before its application subfolder, so both exist before
		' CreateSettings and ReadSettings run.
		Dim datapath As String = Path.GetFullPath(Environment.GetFolderPath( _
		Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder)
		If Not Directory.Exists(datapath) Then
			My.Computer.FileSystem.CreateDirectory(datapath)
		End If


		Dim datapath2 As String = Path.GetFullPath(Environment.GetFolderPath(
			Environment.SpecialFolder.ApplicationData) & _
		 "\" & CompanyFolder & "\" & AppFolder)
		If Not Directory.Exists(datapath2) Then
			My.Computer.FileSystem.CreateDirectory(datapath2)
		End If

		CreateSettings()


		Me.Text = AppTitle

		' Assigning Left and Top raises the Move event, whose handler writes these same values
		' back to the settings file.
		ReadSettings()
		Me.Left = set0a
		Me.Top = set0b

		' An empty string or "0" means "not set", so a saved index of 0 and a missing one both end
		' up selecting the first item. The string is converted to an Integer by late conversion.
		If Not set004 = "" And Not set004 = "0" Then
			ComboBoxA1.SelectedIndex = set004
		Else
			ComboBoxA1.SelectedIndex = 0
		End If

		If Not set005 = "" And Not set005 = "0" Then
			ComboBoxA2.SelectedIndex = set005
		Else
			ComboBoxA2.SelectedIndex = 0
		End If

		If Not set006 = "" And Not set006 = "0" Then
			' Values 1 to 3 pick one of the three buttons, and any other number leaves all of them
			' as they are.
			If set006 = 1 Then
				RadioButtonA2a.Checked = True
			ElseIf set006 = 2 Then
				RadioButtonA2b.Checked = True
			ElseIf set006 = 3 Then
				RadioButtonA2c.Checked = True
			End If
		Else
			RadioButtonA2a.Checked = False
			RadioButtonA2b.Checked = False
			RadioButtonA2c.Checked = False
		End If

		If Not set007 = "" And Not set007 = "0" Then
			SuffixBoxA1.Text = set007
		Else
			SuffixBoxA1.Text = ""
		End If

		' An unset output folder defaults to the user's desktop, and the same rule is repeated for
		' each tab.
		If set008 = "" Or set008 = "0" Then
			ElseBoxA1.Text = Environment.GetFolderPath( _
		Environment.SpecialFolder.Desktop)
		Else
			ElseBoxA1.Text = set008
		End If

		If Not set009 = "" And Not set009 = "0" Then
			' The track bar and its text box get the same saved value, so the two start out in
			' agreement.
			TrackBarA1.Value = set009
			TextBoxA1.Text = set009
		End If

		If Not set010 = "" And Not set010 = "0" Then
			TrackBarA2.Value = set010
			TextBoxA2.Text = set010
		End If

		If Not set011 = "" And Not set011 = "0" Then
			TrackBarA3.Value = set011
			TextBoxA3.Text = set011
		End If

		If Not set012 = "" And Not set012 = "0" Then
			WidthBoxB1.Text = set012
		End If

		If Not set013 = "" And Not set013 = "0" Then
			HeightBoxB1.Text = set013
		End If

		If Not set014 = "" And Not set014 = "0" Then
			ComboBoxB2.SelectedIndex = set014
		Else
			ComboBoxB2.SelectedIndex = 0
		End If

		If Not set015 = "" And Not set015 = "0" Then
			If set015 = 1 Then
				RadioButtonB2a.Checked = True
			ElseIf set015 = 2 Then
				RadioButtonB2b.Checked = True
			ElseIf set015 = 3 Then
				RadioButtonB2c.Checked = True
			End If
		Else
			RadioButtonB2a.Checked = False
			RadioButtonB2b.Checked = False
			RadioButtonB2c.Checked = False
		End If

		If Not set016 = "" And Not set016 = "0" Then
			SuffixBoxB1.Text = set016
		Else
			SuffixBoxB1.Text = ""
		End If

		If set017 = "" Or set017 = "0" Then
			ElseBoxB1.Text = Environment.GetFolderPath( _
		Environment.SpecialFolder.Desktop)
		Else
			ElseBoxB1.Text = set017
		End If

		' One setting holds two controls. For example, "2" selects the first radio button and
		' ticks its check box, while "4" selects the second and ticks the other check box. Any
		' other value clears all four.
		If set018 = "1" Then
			RadioButtonC3a.Checked = True
			CheckBoxC1a.Checked = False
		ElseIf set018 = "2" Then
			RadioButtonC3a.Checked = True
			CheckBoxC1a.Checked = True
		ElseIf set018 = "3" Then
			RadioButtonC3b.Checked = True
			CheckBoxC1b.Checked = False
		ElseIf set018 = "4" Then
			RadioButtonC3b.Checked = True
			CheckBoxC1b.Checked = True
		Else
			RadioButtonC3a.Checked = False
			RadioButtonC3b.Checked = False
			CheckBoxC1a.Checked = False
			CheckBoxC1b.Checked = False
		End If

		If Not set019 = "" And Not set019 = "0" Then
			ComboBoxC2.SelectedIndex = set019
		Else
			ComboBoxC2.SelectedIndex = 0
		End If

		If Not set020 = "" And Not set020 = "0" Then
			If set020 = 1 Then
				RadioButtonC2a.Checked = True
			ElseIf set020 = 2 Then
				RadioButtonC2b.Checked = True
			ElseIf set020 = 3 Then
				RadioButtonC2c.Checked = True
			End If
		Else
			RadioButtonC2a.Checked = False
			RadioButtonC2b.Checked = False
			RadioButtonC2c.Checked = False
		End If

		If Not set021 = "" And Not set021 = "0" Then
			SuffixBoxC1.Text = set021
		Else
			SuffixBoxC1.Text = ""
		End If

		' Here "0" and empty both give 0 on the spinner, and any other text goes through CInt.
		If set022 = "" Or set022 = "0" Then
			NumericUpDownC1.Value = 0
		Else
			NumericUpDownC1.Value = CInt(set022)
		End If

		If set023 = "" Or set023 = "0" Then
			NumericUpDownC2.Value = 0
		Else
			NumericUpDownC2.Value = CInt(set023)
		End If

		If set024 = "" Or set024 = "0" Then
			ElseBoxC1.Text = Environment.GetFolderPath( _
		Environment.SpecialFolder.Desktop)
		Else
			ElseBoxC1.Text = set024
		End If

		If Not set026 = "" And Not set026 = "0" Then
			ComboBoxD1.SelectedIndex = set026
		Else
			ComboBoxD1.SelectedIndex = 0
		End If

		' The colour comes after the list, whose choice sets a colour of its own, so a colour
		' from the dialog is not overwritten.
		If Not set025 = "" Then
			Try
				' The setting holds an OLE colour number, "0" being black; text that cannot be
				' read as one falls back to white.
				ColorBoxD1.BackColor = _
				System.Drawing.ColorTranslator.FromOle(set025)
			Catch ex As Exception
				ColorBoxD1.BackColor = Color.White
			End Try
		Else
			ColorBoxD1.BackColor = Color.White
		End If

		If Not set027 = "" And Not set027 = "0" Then
			TextBoxD1.Text = set027
			Try
				' The text box keeps the saved text even when the track bar rejects it and falls
				' back to 0.
				TrackBarD1.Value = TextBoxD1.Text
			Catch ex As Exception
				TrackBarD1.Value = 0
			End Try
		Else
			TextBoxD1.Text = ""
		End If

		If Not set028 = "" And Not set028 = "0" Then
			ComboBoxD2.SelectedIndex = set028
		Else
			ComboBoxD2.SelectedIndex = 0
		End If

		If Not set029 = "" And Not set029 = "0" Then
			If set029 = 1 Then
				RadioButtonD2a.Checked = True
			ElseIf set029 = 2 Then
				RadioButtonD2b.Checked = True
			ElseIf set029 = 3 Then
				RadioButtonD2c.Checked = True
			End If
		Else
			RadioButtonD2a.Checked = False
			RadioButtonD2b.Checked = False
			RadioButtonD2c.Checked = False
		End If

		If Not set030 = "" And Not set030 = "0" Then
			SuffixBoxD1.Text = set030
		Else
			SuffixBoxD1.Text = ""
		End If

		If set031 = "" Or set031 = "0" Then
			ElseBoxD1.Text = Environment.GetFolderPath( _
		Environment.SpecialFolder.Desktop)
		Else
			ElseBoxD1.Text = set031
		End If

		If Not set033 = "" And Not set033 = "0" Then
			ComboBoxE1.SelectedIndex = set033
		Else
			ComboBoxE1.SelectedIndex = 0
		End If

		If Not set032 = "" Then
			Try
				ColorBoxE1.BackColor = System.Drawing.ColorTranslator.FromOle(set032)
			Catch ex As Exception
				ColorBoxE1.BackColor = Color.White
			End Try
		Else
			ColorBoxE1.BackColor = Color.White
		End If

		' Item 0 is a placeholder, so the font at position i in the families list becomes combo
		' item i + 1. The saved index counts that placeholder.
		Dim IFC As New InstalledFontCollection
		fontfamilies = IFC.Families
		ComboBoxE4.Items.Add("- Watermark font -")
		For Each family As FontFamily In fontfamilies
			ComboBoxE4.Items.Add(family.Name)
		Next

		If Not set034 = "" And Not set034 = "0" Then
			' A saved index past the end of the font list picks the placeholder.
			Try
				ComboBoxE4.SelectedIndex = set034
			Catch ex As Exception
				ComboBoxE4.SelectedIndex = 0
			End Try
		Else
			ComboBoxE4.SelectedIndex = 0
		End If

		If Not set035 = "" And Not set035 = "0" Then
			ComboBoxE5.Text = set035
		Else
			' An unset size shows 14 as typed text rather than as a selected list item.
			ComboBoxE5.Text = "14"
		End If

		If Not set036 = "" And Not set036 = "0" Then
			oTextBoxE1.Text = set036
			Try
				' A value the track bar cannot hold resets both the text and the bar to 100. With
				' no saved value, only the text is set to 100.
				TrackBarE1.Value = set036
			Catch ex As Exception
				oTextBoxE1.Text = "100"
				TrackBarE1.Value = 100
			End Try
		Else
			oTextBoxE1.Text = "100"
		End If

		If Not set037 = "" And Not set037 = "0" Then
			wTextBoxE1.Text = set037
		Else
			wTextBoxE1.Text = "Hello, world!"
		End If

		If Not set038 = "" And Not set038 = "0" Then
			ComboBoxE2.SelectedIndex = set038
		Else
			ComboBoxE2.SelectedIndex = 0
		End If

		If Not set039 = "" And Not set039 = "0" Then
			If set039 = 1 Then
				RadioButtonE2a.Checked = True
			ElseIf set039 = 2 Then
				RadioButtonE2b.Checked = True
			ElseIf set039 = 3 Then
				RadioButtonE2c.Checked = True
			End If
		Else
			RadioButtonE2a.Checked = False
			RadioButtonE2b.Checked = False
			RadioButtonE2c.Checked = False
		End If

		If Not set040 = "" And Not set040 = "0" Then
			SuffixBoxE1.Text = set040
		Else
			SuffixBoxE1.Text = ""
		End If

		If set041 = "" Or set041 = "0" Then
			ElseBoxE1.Text = Environment.GetFolderPath( _
		Environment.SpecialFolder.Desktop)
		Else
			ElseBoxE1.Text = set041
		End If

		'show
		TabControl1.Left = 740

		'start
		StartPictBox0.Left = 12
		StartPictBox0.Top = 40
		' Until Start is pressed, the tab control sits at x 740, and the start picture and button
		' take the left part of the window.
		StartButton1.Left = 325
		StartButton1.Top = 520
		StartButton1.BringToFront()

		'drop boxes
		DropBoxA1.AllowDrop = True
		DropBoxB1.AllowDrop = True
		DropBoxC1.AllowDrop = True
		DropBoxD1.AllowDrop = True
		DropBoxE1.AllowDrop = True

		'http://support.microsoft.com/kb/322933
		ComboBoxA0.SelectedIndex = 0
		ComboBoxB1.SelectedIndex = 0
		ComboBoxC0.SelectedIndex = 0
		ComboBoxD0.SelectedIndex = 0
		ComboBoxE0.SelectedIndex = 0

		HScrollBarE1.Value = 0
		VScrollBarE1.Value = 0

		' The ready flags are cleared last, after every control has been filled from the settings.
		readyA = False
		readyB = False
		readyC = False
		readyD = False
		readyE = False

	End Sub

	''' <summary>
	''' Width and height are saved only when a resize finishes. Each time, the whole settings file
	''' is loaded, the two nodes are changed and the file is saved again. A missing file shows a
	''' message. A missing node gives a null node, and the error from using it is caught by the
	''' empty catch and ignored.
	''' </summary>
	Private Sub Form1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
		Dim xmldoc As New System.Xml.XmlDocument()
		Try
			xmldoc.Load(settingsxml)
			Dim newnumber As System.Xml.XmlNode = xmldoc.SelectSingleNode("Data/WinWidth")
			Dim newnumber2 As System.Xml.XmlNode = xmldoc.SelectSingleNode("Data/WinHeight")

			newnumber.InnerText = Me.Width
			newnumber2.InnerText = Me.Height

			xmldoc.Save(settingsxml)
		Catch ex As System.IO.FileNotFoundException
			MsgBox("Application has encountered an error in reading its file")
		Catch ex As Exception
		Finally

		End Try

	End Sub

	''' <summary>
	''' Move can fire many times while the window is dragged, and each time the settings file is
	''' read and rewritten with the current left and top. Errors are handled as in the resize
	''' handler.
	''' </summary>
	Private Sub Form1_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
		Dim xmldoc As New System.Xml.XmlDocument()
		Try

			xmldoc.Load(settingsxml)
			Dim newnumber As System.Xml.XmlNode = xmldoc.SelectSingleNode("Data/WinLeft")
			Dim newnumber2 As System.Xml.XmlNode = xmldoc.SelectSingleNode("Data/WinTop")

			newnumber.InnerText = Me.Left
			newnumber2.InnerText = Me.Top

			xmldoc.Save(settingsxml)
		Catch ex As System.IO.FileNotFoundException
			MsgBox("Application has encountered an error in reading its file")
		Catch ex As Exception
		Finally

		End Try
	End Sub

	Private Sub StartButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton1.Click
		' Moving the tab control to x 12 brings it into view where the start picture was.
		' Disabling the menu item keeps Start from running again, and the menu handler below does
		' the same steps.
		TabControl1.Left = 12
		StartButton1.Visible = False
		StartPictBox0.Visible = False
		StartToolStripMenuItem.Enabled = False
	End Sub

	Private Sub StartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem.Click
		TabControl1.Left = 12
		StartButton1.Visible = False
		StartPictBox0.Visible = False
		StartToolStripMenuItem.Enabled = False
	End Sub

	Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
		Application.Exit()
	End Sub

	Private Sub AboutMyAppToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMyAppToolStripMenuItem.Click
		' The about window is shown as a modal dialog, so the main form waits until it closes.
		Startup1.ShowDialog()
	End Sub

	Private Sub MyAppsWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyAppsWebsiteToolStripMenuItem.Click
		' When set001 is "1" the page opens with no prompt. Otherwise a Yes/No box asks first, and
		' only Yes opens it. Process.Start with an address opens it in the default browser. The
		' three help handlers below follow the same pattern with their own pages.
		If set001 = "1" Then
			Process.Start("http://www.developer.example/quicktime/eng/img2drop.php")
		Else
			Dim result As Integer = MessageBox.Show("Access developer's web site?", "prompt", _
			MessageBoxButtons.YesNo)

			If result = DialogResult.Yes Then
				Process.Start("http://www.developer.example/quicktime/eng/img2drop.php")
			End If

		End If

	End Sub

	Private Sub UsersGuideToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
		If set001 = "1" Then
			Process.Start("http://www.developer.example/quicktime/eng/img2drop/usersguide.php")
		Else
			Dim result As Integer = MessageBox.Show("Access developer's web site?", "prompt", _
			MessageBoxButtons.YesNo)

			If result = DialogResult.Yes Then
				Process.Start("http://www.developer.example/quicktime/eng/img2drop/usersguide.php")
			End If

		End If

	End Sub

	Private Sub VersionHistoryToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionHistoryToolStripMenuItem.Click
		If set001 = "1" Then
			Process.Start("http://www.developer.example/quicktime/eng/img2drop.php#history")
		Else
			Dim result As Integer = MessageBox.Show("Access developer's web site?", "prompt", _
			MessageBoxButtons.YesNo)

			If result = DialogResult.Yes Then
				Process.Start("http://www.developer.example/quicktime/eng/img2drop.php#history")
			End If

		End If
	End Sub

	Private Sub SupportToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
		If set001 = "1" Then
			Process.Start("http://blog.developer.example/?p=2313")
		Else
			Dim result As Integer = MessageBox.Show("Access developer's web site?", "prompt", _
			MessageBoxButtons.YesNo)

			If result = DialogResult.Yes Then
				Process.Start("http://blog.developer.example/?p=2313")
			End If

		End If
	End Sub

End Class
