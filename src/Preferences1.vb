' Settings dialog that shows forty-one stored string settings (set001 to set041) in its controls
' and writes them back to an XML file. On Load each string goes into a checkbox, path box, combo
' box, numeric box, colour swatch or text box, and an empty or "0" value usually means unset and
' gets a default. On OK the file at Form1.settingsxml is loaded, nodes Data/Set01 to Data/Set41
' receive the matching control values, and the file is saved; ReadSettings then runs and the form
' closes whatever happened. Combo boxes are stored by index and swatches by OLE colour number, so
' Load and OK must stay in step: reordering list items or renumbering nodes changes what existing
' files mean. Other handlers open the settings folder, pass the form's position to Form1 on close,
' and send edit-menu commands to the focused text box.
Imports System.Xml

Partial Public Class Preferences1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every control from the setNNN strings before the form is shown. Most blocks follow one
    ''' pattern: a real value is copied in, and "" or "0" falls back to a default.
    ''' </summary>
    Private Sub Preferences1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Keeps the dialog above other windows, including the main form, while it is open.
        Me.TopMost = True
        ToolTip1.SetToolTip(Me.CheckBox01, "If this checkbox is enabled, " + Form1.AppTitle + " will not prompt you with confirmation when accessing developer's web site")
        ' Only the exact string "1" ticks the box; any other value leaves the checkbox in its
        ' designer state.
        If set001 = "1" Then CheckBox01.Checked = True

        ' An unset output path falls back to the current user's Desktop folder. The same fallback
        ' is used for PathBoxA1 to PathBoxE1.
        If set002 = "" Or set002 = "0" Then
            PathBox1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBox1.Text = set002
        End If

        If set003 = "1" Then CheckBox02.Checked = True

        If set004 <> "" And set004 <> "0" Then
            ' The string is implicitly converted to Integer, so "2" selects the third item. "" and
            ' "0" both end at index 0 anyway, so the test only avoids converting an empty string.
            ' A non-numeric or out-of-range value raises an exception that is not caught here.
            ComboBoxA1.SelectedIndex = set004
        Else
            ComboBoxA1.SelectedIndex = 0
        End If

        If set005 <> "" And set005 <> "0" Then
            ComboBoxA2.SelectedIndex = set005
        Else
            ComboBoxA2.SelectedIndex = 0
        End If

        If set006 <> "" And set006 <> "0" Then
            ComboBoxA3.SelectedIndex = set006
        Else
            ComboBoxA3.SelectedIndex = 0
        End If

        If set007 <> "" And set007 <> "0" Then
            ' Because "0" counts as unset, a suffix saved as the single character 0 comes back as
            ' an empty box.
            SuffixBoxA1.Text = set007
        Else
            SuffixBoxA1.Text = ""
        End If

        If set008 = "" Or set008 = "0" Then
            PathBoxA1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxA1.Text = set008
        End If

        ' These three colour boxes take the stored text as is, with no default and no check,
        ' unlike the swatches in sections D and E.
        ColorBoxB1.Text = set009
        ColorBoxB2.Text = set010
        ColorBoxB3.Text = set011

        If set012 = "" Or set012 = "0" Then
            ' Width and height stay blank when unset rather than getting a number, so an empty box
            ' is how "no size" is kept.
            WidthBoxB1.Text = ""
        Else
            WidthBoxB1.Text = set012
        End If

        If set013 = "" Or set013 = "0" Then
            HeightBoxB1.Text = ""
        Else
            HeightBoxB1.Text = set013
        End If

        If set014 <> "" And set014 <> "0" Then
            ComboBoxB2.SelectedIndex = set014
        Else
            ComboBoxB2.SelectedIndex = 0
        End If

        If set015 <> "" And set015 <> "0" Then
            ComboBoxB3.SelectedIndex = set015
        Else
            ComboBoxB3.SelectedIndex = 0
        End If

        If set016 <> "" And set016 <> "0" Then
            SuffixBoxB1.Text = set016
        Else
            SuffixBoxB1.Text = ""
        End If

        If set017 = "" Or set017 = "0" Then
            PathBoxB1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxB1.Text = set017
        End If

        If set018 <> "" And set018 <> "0" Then
            ComboBoxC1.SelectedIndex = set018
        Else
            ComboBoxC1.SelectedIndex = 0
        End If

        If set019 <> "" And set019 <> "0" Then
            ComboBoxC2.SelectedIndex = set019
        Else
            ComboBoxC2.SelectedIndex = 0
        End If

        If set020 <> "" And set020 <> "0" Then
            ComboBoxC3.SelectedIndex = set020
        Else
            ComboBoxC3.SelectedIndex = 0
        End If

        If set021 <> "" And set021 <> "0" Then
            SuffixBoxC1.Text = set021
        Else
            SuffixBoxC1.Text = ""
        End If

        If set022 <> "" And set022 <> "0" Then
            ' CInt parses the stored text, for example "5" to 5. A number outside the control's
            ' Minimum and Maximum raises an exception, and nothing here catches it.
            NumericUpDownC1.Value = CInt(set022)
        Else
            NumericUpDownC1.Value = 0
        End If

        If set023 <> "" And set023 <> "0" Then
            NumericUpDownC2.Value = CInt(set023)
        Else
            NumericUpDownC2.Value = 0
        End If

        If set024 = "" Or set024 = "0" Then
            PathBoxC1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxC1.Text = set024
        End If

        If set026 <> "" And set026 <> "0" Then
            ComboBoxD1.SelectedIndex = set026
        Else
            ComboBoxD1.SelectedIndex = 0
        End If

        ' The colour comes after the list, whose choice sets a colour of its own, so a colour
        ' from the dialog is not overwritten.
        If set025 <> "" Then
            Try
                ' The stored string is converted to an Integer OLE colour with red in the low
                ' byte, so "255" gives red, "16777215" white and "0" black. Text that does not
                ' convert lands in the Catch and falls back to white. Empty means unset and also
                ' shows white.
                ColorBoxD1.BackColor = ColorTranslator.FromOle(set025)
            Catch ex As Exception
                ColorBoxD1.BackColor = Color.White
            End Try
        Else
            ColorBoxD1.BackColor = Color.White
        End If

        If set027 <> "" And set027 <> "0" Then
            TextBoxD1.Text = set027
        Else
            TextBoxD1.Text = ""
        End If

        If set028 <> "" And set028 <> "0" Then
            ComboBoxD2.SelectedIndex = set028
        Else
            ComboBoxD2.SelectedIndex = 0
        End If

        If set029 <> "" And set029 <> "0" Then
            ComboBoxD3.SelectedIndex = set029
        Else
            ComboBoxD3.SelectedIndex = 0
        End If

        If set030 <> "" And set030 <> "0" Then
            SuffixBoxD1.Text = set030
        Else
            SuffixBoxD1.Text = ""
        End If

        If set031 = "" Or set031 = "0" Then
            PathBoxD1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxD1.Text = set031
        End If

        'E
        ComboBoxE4.Items.Add("- Watermark font -")
        ' Fonts are appended after the placeholder, so list position n holds Form1.fontfamilies
        ' entry n-1. For example, index 3 is the third font.
        For Each family As FontFamily In Form1.fontfamilies
            ComboBoxE4.Items.Add(family.Name)
        Next

        If set033 <> "" And set033 <> "0" Then
            ComboBoxE1.SelectedIndex = set033
        Else
            ComboBoxE1.SelectedIndex = 0
        End If

        If set032 <> "" Then
            Try
                ' Works like the section D swatch: text that cannot convert, or an empty value,
                ' shows white.
                ColorBoxE1.BackColor = ColorTranslator.FromOle(set032)
            Catch ex As Exception
                ColorBoxE1.BackColor = Color.White
            End Try
        Else
            ColorBoxE1.BackColor = Color.White
        End If

        If set034 <> "" And set034 <> "0" Then
            ' The stored value is a position in this list, not a font name. 0 is the placeholder
            ' and n is the nth entry of Form1.fontfamilies, so the items above must be added
            ' first. If the font list changes, the same number picks another font, and a number
            ' past its end picks the placeholder.
            Try
                ComboBoxE4.SelectedIndex = set034
            Catch ex As Exception
                ComboBoxE4.SelectedIndex = 0
            End Try
        Else
            ComboBoxE4.SelectedIndex = 0
        End If

        If set035 <> "" And set035 <> "0" Then
            ' The size box is set through Text, not SelectedIndex, so it holds the stored number
            ' itself and can show a size that is not in its list. 14 is the default.
            ComboBoxE5.Text = set035
        Else
            ComboBoxE5.Text = "14"
        End If

        If set036 <> "" And set036 <> "0" Then
            oTextBoxE1.Text = set036
        Else
            ' Defaults to "100" when unset; OK writes back whatever text the box holds.
            oTextBoxE1.Text = "100"
        End If

        If set037 <> "" And set037 <> "0" Then
            wTextBoxE1.Text = set037
        Else
            ' The watermark text defaults to a sample phrase, so the preview is never empty.
            wTextBoxE1.Text = "Hello, world!"
        End If

        If set038 <> "" And set038 <> "0" Then
            ComboBoxE2.SelectedIndex = set038
        Else
            ComboBoxE2.SelectedIndex = 0
        End If

        If set039 <> "" And set039 <> "0" Then
            ComboBoxE3.SelectedIndex = set039
        Else
            ComboBoxE3.SelectedIndex = 0
        End If

        If set040 <> "" And set040 <> "0" Then
            SuffixBoxE1.Text = set040
        Else
            SuffixBoxE1.Text = ""
        End If

        If set041 = "" Or set041 = "0" Then
            PathBoxE1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxE1.Text = set041
        End If

        ' Quit is switched off for this dialog.
        QuitToolStripMenuItem.Enabled = False
        ' Shows the settings path under the roaming AppData folder, for example
        ' ...\AppData\Roaming\<CompanyFolder>\<AppFolder>\Settings.xml. ShowButton1 reads this
        ' text back, so it must stay a full file path.
        SystemPath1.Text =
