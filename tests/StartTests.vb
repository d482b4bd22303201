''' <summary>
''' Starts the built program under mono and checks that the settings file is created with a fixed
''' set of elements and read back, that a malformed file shows one message, that IsInteger accepts
''' only whole Int32 numbers, and that About shows the four title fields. Tests that read settings
''' call Settle after changing the file, and they expect an edit to show up only after that call.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndEndsAtTheExpiryCheck()
        Dim start As New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Img2Drop.exe")) With {.UseShellExecute = False}
        ' Points the program's config home at a private folder, so leftovers from this run can be
        ' checked without touching the real one.
        start.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(Root, "start")
        Using program As Process = Process.Start(start)
            Assert.True(program.WaitForExit(60000))
            Assert.Equal(0, program.ExitCode)
        End Using
        ' After a clean exit, no subfolder of that name may exist under the redirected config
        ' home.
        Assert.False(Directory.Exists(Path.Combine(Root, "start", "BelteZo")))
    End Sub

    <Fact>
    Public Sub SettingsFileIsCreatedOnceAndReadBack()
        Run(Sub()
                Dim file As String = Path.Combine(SettingsFolder, "Settings.xml")
                If IO.File.Exists(file) Then IO.File.Delete(file)
                Settle()
                Assert.Equal(file, Main.settingsxml)
                Dim doc As New Xml.XmlDocument()
                doc.Load(file)
                Dim names As String() = doc.DocumentElement.ChildNodes.Cast(Of Xml.XmlNode)().Select(Function(n) n.Name).ToArray()
                ' Expects 45 children in this order: the four window entries, then Set01 to Set41
                ' with two-digit numbers, so Set07 is the seventh setting.
                Assert.Equal({"WinLeft", "WinTop", "WinWidth", "WinHeight"}.Concat(Enumerable.Range(1, 41).Select(Function(i) "Set" & i.ToString("00"))), names)
                Assert.Equal(CStr(Main.Width), set0c)
                Assert.Equal(CStr(Main.Height), set0d)
                Assert.Equal("0", set001)
                Assert.Equal("0", set041)

                doc.SelectSingleNode("Data/Set07").InnerText = "_small"
                doc.Save(file)
                Settle()
                Assert.Equal("_small", set007)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadSettingsReportsAnUnreadableFile()
        Run(Sub()
                Settle()
                Main.settingsxml = Path.Combine(Root, "broken.xml")
                IO.File.WriteAllText(Main.settingsxml, "<Data><WinLeft>1</WinLeft><WinTop>x</WinTop></Data>")
                Dim shown As List(Of String) = Answering(Sub() ReadSettings())
                Assert.Equal({"Application has encounted an error in reading its file.  Please relaunch it."}, shown)
                ' The WinLeft value 1 stays applied even though the WinTop text x that follows it
                ' cannot be read.
                Assert.Equal("1", set0a)
                Settle()
            End Sub)
    End Sub

    <Fact>
    Public Sub IsIntegerTakesWholeNumbersOnly()
        Assert.True(IsInteger("12"))
        Assert.True(IsInteger("-5"))
        Assert.False(IsInteger(""))
        Assert.False(IsInteger(Nothing))
        Assert.False(IsInteger("abc"))
        Assert.False(IsInteger("12.5"))
        ' Eleven digits are above Int32's maximum of 2147483647, so this is rejected just like
        ' non-numeric text.
        Assert.False(IsInteger("99999999999"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsTitleVersionCopyrightAndDescription()
        Run(Sub()
                Dim shown As List(Of String) = Answering(Sub() Main.AboutMyAppToolStripMenuItem.PerformClick())
                Assert.Equal(1, shown.Count)
                Assert.Contains(Main.AppTitle, shown(0))
                Assert.Contains(Main.AppVersion, shown(0))
                Assert.Contains(Main.AppCopyright, shown(0))
                Assert.Contains(Main.AppDescription, shown(0))
            End Sub)
    End Sub

End Class
