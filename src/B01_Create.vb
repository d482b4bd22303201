Imports System.IO

''' <summary>
''' Makes sure the settings file exists before B02_Read reads it, and checks the numbers typed
''' into the forms' boxes.
''' </summary>
Module B01_Create

    ''' <summary>
    ''' Points Form1.settingsxml at Settings.xml in the folder Form1_Load has made and, when the
    ''' file is missing, writes it with the window's place and "0", meaning unset, for Set01 to
    ''' Set41. The two colours, Set25 and Set32, are left empty instead, since "0" is black.
    ''' </summary>
    Public Sub CreateSettings()
        Form1.settingsxml = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
            Form1.CompanyFolder, Form1.AppFolder, "Settings.xml")
        If File.Exists(Form1.settingsxml) Then Exit Sub

        Dim writer As New Xml.XmlTextWriter(Form1.settingsxml, System.Text.Encoding.UTF8)
        writer.Formatting = Xml.Formatting.Indented
        writer.WriteStartDocument()
        writer.WriteStartElement("Data")
        writer.WriteElementString("WinLeft", Form1.Left)
        writer.WriteElementString("WinTop", Form1.Top)
        writer.WriteElementString("WinWidth", Form1.Width)
        writer.WriteElementString("WinHeight", Form1.Height)
        For i As Integer = 1 To 41
            writer.WriteElementString("Set" & Format(i, "00"), If(i = 25 Or i = 32, "", "0"))
        Next
        writer.WriteEndElement()
        writer.WriteEndDocument()
        writer.Close()
    End Sub

    ''' <summary>
    ''' True when the text is a whole number that fits an Integer, such as "12" or "-5", so callers
    ''' can use CInt on it. "", "abc" and "12.5" give False, and nothing here throws.
    ''' </summary>
    Public Function IsInteger(ByVal text As String) As Boolean
        Dim value As Integer
        Return Integer.TryParse(text, value)
    End Function

End Module
