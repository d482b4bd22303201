' Watches the watermark tab's settings on a timer and converts dropped images in batches. TimerE2
' checks the font, size and text fields on each tick and shows GroupBoxE2 only when all three are
' set. It also sets readyE and swaps the drop and ready images to match the output format and
' destination mode. DropBoxE1 accepts a file drag only while readyE is True. The drop handler then
' draws the watermark on each image, saves it in the chosen format and reports how many succeeded.
' TimerT0 keeps several numeric text boxes in step with their track bars.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick, so the readiness state follows user edits without a change handler per
    ''' control.
    ''' </summary>
    Private Sub TimerE2_Tick(sender As Object, e As EventArgs) Handles TimerE2.Tick

        Dim step1, step2, step3 As Integer

        'are all settings are provided properly?
        If ComboBoxE4.SelectedIndex = 0 Then 'means no font selected
            step1 = 0
        Else
            step1 = 1       'font size and style are entered
        End If

        ' A size counts only if it is a whole number of at least 1. For example, "12" passes,
        ' while "0", "1.5" and "abc" leave step2 at 0.
        If IsNumeric(ComboBoxE5.Text) = True Then
            If IsInteger(ComboBoxE5.Text) = True Then
                If CInt(ComboBoxE5.Text) >= 1 Then
                    step2 = 1       'size is entered
                Else
                    step2 = 0
                End If
            Else
                step2 = 0
            End If
        Else
            step2 = 0
        End If

        'watermark message could be only one letter!
        If wTextBoxE1.Text <> "" Then
            step3 = 1       'Text is entered
        Else
            step3 = 0
        End If

        ' GroupBoxE2 becomes visible only when all three checks are 1.
        If step1 = 1 And step2 = 1 And step3 = 1 Then
            GroupBoxE2.Visible = True
        Else
            GroupBoxE2.Visible = False
        End If


        ' Index 0 or blank text means no output format is chosen. In that case nothing is ready,
        ' whatever destination is selected. Indexes 1 to 4 map to BMP, JPEG, PNG and TIFF in the
        ' drop handler.
        If ComboBoxE2.SelectedIndex = 0 Or ComboBoxE2.Text = "" Then
            readyE = False
            DropBoxE1.BackgroundImage = My.Resources.DropImages2a
            ReadyBoxE1.Image = My.Resources.ready0
        ElseIf RadioButtonE2a.Checked = True Then
            readyE = True
            DropBoxE1.BackgroundImage = My.Resources.DropImages2b
            ReadyBoxE1.Image = My.Resources.ready1

        ElseIf RadioButtonE2b.Checked = True Then
            ' Folder mode stays not ready until the typed path exists. Because this check runs on
            ' every tick, deleting the folder later turns readiness off again.
            If ElseBoxE1.Text = "" Then
                readyE = False
                DropBoxE1.BackgroundImage = My.Resources.DropImages2a
                ReadyBoxE1.Image = My.Resources.ready0
            ElseIf IO.Directory.Exists(ElseBoxE1.Text) = False Then
                readyE = False
                DropBoxE1.BackgroundImage = My.Resources.DropImages2a
                ReadyBoxE1.Image = My.Resources.ready0
            Else
                readyE = True
                DropBoxE1.BackgroundImage = My.Resources.DropImages2b
                ReadyBoxE1.Image = My.Resources.ready1
            End If

        ElseIf RadioButtonE2c.Checked = True Then
            ' Suffix mode: LabelE23 is shown whenever a suffix is typed, and LabelE24 only when
            ' the suffix has a character that cannot appear in a file name.
            LabelE23.Visible = False
            LabelE24.Visible = False

            If Len(SuffixBoxE1.Text) >= 1 Then
                Dim invalidChars() = System.IO.Path.GetInvalidFileNameChars()
                Dim inStr As String, resultCheck As Integer
                inStr = SuffixBoxE1.Text
                ' IndexOfAny returns -1 when no invalid character is found. So "_wm" makes the
                ' mode ready, while "x?" shows LabelE24 and blocks drops.
                resultCheck = inStr.IndexOfAny(invalidChars)
                If resultCheck < 0 Then
                    LabelE24.Visible = False
                    LabelE23.Visible = True
                    readyE = True
                    DropBoxE1.BackgroundImage = My.Resources.DropImages2b
                    ReadyBoxE1.Image = My.Resources.ready1
                Else
                    LabelE24.Visible = True
                    LabelE23.Visible = True
                    readyE = False
                    DropBoxE1.BackgroundImage = My.Resources.DropImages2a
                    ReadyBoxE1.Image = My.Resources.ready0
                End If
            Else
                ' An empty suffix is refused, which keeps the output name from matching the source
                ' name.
                LabelE23.Visible = False
                readyE = False
                DropBoxE1.BackgroundImage = My.Resources.DropImages2a
                ReadyBoxE1.Image = My.Resources.ready0
            End If
        End If

    End Sub
    ''' <summary>
    ''' Lets the user pick the export folder and starts at the folder already typed if it can.
    ''' </summary>
    Private Sub SelectButtonE1_Click(sender As Object, e As EventArgs) Handles SelectButtonE1.Click

        Dim folder As New FolderBrowserDialog
        With folder
            If ElseBoxE1.Text <> "" Then
                ' If the typed path cannot be set as the starting folder, the dialog falls back to
                ' the Desktop root.
                Try
                    .SelectedPath = ElseBoxE1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If 'set selected to before
            .Description = "Please choose a folder where to export final images"
            ' Only OK writes the path back; Cancel leaves ElseBoxE1 unchanged. The timer then
            ' checks the folder's existence again.
            If .ShowDialog = DialogResult.OK Then
                ElseBoxE1.Text = folder.SelectedPath
            End If
        End With
        folder.Dispose()

    End Sub
    ''' <summary>
    ''' Copy is offered only for file drops while readyE is True. Otherwise the effect stays None
    ''' and the drop is refused.
    ''' </summary>
    Private Sub DropBoxE1_DragEnter(sender As Object, e As DragEventArgs) Handles DropBoxE1.DragEnter
        If readyE = True Then
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        End If
    End Sub
    ''' <summary>
    ''' The form object itself is the drag data. It carries no FileDrop format, so the DragEnter
    ''' handler above does not accept it.
    ''' </summary>
    Private Sub DropBoxE1_MouseDown(sender As Object, e As MouseEventArgs) Handles DropBoxE1.MouseDown
        DoDragDrop(Me, DragDropEffects.Copy)
    End Sub
    Private Sub DropBoxE1_DragDrop(sender As Object, e As DragEventArgs) Handles DropBoxE1.DragDrop

        ' counter counts only images that were saved without an exception, and it is the number
        ' reported at the end.
        Dim Filefolder1, Filename1, Fileextension1, Filepath1 As String          'Create string based on dragged-in file name
        Dim aryFiles As Array
        aryFiles = e.Data.GetData(DataFormats.FileDrop)   'Check and process if file is dragged in
        Dim counter As Integer
        counter = 0

        Dim info1 As System.IO.FileInfo

        Dim i As Integer
        ' Every dropped path is visited; directories are skipped.
        For i = 0 To aryFiles.Length - 1

            info1 = New System.IO.FileInfo(aryFiles(i))
            If (info1.Attributes And System.IO.FileAttributes.Directory) <> System.IO.FileAttributes.Directory Then
                ' Only these extensions are processed, in upper or lower case. Other files are
                ' skipped without being counted.
                If (LCase(info1.Extension) = ".bmp") Or (LCase(info1.Extension) = ".jpg") Or (LCase(info1.Extension) = ".jpeg") Or (LCase(info1.Extension) = ".png") Or (LCase(info1.Extension) = ".tif") Or (LCase(info1.Extension) = ".tiff") Then
                    Filefolder1 = info1.DirectoryName
                    ' The output extension comes from ComboBoxE2, not from the source. For
                    ' example, photo.PNG with index 2 becomes photo.jpg.
                    If ComboBoxE2.SelectedIndex = 1 Then         '".bmp"
                        Filename1 = Path.GetFileNameWithoutExtension(info1.FullName)
                        Fileextension1 = ".bmp"

                    ElseIf ComboBoxE2.SelectedIndex = 2 Then         '".jpg"
                        Filename1 = Path.GetFileNameWithoutExtension(info1.FullName)
                        Fileextension1 = ".jpg"

                    ElseIf ComboBoxE2.SelectedIndex = 3 Then         '".png"
                        Filename1 = Path.GetFileNameWithoutExtension(info1.FullName)
                        Fileextension1 = ".png"

                    ElseIf ComboBoxE2.SelectedIndex = 4 Then         '".tif"
                        Filename1 = Path.GetFileNameWithoutExtension(info1.FullName)
                        Fileextension1 = ".tif"
                    Else
                        ' An unexpected index ends the handler at once, before the summary message
                        ' box.
                        Exit Sub

                    End If

                    Filepath1 = Nothing

                    If RadioButtonE2a.Checked = True Then

                        Filepath1 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), Filename1 & Fileextension1)
                    ElseIf RadioButtonE2b.Checked = True Then
                        Filepath1 = Path.Combine(ElseBoxE1.Text, Filename1 & Fileextension1)
                    ElseIf RadioButtonE2c.Checked = True Then
                        ' Suffix mode writes next to the source. For example, C:\img\photo.png
                        ' with suffix "_wm" and index 3 gives C:\img\photo_wm.png.
                        Filepath1 = Path.Combine(Filefolder1, Filename1 & SuffixBoxE1.Text & Fileextension1)
                    End If

                    ' Any exception while loading, watermarking or saving skips this file without
                    ' counting it, and the loop goes on to the next path.
                    Try
                        Dim MyImage As Image
                        MyImage = Nothing

                        ColorE = ColorBoxE1.BackColor
                        SizeE = ComboBoxE5.Text
                        ' TrackBarE1 supplies the alpha channel, combined with the RGB of
                        ' ColorBoxE1's back color.
                        BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))

                        ' Index 0 uses Microsoft Sans Serif; any other index uses the font name
                        ' shown in the combo box.
                        If ComboBoxE4.SelectedIndex = 0 Then
                            FontE = New Font("Microsoft Sans Serif", SizeE)
                        Else
                            FontE = New Font(ComboBoxE4.Text, SizeE)
                        End If

                        ' The original is released before the save, so it can be saved over.
                        Dim original As Image = Image.FromFile(info1.FullName)
                        ' The size text is read twice, once into SizeE for the font and once
                        ' converted with CInt for this argument.
                        MyImage = Watermark(original, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, CInt(ComboBoxE5.Text), InterpolationMode.HighQualityBicubic)
                        original.Dispose() : BrushE.Dispose() : FontE.Dispose()

                        ' The save format is chosen from the same index as the extension, so the
                        ' file contents match the file name.
                        If ComboBoxE2.SelectedIndex = 1 Then                   '".bmp"
                            MyImage.Save(Filepath1, ImageFormat.Bmp)
                        ElseIf ComboBoxE2.SelectedIndex = 2 Then                   '".jpg"
                            MyImage.Save(Filepath1, ImageFormat.Jpeg)
                        ElseIf ComboBoxE2.SelectedIndex = 3 Then                   '".png"
                            MyImage.Save(Filepath1, ImageFormat.Png)
                        ElseIf ComboBoxE2.SelectedIndex = 4 Then                   '".tif"
                            MyImage.Save(Filepath1, ImageFormat.Tiff)
                        End If
                        MyImage.Dispose()
                        counter += 1
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next

        MsgBox(CStr(counter) & " images are successfully processed.")
    End Sub


    ''' <summary>
    ''' Pushes each text box value into its track bar. An out-of-range value makes the track bar
    ''' throw, and so does text that will not convert, and either case resets both controls. For
    ''' example, "abc" in TextBoxA1 puts back 0.
    ''' </summary>
    Private Sub TimerT0_Tick(sender As Object, e As EventArgs) Handles TimerT0.Tick
        'To make sure that entered data in textboxes are integers

        'Colors
        Try
            TrackBarA1.Value = CInt(TextBoxA1.Text)
        Catch ex As Exception
            TrackBarA1.Value = 0
            TextBoxA1.Text = "0"
        End Try
        Try
            TrackBarA2.Value = CInt(TextBoxA2.Text)
        Catch ex As Exception
            TrackBarA2.Value = 0
            TextBoxA2.Text = "0"
        End Try
        Try
            TrackBarA3.Value = CInt(TextBoxA3.Text)
        Catch ex As Exception
            TrackBarA3.Value = 0
            TextBoxA3.Text = "0"
        End Try

        'Frame
        Try
            TrackBarD1.Value = CInt(TextBoxD1.Text)
        Catch ex As Exception
            ' An unreadable border width resets to 20.
            TextBoxD1.Text = "20"
            TrackBarD1.Value = 20
        End Try

        'Watermark
        Try
            ' Opacity above 100, or text that will not convert, is set back to 100. Values of 100
            ' or less are left as typed and are not copied to TrackBarE1 here.
            If CInt(oTextBoxE1.Text) > 100 Then
                oTextBoxE1.Text = "100"
                TrackBarE1.Value = 100
            End If
        Catch ex As Exception
            oTextBoxE1.Text = "100"
            TrackBarE1.Value = 100
        End Try


    End Sub

End Class
