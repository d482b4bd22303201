' Two drag-and-drop batch converters share the form. Section A previews and applies the look
' chosen in ComboBoxA1 (Monotone, Sepia or Emphasize) to dropped image files. Section B rescales
' dropped files to the width and height typed in the B boxes. Timers recompute the readyA and
' readyB flags on every tick and swap the drop-box pictures to match. DragEnter accepts a file
' drop only while the matching flag is True, and DragDrop then loops over the dropped paths,
' saving each result in the format picked in ComboBoxA2 or ComboBoxB2. A percentage combo and
' timers fill and range-check the B width and height.
Imports System.Security.Permissions
Imports System.IO
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits Form

#Region "Process A"
    'Process A - Initial code (sample button) ========================================================================================
    Private Sub SampleButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleButtonA1.Click
        Try
            ' myFNameA goes to FromFile as typed, so a relative name resolves against the
            ' process's current directory; myFPathA keeps the expanded full path, and GetFullPath
            ' throwing on bad text lands in the last catch.
            myFNameA = FileBoxA1.Text
            myFPathA = System.IO.Path.GetFullPath(FileBoxA1.Text)
            Dim sampleA As System.Drawing.Image = System.Drawing.Image.FromFile(myFNameA)
            ' The label shows the file's own size, read before Rescale shrinks the image to the
            ' preview box.
            Me.LabelA12.Text = "Original sample image: " & sampleA.Width & " x " & sampleA.Height
            ' The sample is scaled to the preview box size before the effect runs, so the effect
            ' is computed on the small image, not on the full file. Rescale disposes sampleA, and
            ' the sample imgA held before is disposed here.
            If Not IsNothing(imgA) Then imgA.Dispose()
            imgA = Rescale(sampleA, Me.PictureBoxA1.Width, Me.PictureBoxA1.Height, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic)
            ' ComboBoxA1 index 0 means no look is chosen; the rescaled sample is still stored in
            ' imgA, but ShowPreview is not called and the box keeps whatever it showed before.
            If Me.ComboBoxA1.SelectedIndex = 1 Then
                Me.Cursor = Cursors.WaitCursor
                ShowPreview(Me.PictureBoxA1, Monotone(imgA))
                Me.Cursor = Cursors.Default
            ElseIf Me.ComboBoxA1.SelectedIndex = 2 Then
                Me.Cursor = Cursors.WaitCursor
                ShowPreview(Me.PictureBoxA1, Sepia(imgA))
                Me.Cursor = Cursors.Default
            ElseIf Me.ComboBoxA1.SelectedIndex = 3 Then
                Me.Cursor = Cursors.WaitCursor
                ' DropBoxA1_DragDrop reads the same three track bar values, so the preview and the
                ' saved files share one setting, although the preview is computed on the shrunken
                ' image.
                ShowPreview(Me.PictureBoxA1, Emphasize(imgA, Me.TrackBarA1.Value, Me.TrackBarA2.Value, Me.TrackBarA3.Value))
                Me.Cursor = Cursors.Default
            End If
        Catch ex As System.IO.FileNotFoundException
            MsgBox(AppTitle & " cannot locate the selected file.")
            Me.LabelA12.Text = ""
        Catch ex As System.IO.FileLoadException
            MsgBox(AppTitle & " cannot load the selected file.")
            Me.LabelA12.Text = ""
        Catch ex As OutOfMemoryException
            ' Image.FromFile reports a file that is not a readable image this way.
            MsgBox(AppTitle & " cannot load the selected file.")
            Me.LabelA12.Text = ""
        Catch ex As Exception
            ' Any other failure, such as an empty or invalid path, only clears the size label,
            ' with no message.
            Me.LabelA12.Text = ""
        End Try
    End Sub


    ''' <summary>
    ''' Every tick rebuilds readyA from the current controls, so the drop box follows any change
    ''' within one timer interval. Every branch pairs readyA True with DropImages2b and ready1, and
    ''' False with DropImages2a and ready0. If none of the three destination buttons is checked, no
    ''' branch runs and readyA keeps its last value.
    ''' </summary>
    Private Sub TimerA2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerA2.Tick
        ' The look and the format are checked before the destination. Without a look or an output
        ' format, no destination choice makes the box ready.
        If Me.ComboBoxA2.SelectedIndex = 0 Or Me.ComboBoxA2.Text = "" Or Me.ComboBoxA1.SelectedIndex = 0 Then
            readyA = False
            Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2a
            Me.ReadyBoxA1.Image = My.Resources.ready0
        ElseIf Me.RadioButtonA2a.Checked = True Then
            readyA = True
            Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2b
            Me.ReadyBoxA1.Image = My.Resources.ready1
        ElseIf Me.RadioButtonA2b.Checked = True Then
            ' The typed folder must be non-empty and must exist. Directory.Exists returns False
            ' for a file path or for text it cannot use as a path, so such text keeps the box not
            ' ready.
            If Me.ElseBoxA1.Text = "" Then
                readyA = False
                Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2a
                Me.ReadyBoxA1.Image = My.Resources.ready0
            ElseIf System.IO.Directory.Exists(Me.ElseBoxA1.Text) = False Then
                readyA = False
                Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2a
                Me.ReadyBoxA1.Image = My.Resources.ready0
            Else
                readyA = True
                Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2b
                Me.ReadyBoxA1.Image = My.Resources.ready1
            End If
        ElseIf Me.RadioButtonA2c.Checked = True Then
            ' Both labels are hidden first and then set per case. LabelA23 shows whenever a suffix
            ' is typed, and LabelA24 shows only when that suffix contains a character listed by
            ' GetInvalidFileNameChars.
            Me.LabelA23.Visible = False
            Me.LabelA24.Visible = False
            If Len(Me.SuffixBoxA1.Text) >= 1 Then
                Dim t As Char() = System.IO.Path.GetInvalidFileNameChars
                Dim s As String = Me.SuffixBoxA1.Text
                ' IndexOfAny returns -1 when no listed character occurs. For example, "_small"
                ' passes, while "a/b" fails because '/' cannot appear in a file name.
                If s.IndexOfAny(t) < 0 Then
                    Me.LabelA24.Visible = False
                    Me.LabelA23.Visible = True
                    readyA = True
                    Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2b
                    Me.ReadyBoxA1.Image = My.Resources.ready1
                Else
                    Me.LabelA24.Visible = True
                    Me.LabelA23.Visible = True
                    readyA = False
                    Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2a
                    Me.ReadyBoxA1.Image = My.Resources.ready0
                End If
            Else
                Me.LabelA23.Visible = False
                readyA = False
                Me.DropBoxA1.BackgroundImage = My.Resources.DropImages2a
                Me.ReadyBoxA1.Image = My.Resources.ready0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialog opens on the folder already in ElseBoxA1 when there is one, otherwise under the
    ''' Desktop root. The chosen folder is written back only on OK, and TimerA2 validates it on its
    ''' next tick.
    ''' </summary>
    Private Sub SelectButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonA1.Click
        Dim dlg As New FolderBrowserDialog
        With dlg
            If Me.ElseBoxA1.Text <> "" Then
                Try
                    .SelectedPath = Me.ElseBoxA1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If
            .Description = "Please choose a folder where to export final images"
            If (.ShowDialog() = DialogResult.OK) Then
                Me.ElseBoxA1.Text = .SelectedPath
            End If
        End With
        ' The dialog is disposed after use so its window resources are released at once.
        dlg.Dispose()


    End Sub

    Private Sub JPEGBoxA1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JPEGBoxA1.KeyPress
        ' Only '0' to '9' and control keys such as Backspace reach the box, and every other
        ' character is swallowed.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Only values from 10 to 99 move TrackBarA10; other values leave it where it is. KeyDown fires
    ''' before the pressed key edits the text, so a newly typed value reaches the bar on the next
    ''' key pressed in the box, such as Enter.
    ''' </summary>
    Private Sub JPEGBoxA1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JPEGBoxA1.KeyDown
        If IsNumeric(Me.JPEGBoxA1.Text) Then
            If CInt(Me.JPEGBoxA1.Text) >= 10 And CInt(Me.JPEGBoxA1.Text) <= 99 Then Me.TrackBarA10.Value = CInt(Me.JPEGBoxA1.Text)
        End If
    End Sub
    Private Sub TrackBarA10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA10.Scroll
        ' The bar's integer value is written back as text, keeping the box and the bar in step
        ' whichever one the user moves.
        Me.JPEGBoxA1.Text = Me.TrackBarA10.Value
    End Sub

    'Dropbox 1 ----------------------------------------------------------------------------------------------------
    Private Sub DropBoxA1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxA1.DragEnter
        ' AndAlso skips the data query while readyA is False. When Effect is left at None, the
        ' cursor shows no-drop and DragDrop is not raised for this box.
        If readyA AndAlso e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub DropBoxA1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DropBoxA1.MouseDown
        ' A drag started here carries the form object rather than a file list, so it never passes
        ' the FileDrop test in the DragEnter handlers.
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub

    Private Sub DropBoxA1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxA1.DragDrop
        Dim files As System.Array
        ' The FileDrop data is an array of full path strings, one per dropped item; it is read
        ' late-bound through System.Array.
        files = e.Data.GetData(DataFormats.FileDrop)
        Dim ct As Integer = 0
        Dim i As Integer
        For i = 0 To files.Length - 1
            Dim fInfo As New System.IO.FileInfo(files(i))
            ' Attributes is a bit set, so the Directory bit is masked out before the compare.
            ' Dropped folders are skipped and are not searched.
            If (fInfo.Attributes And System.IO.FileAttributes.Directory) <> System.IO.FileAttributes.Directory Then
                'If file is not a folder...
                If LCase(fInfo.Extension) = ".bmp" Or LCase(fInfo.Extension) = ".jpg" Or LCase(fInfo.Extension) = ".jpeg" Or LCase(fInfo.Extension) = ".png" Or LCase(fInfo.Extension) = ".tif" Or LCase(fInfo.Extension) = ".tiff" Then
                    'And if extension equals that of an image...
                    Dim indir As String = fInfo.DirectoryName
                    Dim newext As String
                    Dim newfname As String
                    ' The output extension follows ComboBoxA2, not the input file, and the name
                    ' part keeps its case. For example, cat.PNG with index 2 becomes cat.jpg.
                    If Me.ComboBoxA2.SelectedIndex = 1 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".bmp"
                    ElseIf Me.ComboBoxA2.SelectedIndex = 2 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".jpg"
                    ElseIf Me.ComboBoxA2.SelectedIndex = 3 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".png"
                    ElseIf Me.ComboBoxA2.SelectedIndex = 4 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".tif"
                    Else
                        ' Exit Sub leaves the whole handler, so later files are not processed and
                        ' no count message appears. TimerA2 keeps readyA False while ComboBoxA2 is
                        ' at index 0, which keeps such drops out.
                        Exit Sub
                    End If
                    ' outpath is the full output file path, built from whichever destination
                    ' radio button is checked.
                    Dim outpath As String = Nothing
                    ' The suffix option writes beside the source, so C:\pics\cat.png with suffix
                    ' "_s" and JPEG becomes C:\pics\cat_s.jpg. The Desktop and folder options use
                    ' the bare name, so a same-named file there is replaced.
                    If Me.RadioButtonA2a.Checked = True Then outpath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), newfname & newext)
                    If Me.RadioButtonA2b.Checked = True Then outpath = Path.Combine(Me.ElseBoxA1.Text, newfname & newext)
                    If Me.RadioButtonA2c.Checked = True Then outpath = Path.Combine(indir, newfname & Me.SuffixBoxA1.Text & newext)
                    Try
                        'modify image...
                        Dim img As System.Drawing.Image = Nothing
                        ' The original is released before the save, so it can be saved over.
                        Dim original As System.Drawing.Image = System.Drawing.Image.FromFile(fInfo.FullName)
                        ' At most one of the three Ifs matches. With index 0, img stays Nothing
                        ' and the Save calls below fail into the catch, leaving the file
                        ' uncounted.
                        If Me.ComboBoxA1.SelectedIndex = 1 Then img = Monotone(original)
                        If Me.ComboBoxA1.SelectedIndex = 2 Then img = Sepia(original)
                        If Me.ComboBoxA1.SelectedIndex = 3 Then img = Emphasize(original, Me.TrackBarA1.Value, Me.TrackBarA2.Value, Me.TrackBarA3.Value)
                        original.Dispose()
                        'and save it...
                        If Me.ComboBoxA2.SelectedIndex = 1 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Bmp)
                        If Me.ComboBoxA2.SelectedIndex = 2 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Jpeg)
                        If Me.ComboBoxA2.SelectedIndex = 3 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Png)
                        If Me.ComboBoxA2.SelectedIndex = 4 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Tiff)
                        img.Dispose()
                        ' ct counts only files that got through loading, the effect, Save and
                        ' Dispose. Any exception is swallowed by the empty catch, and the loop
                        ' moves on to the next file.
                        ct = ct + 1
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next
        ' The message reports successes only; skipped folders, wrong extensions and failed files
        ' are not counted or named.
        MsgBox(CStr(ct) & " images are successfully processed.")
    End Sub