System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\Settings.xml"

    End Sub

    ''' <summary>
    ''' Writes every control back into the existing settings file, then rereads settings and closes.
    ''' The nodes must already exist; this method only changes their text and never creates nodes.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim xmldoc As New XmlDocument
        ' With no resolver, the loader does not fetch external DTDs or entities that the file
        ' might reference.
        xmldoc.XmlResolver = Nothing

        Try
            xmldoc.Load(Form1.settingsxml)

            ' The path is relative to the document, so the root element must be Data. A missing
            ' SetNN node returns Nothing, the InnerText assignment throws, and the Catch below
            ' runs. Save has not been reached yet, so the file stays unchanged.
            Dim xmlToModify1001 As XmlNode = xmldoc.SelectSingleNode("Data/Set01")
            If CheckBox01.Checked = True Then

                xmlToModify1001.InnerText = "1"
            Else

                xmlToModify1001.InnerText = "0"
            End If

            Dim xmlToModify1002 As XmlNode = xmldoc.SelectSingleNode("Data/Set02")
            xmlToModify1002.InnerText = PathBox1.Text

            Dim xmlToModify1003 As XmlNode = xmldoc.SelectSingleNode("Data/Set03")
            If CheckBox02.Checked = True Then
                xmlToModify1003.InnerText = "1"
            Else
                xmlToModify1003.InnerText = "0"
            End If

            Dim xmlToModify1004 As XmlNode = xmldoc.SelectSingleNode("Data/Set04")
            ' The Integer index is implicitly converted to text, so index 2 is stored as "2".
            ' Index 0 is stored as "0", which Load also maps to index 0, so the round trip holds.
            xmlToModify1004.InnerText = ComboBoxA1.SelectedIndex
            Dim xmlToModify1005 As XmlNode = xmldoc.SelectSingleNode("Data/Set05")
            xmlToModify1005.InnerText = ComboBoxA2.SelectedIndex
            Dim xmlToModify1006 As XmlNode = xmldoc.SelectSingleNode("Data/Set06")
            xmlToModify1006.InnerText = ComboBoxA3.SelectedIndex
            Dim xmlToModify1007 As XmlNode = xmldoc.SelectSingleNode("Data/Set07")
            ' An empty suffix is saved as an empty node, and Load turns that back into an empty
            ' box.
            xmlToModify1007.InnerText = SuffixBoxA1.Text
            Dim xmlToModify1008 As XmlNode = xmldoc.SelectSingleNode("Data/Set08")
            xmlToModify1008.InnerText = PathBoxA1.Text

            Dim xmlToModify1009 As XmlNode = xmldoc.SelectSingleNode("Data/Set09")
            xmlToModify1009.InnerText = ColorBoxB1.Text
            Dim xmlToModify1010 As XmlNode = xmldoc.SelectSingleNode("Data/Set10")
            xmlToModify1010.InnerText = ColorBoxB2.Text
            Dim xmlToModify1011 As XmlNode = xmldoc.SelectSingleNode("Data/Set11")
            xmlToModify1011.InnerText = ColorBoxB3.Text
            Dim xmlToModify1012 As XmlNode = xmldoc.SelectSingleNode("Data/Set12")
            xmlToModify1012.InnerText = WidthBoxB1.Text
            Dim xmlToModify1013 As XmlNode = xmldoc.SelectSingleNode("Data/Set13")
            xmlToModify1013.InnerText = HeightBoxB1.Text
            Dim xmlToModify1014 As XmlNode = xmldoc.SelectSingleNode("Data/Set14")
            xmlToModify1014.InnerText = ComboBoxB2.SelectedIndex
            Dim xmlToModify1015 As XmlNode = xmldoc.SelectSingleNode("Data/Set15")
            xmlToModify1015.InnerText = ComboBoxB3.SelectedIndex
            Dim xmlToModify1016 As XmlNode = xmldoc.SelectSingleNode("Data/Set16")
            xmlToModify1016.InnerText = SuffixBoxB1.Text
            Dim xmlToModify1017 As XmlNode = xmldoc.SelectSingleNode("Data/Set17")
            xmlToModify1017.InnerText = PathBoxB1.Text

            Dim xmlToModify1018 As XmlNode = xmldoc.SelectSingleNode("Data/Set18")
            xmlToModify1018.InnerText = ComboBoxC1.SelectedIndex
            Dim xmlToModify1019 As XmlNode = xmldoc.SelectSingleNode("Data/Set19")
            xmlToModify1019.InnerText = ComboBoxC2.SelectedIndex
            Dim xmlToModify1020 As XmlNode = xmldoc.SelectSingleNode("Data/Set20")
            xmlToModify1020.InnerText = ComboBoxC3.SelectedIndex
            Dim xmlToModify1021 As XmlNode = xmldoc.SelectSingleNode("Data/Set21")
            xmlToModify1021.InnerText = SuffixBoxC1.Text
            Dim xmlToModify1022 As XmlNode = xmldoc.SelectSingleNode("Data/Set22")
            ' The Decimal value becomes text such as "5", which Load parses again with CInt.
            xmlToModify1022.InnerText = NumericUpDownC1.Value
            Dim xmlToModify1023 As XmlNode = xmldoc.SelectSingleNode("Data/Set23")
            xmlToModify1023.InnerText = NumericUpDownC2.Value
            Dim xmlToModify1024 As XmlNode = xmldoc.SelectSingleNode("Data/Set24")
            xmlToModify1024.InnerText = PathBoxC1.Text

            Dim xmlToModify1025 As XmlNode = xmldoc.SelectSingleNode("Data/Set25")
            ' The swatch colour is stored as its OLE number, so white is saved as "16777215". Load
            ' converts it back with FromOle, which keeps the colour through a save and reload.
            xmlToModify1025.InnerText = ColorTranslator.ToOle(ColorBoxD1.BackColor)
            Dim xmlToModify1026 As XmlNode = xmldoc.SelectSingleNode("Data/Set26")
            xmlToModify1026.InnerText = ComboBoxD1.SelectedIndex
            Dim xmlToModify1027 As XmlNode = xmldoc.SelectSingleNode("Data/Set27")
            xmlToModify1027.InnerText = TextBoxD1.Text
            Dim xmlToModify1028 As XmlNode = xmldoc.SelectSingleNode("Data/Set28")
            xmlToModify1028.InnerText = ComboBoxD2.SelectedIndex
            Dim xmlToModify1029 As XmlNode = xmldoc.SelectSingleNode("Data/Set29")
            xmlToModify1029.InnerText = ComboBoxD3.SelectedIndex
            Dim xmlToModify1030 As XmlNode = xmldoc.SelectSingleNode("Data/Set30")
            xmlToModify1030.InnerText = SuffixBoxD1.Text
            Dim xmlToModify1031 As XmlNode = xmldoc.SelectSingleNode("Data/Set31")
            xmlToModify1031.InnerText = PathBoxD1.Text

            Dim xmlToModify1032 As XmlNode = xmldoc.SelectSingleNode("Data/Set32")
            xmlToModify1032.InnerText = ColorTranslator.ToOle(ColorBoxE1.BackColor)
            Dim xmlToModify1033 As XmlNode = xmldoc.SelectSingleNode("Data/Set33")
            xmlToModify1033.InnerText = ComboBoxE1.SelectedIndex
            Dim xmlToModify1034 As XmlNode = xmldoc.SelectSingleNode("Data/Set34")
            ' This stores the font's position in the list, not its name, so the saved number
            ' depends on the order of Form1.fontfamilies.
            xmlToModify1034.InnerText = ComboBoxE4.SelectedIndex
            Dim xmlToModify1035 As XmlNode = xmldoc.SelectSingleNode("Data/Set35")
            xmlToModify1035.InnerText = ComboBoxE5.Text
            Dim xmlToModify1036 As XmlNode = xmldoc.SelectSingleNode("Data/Set36")
            xmlToModify1036.InnerText = oTextBoxE1.Text
            Dim xmlToModify1037 As XmlNode = xmldoc.SelectSingleNode("Data/Set37")
            xmlToModify1037.InnerText = wTextBoxE1.Text
            Dim xmlToModify1038 As XmlNode = xmldoc.SelectSingleNode("Data/Set38")
            xmlToModify1038.InnerText = ComboBoxE2.SelectedIndex
            Dim xmlToModify1039 As XmlNode = xmldoc.SelectSingleNode("Data/Set39")
            xmlToModify1039.InnerText = ComboBoxE3.SelectedIndex
            Dim xmlToModify1040 As XmlNode = xmldoc.SelectSingleNode("Data/Set40")
            xmlToModify1040.InnerText = SuffixBoxE1.Text
            Dim xmlToModify1041 As XmlNode = xmldoc.SelectSingleNode("Data/Set41")
            xmlToModify1041.InnerText = PathBoxE1.Text

            ' Saving happens only after all 41 assignments succeed, so a failure part-way through
            ' leaves the file on disk as it was.
            xmldoc.Save(Form1.settingsxml)

        Catch ex As System.IO.FileNotFoundException
            ' Both handlers show the same message. It also appears for failures during node lookup
            ' or Save, not only while reading.
            MsgBox("Application has encountered an error in reading its file")

        Catch ex As Exception
            MsgBox("Application has encountered an error in reading its file")

        Finally
            ' Finally runs on success and on failure, so ReadSettings is always called and the
            ' dialog always closes, even when nothing was saved.
            ReadSettings()
            Me.Close()

        End Try

    End Sub


    ''' <summary>
    ''' Opens Explorer on the folder that holds the settings file, using the path shown in
    ''' SystemPath1.
    ''' </summary>
    Private Sub ShowButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowButton1.Click
        Dim dir As String = SystemPath1.Text

        Try
            ' GetDirectoryName removes the file name, so ...\<AppFolder>\Settings.xml opens
            ' ...\<AppFolder>. Explorer is started even if the folder does not exist.
            System.Diagnostics.Process.Start("explorer.exe", System.IO.Path.GetDirectoryName(dir))
        Catch ex As System.IO.FileNotFoundException
            MsgBox("The system file cannot be found")
        Catch ex As Exception
            ' Any other failure goes only to the console, so the user sees nothing.
            Console.WriteLine("An unidentified error occurred.")
        Finally
        End Try

    End Sub


    ''' <summary>
    ''' Runs however the form closes, whether from OK or the window's close box. It sets
    ''' Form1.FormPBox1 to "0" and copies the form's current Left and Top into Form1's boxes as
    ''' text.
    ''' </summary>
    Private Sub Preferences1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.FormPBox1.Text = "0"
        Form1.FormPLBox1.Text = Me.Left
        Form1.FormPTBox1.Text = Me.Top
    End Sub


    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ' RichTextBox and TextBox are separate classes, so at most one of these lines runs. A
        ' combo box or any other focused control is ignored.
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Cut()
        If TypeOf (ActiveControl) Is TextBox Then CType(ActiveControl, TextBox).Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Copy()
        If TypeOf (ActiveControl) Is TextBox Then CType(ActiveControl, TextBox).Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Paste()
        If TypeOf (ActiveControl) Is TextBox Then CType(ActiveControl, TextBox).Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).SelectAll()
        If TypeOf (ActiveControl) Is TextBox Then CType(ActiveControl, TextBox).SelectAll()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Undo()
        If TypeOf (ActiveControl) Is TextBox Then CType(ActiveControl, TextBox).Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Redo()
    End Sub

    ''' <summary>
    ''' This second set of edit handlers acts only on a RichTextBox. A focused plain TextBox is left
    ''' alone.
    ''' </summary>
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Undo()
    End Sub

    ''' <summary>
    ''' Only RichTextBox has Redo; a plain TextBox offers only Undo, so there is no TextBox branch
    ''' here.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Redo()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is RichTextBox Then CType(ActiveControl, RichTextBox).SelectAll()
    End Sub
End Class
