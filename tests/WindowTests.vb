Imports System.Reflection

''' <summary>
''' Each Fact hands its body to Run, so it executes on Ui's single STA worker thread. All tests
''' share Form1's default instance, its settings globals and the one settings folder. For that
''' reason each test first puts into place what it relies on, through Settle, OpenPreferences or by
''' deleting the settings file.
''' </summary>
Public Class WindowTests

    ''' <summary>
    ''' Goes through My.Forms on every read, so a Preferences window that a test closed is replaced
    ''' by a fresh default instance the next time it is used.
    ''' </summary>
    Private ReadOnly Property Preferences As Global.Img2Drop.Preferences1
        Get
            Return Global.Img2Drop.My.MyProject.Forms.Preferences1
        End Get
    End Property

    ''' <summary>Opens Preferences as Help > Preferences does, after filling the font list as Form1_Load would.</summary>
    Private Sub OpenPreferences()
        Settle()
        ' Form1_Load never runs in these tests, so without this line the font list that
        ' Preferences reads would stay unset.
        Main.fontfamilies = New Drawing.Text.InstalledFontCollection().Families
        Main.PreferencesToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub PreferencesShowTheDefaultsAndOkSavesThem()
        Run(Sub()
                ' With this box blanked, the test expects Preferences to open level with Form1's
                ' top rather than at a stored position.
                Main.FormPLBox1.Text = ""
                OpenPreferences()
                Assert.True(Preferences.Visible)
                Assert.Equal(Main.Top, Preferences.Top)
                Assert.Equal(Desktop, Preferences.PathBoxA1.Text)
                Assert.Equal("14", Preferences.ComboBoxE5.Text)

                Preferences.CheckBox01.Checked = True
                Preferences.ComboBoxA3.SelectedIndex = 3
                Preferences.SuffixBoxA1.Text = "_small"
                Preferences.ComboBoxD1.SelectedIndex = 11
                Preferences.NumericUpDownC1.Value = 12
                ' ChrW(8) is Backspace. Both key handlers must let it through (Handled stays
                ' False) and must refuse the letter "x" (Handled becomes True).
                For Each key As Char In {ChrW(8), "x"c}
                    Dim typed As New KeyPressEventArgs(key)
                    Raise(Preferences, "TextBoxD1_KeyPress", typed)
                    Raise(Preferences, "ComboBoxE5_KeyPress", typed)
                    Assert.Equal(key = "x"c, typed.Handled)
                Next
                ' The OK handler writes the settings and closes the window, so no Preferences1 may
                ' remain in Application.OpenForms afterwards.
                Raise(Preferences, "OK_Button_Click")
                Assert.False(Application.OpenForms.OfType(Of Global.Img2Drop.Preferences1)().Any())

                Dim doc As New Xml.XmlDocument()
                doc.Load(Main.settingsxml)
                ' The test expects index 11 of ComboBoxD1 to be stored as Color.Blue in OLE
                ' integer form, which here is the decimal text of ColorTranslator.ToOle.
                Dim blue As String = CStr(ColorTranslator.ToOle(Color.Blue))
                Assert.Equal({"1", "3", "_small", "12", blue}, {"Set01", "Set06", "Set07", "Set22", "Set25"}.Select(Function(n) doc.SelectSingleNode("Data/" & n).InnerText))
                ' The same five values must reach both Settings.xml on disk and the in-memory
                ' globals, so a failure shows which of the two was not updated.
                Assert.Equal({"1", "3", "_small", "12", blue}, {set001, set006, set007, set022, set025})
                ' Deleting the file means the next Settle writes fresh defaults instead of this
                ' test's choices.
                IO.File.Delete(Main.settingsxml)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreferencesBringBackADialogColourAndAFontPastTheList()
        Run(Sub()
                Dim file As String = Path.Combine(SettingsFolder, "Settings.xml")
                ' Without a settings file, Settle writes the defaults, which give white to both
                ' colour boxes.
                If IO.File.Exists(file) Then IO.File.Delete(file)
                OpenPreferences()
                Assert.Equal(Color.White.ToArgb(), Preferences.ColorBoxD1.BackColor.ToArgb())
                Assert.Equal(Color.White.ToArgb(), Preferences.ColorBoxE1.BackColor.ToArgb())
                Preferences.ComboBoxD1.SelectedIndex = 11
                ' These black colours are set after the combo choice, so the saved settings must
                ' keep the colours picked directly on the boxes.
                Preferences.ColorBoxD1.BackColor = Color.Black
                Preferences.ColorBoxE1.BackColor = Color.Black
                Raise(Preferences, "OK_Button_Click")

                Dim doc As New Xml.XmlDocument()
                doc.Load(Main.settingsxml)
                ' Points Set34 five entries past the end of the installed font list. Reopening
                ' must then show no message and fall back to the first font, index 0.
                doc.SelectSingleNode("Data/Set34").InnerText = CStr(Main.fontfamilies.Length + 5)
                doc.Save(Main.settingsxml)
                ' ReadSettings reloads the globals from the edited file, because Preferences takes
                ' its values from those globals.
                ReadSettings()
                Assert.Empty(Answering(Sub() Main.PreferencesToolStripMenuItem.PerformClick()))
                Assert.Equal(Color.Black.ToArgb(), Preferences.ColorBoxD1.BackColor.ToArgb())
                Assert.Equal(Color.Black.ToArgb(), Preferences.ColorBoxE1.BackColor.ToArgb())
                Assert.Equal(0, Preferences.ComboBoxE4.SelectedIndex)
                Preferences.Close()
                IO.File.Delete(file)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreferencesWithoutASettingsFileShowAMessageAndNoWindow()
        Run(Sub()
                Settle()
                ' This file is never created, so opening Preferences has to fail with the
                ' read-error message box and no window.
                Main.settingsxml = Path.Combine(Root, "missing.xml")
                Dim shown As List(Of String) = Answering(Sub() Main.PreferencesToolStripMenuItem.PerformClick())
                Assert.Equal({"An error has occurred reading application's file"}, shown)
                Assert.False(Application.OpenForms.OfType(Of Global.Img2Drop.Preferences1)().Any())
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowHandsTheSettingsFolderToTheFileManager()
        Run(Sub()
                Dim log As String = Path.Combine(Root, "explorer.log")
                ' The test expects the folder handed to the file manager to be written to the file
                ' that EXPLORER_LOG names.
                Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
                OpenPreferences()
                Answering(Sub() Raise(Preferences, "ShowButton1_Click"))
                Preferences.Close()
                ' The log may appear after the click returns, so this polls up to 100 times at 100
                ' ms, about ten seconds, before reading it.
                For wait As Integer = 1 To 100
                    If File.Exists(log) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Equal(SettingsFolder, File.ReadAllText(log).Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub EditMenuFollowsTheFocusAndCutThenPasteMovesText()
        Run(Sub()
                OpenPreferences()
                Preferences.ActiveControl = Preferences.OK_Button
                ' Timer0_Tick sets the Edit menu from the focused control. With a button focused,
                ' Cut must be disabled.
                Raise(Preferences, "Timer0_Tick")
                Assert.False(Preferences.CutToolStripMenuItem.Enabled)

                Dim box As TextBox = Preferences.wTextBoxE1
                ' A control on a hidden tab page cannot be made active, so the text box's page is
                ' shown first.
                Preferences.TabControl1.SelectedTab = Preferences.TabPage7
                Preferences.ActiveControl = box
                Raise(Preferences, "Timer0_Tick")
                Assert.True(Preferences.CutToolStripMenuItem.Enabled AndAlso Preferences.PasteToolStripMenuItem.Enabled)
                box.Text = "Hello, world!"
                ' Selects "Hello, " (7 characters). Cutting it leaves "world!", and pasting at the
                ' end gives "world!Hello, ". The clipboard works here because the worker thread is
                ' STA.
                box.Select(0, 7)
                Raise(Preferences, "CutToolStripMenuItem_Click")
                Assert.Equal("world!", box.Text)
                box.Select(box.TextLength, 0)
                Raise(Preferences, "PasteToolStripMenuItem_Click")
                Assert.Equal("world!Hello, ", box.Text)
                Preferences.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub DropWindowHandsOnePictureToTheSelectedTab()
        Run(Sub()
                Dim files As String() = DropFiles()
                Settle()
                Main.TabControl1.SelectedIndex = 3
                Main.ComboBoxD0.SelectedIndex = 2
                ' With tab 3 and ComboBoxD0 index 2 chosen, this opens Form2, and Form2Box1
                ' becomes "1" to record the open drop window.
                Raise(Main, "OpenButtonD1_Click")
                Dim window As Global.Img2Drop.Form2 = Global.Img2Drop.My.MyProject.Forms.Form2
                Assert.Equal("1", Main.Form2Box1.Text)
                Main.FileBoxD1.Text = ""
                ' files(2) is the text file. It must be refused with a message and leave FileBoxD1
                ' empty.
                Dim shown As List(Of String) = Answering(Sub() Raise(window, "PictureBox1_DragDrop", Dropped(files(2))))
                Assert.Equal({"Please drag and drop a BMP, JPEG, PNG or TIFF image."}, shown)
                Assert.Equal("", Main.FileBoxD1.Text)
                Raise(window, "PictureBox1_DragDrop", Dropped(files(0)))
                Assert.Equal(files(0), Main.FileBoxD1.Text)
                Assert.True(window.Visible)

                ' With set003 at "1", the drop window is expected to close after a picture is
                ' accepted. Its Left is read first because the window is gone afterwards.
                set003 = "1"
                Main.TabControl1.SelectedIndex = 2
                Dim left As Integer = window.Left
                ' The BMP's capital extension must still be accepted, and the path goes to the tab
                ' now selected, C, rather than D.
                Assert.Empty(Answering(Sub() Raise(window, "PictureBox1_DragDrop", Dropped(files(1)))))
                Assert.Equal(files(1), Main.FileBoxC1.Text)
                Assert.False(Application.OpenForms.OfType(Of Global.Img2Drop.Form2)().Any())
                Assert.Equal("0", Main.Form2Box1.Text)
                Assert.Equal(CStr(left), Main.Form2LBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WebLinksAskBeforeOpening()
        Run(Sub()
                set001 = "0"
                Dim shown As List(Of String) = Answering(Sub() Main.UsersGuideToolStripMenuItem.PerformClick())
                Assert.Equal({"Access developer's web site?"}, shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub MovingTheWindowIsSavedAndStartBringsInTheTabs()
        Run(Sub()
                Settle()
                ' Moving Form1 is expected to write WinLeft and WinTop into Settings.xml at once,
                ' without any OK step.
                Main.Left = 123
                Main.Top = 45
                Dim doc As New Xml.XmlDocument()
                doc.Load(Main.settingsxml)
                Assert.Equal("123", doc.SelectSingleNode("Data/WinLeft").InnerText)
                Assert.Equal("45", doc.SelectSingleNode("Data/WinTop").InnerText)

                ' Control.Visible reports False for every control while Form1 is unshown, so the
                ' control's own is_visible flag is read instead.
                Dim shown As FieldInfo = GetType(Control).GetField("is_visible", BindingFlags.Instance Or BindingFlags.NonPublic)
                ' The Start button and the Start menu item must have the same effect, so the
                ' starting state is reset before each one runs.
                For Each start As Action In {Sub() Raise(Main, "StartButton1_Click"), Sub() Main.StartToolStripMenuItem.PerformClick()}
                    Main.TabControl1.Left = 740
                    Main.StartButton1.Visible = True
                    Main.StartPictBox0.Visible = True
                    Main.StartToolStripMenuItem.Enabled = True
                    start()
                    Assert.Equal(12, Main.TabControl1.Left)
                    Assert.False(CBool(shown.GetValue(Main.StartButton1)))
                    Assert.False(CBool(shown.GetValue(Main.StartPictBox0)))
                    Assert.False(Main.StartToolStripMenuItem.Enabled)
                Next
            End Sub)
    End Sub

End Class