#End Region

#Region "Process B"
    'Process B - Variation ===========================================================================================================
    'Variation - Dropbox 1 - Default size controls
    Private Sub SizeBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SizeBoxB1.KeyPress
        ' The same digit filter as JPEGBoxA1 applies to all four size boxes, so typed text holds
        ' only '0' to '9'.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub SizeBoxB2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SizeBoxB2.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub WidthBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WidthBoxB1.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub HeightBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HeightBoxB1.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub 'KeyPress event handler specified for the textbox for numbers only.

    ''' <summary>
    ''' The percentage is applied to each non-empty, non-zero source size. For example, "75%" with
    ''' SizeBoxB1 at 1921 gives 1440.75, which rounds to 1441. Math.Round rounds halves to even, so
    ''' 50% of 1921 = 960.5 gives 960.
    ''' </summary>
    Private Sub ComboBoxB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxB1.SelectedIndexChanged
        If Me.ComboBoxB1.SelectedIndex <> 0 Then
            ' Replace strips the percent sign so CInt sees only the number, e.g. "75%" becomes 75.
            Dim Scale As Integer = CInt(Replace(Me.ComboBoxB1.Text, "%", ""))
            If Me.SizeBoxB1.Text <> "" And Me.SizeBoxB1.Text <> "0" Then Me.WidthBoxB1.Text = Math.Round((Scale * CInt(Me.SizeBoxB1.Text)) / 100)
            If Me.SizeBoxB2.Text <> "" And Me.SizeBoxB2.Text <> "0" Then Me.HeightBoxB1.Text = Math.Round((Scale * CInt(Me.SizeBoxB2.Text)) / 100)
        End If
    End Sub

    Private Sub TimerB1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerB1.Tick
        ' Only text that IsInteger accepts reaches CInt here. Anything else is left as typed, and
        ' TimerB0 rejects it.
        If IsInteger(Me.SizeBoxB1.Text) = True Then
            ' Values of 10000 and above are pulled back to 9999, the largest size TimerB0 takes.
            If CInt(Me.SizeBoxB1.Text) >= 10000 Then
                Me.SizeBoxB1.Text = "9999"
            End If
        End If
        If IsInteger(Me.SizeBoxB2.Text) = True Then
            If CInt(Me.SizeBoxB2.Text) >= 10000 Then
                Me.SizeBoxB2.Text = "9999"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter recomputes the width from the current percentage. This covers a size typed after the
    ''' percentage was picked, because SelectedIndexChanged fires only when the pick itself changes.
    ''' </summary>
    Private Sub SizeBoxB1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SizeBoxB1.KeyDown
        If e.KeyCode = Keys.Return Then
            If Me.ComboBoxB1.SelectedIndex <> 0 Then
                Dim Scale As Integer = CInt(Replace(Me.ComboBoxB1.Text, "%", ""))
                If Me.SizeBoxB1.Text <> "" And Me.SizeBoxB1.Text <> "0" Then Me.WidthBoxB1.Text = Math.Round((Scale * CInt(Me.SizeBoxB1.Text)) / 100)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the height counterpart of the Enter handling above: it scales SizeBoxB2 into
    ''' HeightBoxB1 by the same percentage.
    ''' </summary>
    Private Sub SizeBoxB2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SizeBoxB2.KeyDown
        If e.KeyCode = Keys.Return Then
            If Me.ComboBoxB1.SelectedIndex <> 0 Then
                Dim Scale As Integer = CInt(Replace(Me.ComboBoxB1.Text, "%", ""))
                If Me.SizeBoxB2.Text <> "" And Me.SizeBoxB2.Text <> "0" Then Me.HeightBoxB1.Text = Math.Round((Scale * CInt(Me.SizeBoxB2.Text)) / 100)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each size counts only when it is non-empty, accepted by IsInteger and between 1 and 9999.
    ''' For example, width 800 with height 0 hides GroupBoxB2, and 800 by 600 shows it.
    ''' </summary>
    Private Sub TimerB0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerB0.Tick
        'Variation - Debug valid size
        Dim step1 As Integer
        If Me.WidthBoxB1.Text <> "" Then
            If IsInteger(Me.WidthBoxB1.Text) = True Then
                If CInt(Me.WidthBoxB1.Text) >= 1 And CInt(Me.WidthBoxB1.Text) < 10000 Then
                    step1 = 1
                Else
                    step1 = 0
                End If
            Else
                step1 = 0
            End If
        Else
            step1 = 0
        End If

        Dim step2 As Integer
        If Me.HeightBoxB1.Text <> "" Then
            If IsInteger(Me.HeightBoxB1.Text) = True Then
                If CInt(Me.HeightBoxB1.Text) >= 1 And CInt(Me.HeightBoxB1.Text) < 10000 Then
                    step2 = 1
                Else
                    step2 = 0
                End If
            Else
                step2 = 0
            End If
        Else
            step2 = 0
        End If

        ' GroupBoxB2 is recomputed on every tick, so it hides again as soon as either size turns
        ' invalid.
        If step1 = 1 And step2 = 1 Then
            Me.GroupBoxB2.Visible = True
        Else
            Me.GroupBoxB2.Visible = False
        End If
    End Sub

    'Variation - Dropbox 2 - File conversions, export options and import/export actions.
    Private Sub TimerB2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerB2.Tick
        ' These are the same rules as TimerA2 but with no look to check. Only the output format
        ' and the destination decide readyB; the width and height checks in TimerB0 do not affect
        ' it.
        If Me.ComboBoxB2.SelectedIndex = 0 Or Me.ComboBoxB2.Text = "" Then
            readyB = False
            Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2a
            Me.ReadyBoxB1.Image = My.Resources.ready0
        ElseIf Me.RadioButtonB2a.Checked = True Then
            readyB = True
            Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2b
            Me.ReadyBoxB1.Image = My.Resources.ready1
        ElseIf Me.RadioButtonB2b.Checked = True Then
            If Me.ElseBoxB1.Text = "" Then
                readyB = False
                Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2a
                Me.ReadyBoxB1.Image = My.Resources.ready0
            ElseIf System.IO.Directory.Exists(Me.ElseBoxB1.Text) = False Then
                readyB = False
                Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2a
                Me.ReadyBoxB1.Image = My.Resources.ready0
            Else
                readyB = True
                Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2b
                Me.ReadyBoxB1.Image = My.Resources.ready1
            End If
        ElseIf Me.RadioButtonB2c.Checked = True Then
            Me.LabelB23.Visible = False
            Me.LabelB24.Visible = False
            ' The suffix must be non-empty and free of the characters listed by
            ' GetInvalidFileNameChars before readyB is set.
            If Len(Me.SuffixBoxB1.Text) >= 1 Then
                Dim t As Char() = System.IO.Path.GetInvalidFileNameChars
                Dim s As String = Me.SuffixBoxB1.Text
                If s.IndexOfAny(t) < 0 Then
                    Me.LabelB24.Visible = False
                    Me.LabelB23.Visible = True
                    readyB = True
                    Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2b
                    Me.ReadyBoxB1.Image = My.Resources.ready1
                Else
                    Me.LabelB24.Visible = True
                    Me.LabelB23.Visible = True
                    readyB = False
                    Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2a
                    Me.ReadyBoxB1.Image = My.Resources.ready0
                End If
            Else
                Me.LabelB23.Visible = False
                readyB = False
                Me.DropBoxB1.BackgroundImage = My.Resources.DropImages2a
                Me.ReadyBoxB1.Image = My.Resources.ready0
            End If
        End If
    End Sub

    ''' <summary>
    ''' This works like SelectButtonA1 but for ElseBoxB1, which TimerB2 validates on its next tick.
    ''' </summary>
    Private Sub SelectButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonB1.Click
        Dim dlg As New FolderBrowserDialog
        With dlg
            If Me.ElseBoxB1.Text <> "" Then
                Try
                    .SelectedPath = Me.ElseBoxB1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If
            .Description = "Please choose a folder where to export final images"
            If (.ShowDialog() = DialogResult.OK) Then
                Me.ElseBoxB1.Text = .SelectedPath
            End If
        End With
        dlg.Dispose()


    End Sub

    Private Sub JPEGBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JPEGBoxB1.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Like JPEGBoxA1, the text is read before the current key applies, and only 10 to 99 move
    ''' TrackBarB10.
    ''' </summary>
    Private Sub JPEGBoxB1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JPEGBoxB1.KeyDown
        If IsNumeric(Me.JPEGBoxB1.Text) Then
            If CInt(Me.JPEGBoxB1.Text) >= 10 And CInt(Me.JPEGBoxB1.Text) <= 99 Then Me.TrackBarB10.Value = CInt(Me.JPEGBoxB1.Text)
        End If
    End Sub
    Private Sub TrackBarB10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarB10.Scroll
        Me.JPEGBoxB1.Text = Me.TrackBarB10.Value
    End Sub

    'Variation - Dropbox 2 - Dropbox events
    Private Sub DropBoxB1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxB1.DragEnter
        ' readyB alone gates drops here, so a drop can arrive while GroupBoxB2 is hidden for
        ' invalid sizes.
        If readyB AndAlso e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub DropBoxB1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DropBoxB1.MouseDown
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub

    Private Sub DropBoxB1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxB1.DragDrop
        Dim files As System.Array
        ' As in section A, this is an array of dropped paths; folders and non-image extensions are
        ' skipped without being counted.
        files = e.Data.GetData(DataFormats.FileDrop)
        Dim ct As Integer = 0
        Dim i As Integer
        For i = 0 To files.Length - 1
            Dim fInfo As New System.IO.FileInfo(files(i))
            If (fInfo.Attributes And System.IO.FileAttributes.Directory) <> System.IO.FileAttributes.Directory Then
                'If file is not a folder...
                If LCase(fInfo.Extension) = ".bmp" Or LCase(fInfo.Extension) = ".jpg" Or LCase(fInfo.Extension) = ".jpeg" Or LCase(fInfo.Extension) = ".png" Or LCase(fInfo.Extension) = ".tif" Or LCase(fInfo.Extension) = ".tiff" Then
                    'And if extension equals that of an image...
                    Dim indir As String = fInfo.DirectoryName
                    Dim newext As String
                    Dim newfname As String
                    ' The format index maps to the extension exactly as in section A, and any
                    ' other index ends the handler through Exit Sub.
                    If Me.ComboBoxB2.SelectedIndex = 1 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".bmp"
                    ElseIf Me.ComboBoxB2.SelectedIndex = 2 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".jpg"
                    ElseIf Me.ComboBoxB2.SelectedIndex = 3 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".png"
                    ElseIf Me.ComboBoxB2.SelectedIndex = 4 Then
                        newfname = System.IO.Path.GetFileNameWithoutExtension(fInfo.FullName)
                        newext = ".tif"
                    Else
                        ' Leaving here also skips the count message for files already saved in
                        ' this drop.
                        Exit Sub
                    End If
                    Dim outpath As String = Nothing
                    ' Destination rules match section A: Desktop or the chosen folder with the
                    ' bare name, or the source folder with SuffixBoxB1 added before the new
                    ' extension.
                    If Me.RadioButtonB2a.Checked = True Then outpath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), newfname & newext)
                    If Me.RadioButtonB2b.Checked = True Then outpath = Path.Combine(Me.ElseBoxB1.Text, newfname & newext)
                    If Me.RadioButtonB2c.Checked = True Then outpath = Path.Combine(indir, newfname & Me.SuffixBoxB1.Text & newext)
                    Try
                        'modify image...
                        Dim img As System.Drawing.Image = Nothing
                        ' The typed width and height are used as given. Empty text makes CInt
                        ' throw, which the catch below turns into an uncounted file. Rescale
                        ' disposes the loaded original, so it can be saved over.
                        img = Rescale(System.Drawing.Image.FromFile(fInfo.FullName), CInt(Me.WidthBoxB1.Text), CInt(Me.HeightBoxB1.Text), System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic)
                        'and save it...
                        If Me.ComboBoxB2.SelectedIndex = 1 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Bmp)
                        ' Exactly one Save runs for the chosen format; a failure here skips the
                        ' count and moves to the next file.
                        If Me.ComboBoxB2.SelectedIndex = 2 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Jpeg)
                        If Me.ComboBoxB2.SelectedIndex = 3 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Png)
                        If Me.ComboBoxB2.SelectedIndex = 4 Then img.Save(outpath, System.Drawing.Imaging.ImageFormat.Tiff)
                        img.Dispose()
                        ' Only files that were fully rescaled, saved and disposed raise the count.
                        ct = ct + 1
                    Catch ex As Exception
                    End Try
                End If
            End If

        Next
        ' The count covers this drop only, because ct starts at 0 in each call.
        MsgBox(CStr(ct) & " images are successfully processed.")
    End Sub
#End Region

End Class
