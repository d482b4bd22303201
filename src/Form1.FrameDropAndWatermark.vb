' Frames images with a border and previews a text watermark. In region D, a sample image held in
' imgD is drawn again through RectFrame, Rescale and ShowPreview whenever the frame width or
' colour changes. TimerD2 keeps readyD in step with the chosen output format and destination, and
' DropBoxD1 accepts dropped files only while readyD is True; each dropped file is then framed and
' saved. In region E, a sample held in imgE is drawn again with Watermark from the current text,
' font, size, colour, opacity and scroll bar position on each scroll or Enter key. Both previews
' need a sample loaded first, because handlers that run earlier fail silently inside their Try
' blocks.
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "D"
    ''' <summary>
    ''' Redraws the framed preview when the frame colour changes. Any exception, for example when no
    ''' sample has been loaded into imgD yet, is swallowed.
    ''' </summary>
    Private Sub ColorBoxD1_BackColorChanged(sender As Object, e As EventArgs) Handles ColorBoxD1.BackColorChanged
        Try
            If TextBoxD1.Text <> "" Then


                ShowPreview(PictureBoxD1, Rescale(RectFrame(imgD, TrackBarD1.Value, Drawing2D.InterpolationMode.HighQualityBicubic), _
                                             PictureBoxD1.Width,
                                             PictureBoxD1.Height,
                                             Drawing2D.InterpolationMode.HighQualityBicubic))

                If TextBoxD1.Text <> "" Then
                    ' The label reports the sample size plus twice the track bar value, so an 800
                    ' x 600 sample with a value of 20 shows "840 x 640".
                    LabelD3.Text = "New dimensions: " & _
                        imgD.Width + TrackBarD1.Value * 2 & " x " & _
                        imgD.Height + TrackBarD1.Value * 2
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TrackBarD1_Scroll(sender As Object, e As EventArgs) Handles TrackBarD1.Scroll
        ' The text box is filled before the check below, so after a scroll it is never empty and
        ' the preview always redraws.
        TextBoxD1.Text = TrackBarD1.Value

        Try
            If TextBoxD1.Text <> "" Then

                ShowPreview(PictureBoxD1, Rescale(RectFrame(imgD, TrackBarD1.Value, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxD1.Width, PictureBoxD1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))

                If TextBoxD1.Text <> "" Then
                    LabelD3.Text = "New dimensions: " & _
                        imgD.Width + TrackBarD1.Value * 2 & " x " & _
                        imgD.Height + TrackBarD1.Value * 2
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only Enter applies the typed width. Non-numeric text makes CInt throw, and the empty Catch
    ''' leaves the track bar unchanged.
    ''' </summary>
    Private Sub TextBoxD1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxD1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Try
                If CInt(TextBoxD1.Text) > 0 Then
                    ' On this one-line If, both statements after Else belong to the Else branch. A
                    ' value above 500 is clamped, and both the track bar and the text show 500.
                    If CInt(TextBoxD1.Text) <= 500 Then TrackBarD1.Value = TextBoxD1.Text Else TrackBarD1.Value = 500 : TextBoxD1.Text = "500"

                    If TextBoxD1.Text <> "" Then
                        LabelD3.Text = "New dimensions: " & _
                            imgD.Width + TrackBarD1.Value * 2 & " x " & _
                            imgD.Height + TrackBarD1.Value * 2
                    End If

                Else
                    ' Zero or negative input resets the width to 20 and does not update the
                    ' dimensions label.
                    TrackBarD1.Value = 20 : TextBoxD1.Text = "20"


                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub SampleButtonD1_Click(sender As Object, e As EventArgs) Handles SampleButtonD1.Click
        Try

            myFNameD = FileBoxD1.Text
            myFPathD = System.IO.Path.GetFullPath(FileBoxD1.Text)
            ' The new image is loaded before the old one is disposed. If loading fails, imgD still
            ' holds the previous sample and the preview stays usable.
            Dim sampleD As System.Drawing.Image = System.Drawing.Image.FromFile(myFNameD)
            ' The sample it replaces is disposed.
            If Not IsNothing(imgD) Then imgD.Dispose()
            imgD = sampleD
            LabelD2.Text = "Original sample image: " & imgD.Width & " x " & imgD.Height

            ShowPreview(PictureBoxD1, Rescale(RectFrame(imgD, TrackBarD1.Value, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxD1.Width, PictureBoxD1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))

            If TextBoxD1.Text <> "" Then
                LabelD3.Text = "New dimensions: " & _
                    imgD.Width + TrackBarD1.Value * 2 & " x " & _
                    imgD.Height + TrackBarD1.Value * 2
            End If
        Catch fnfe As System.IO.FileNotFoundException
            ' Each failure clears the size label, so a stale size is not shown beside a file that
            ' did not load.
            MsgBox(AppTitle & " cannot locate the selected file.")
            LabelD2.Text = ""
        Catch flex As System.IO.FileLoadException
            MsgBox(AppTitle & " cannot load the selected file.")
            LabelD2.Text = ""
        Catch oom As OutOfMemoryException
            ' Image.FromFile reports an unknown image format as OutOfMemoryException.
            MsgBox(AppTitle & " cannot load the selected file.")
            LabelD2.Text = ""
        Catch ex As Exception
            ' Other errors also clear the label, without showing a message.
            LabelD2.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Polls the controls to decide whether drops are accepted. readyD is the only state that
    ''' DropBoxD1_DragEnter reads, and the two images give the user the same answer visually.
    ''' </summary>
    Private Sub TimerD2_Tick(sender As Object, e As EventArgs) Handles TimerD2.Tick

        'Preview Image
        If TextBoxD1.Text = "" Then GroupBoxD2.Visible = False Else GroupBoxD2.Visible = True

        'Drop Area
        If ComboBoxD2.SelectedIndex = 0 Or ComboBoxD2.Text = "" Then
            ' Index 0 or an empty combo means no output format is chosen, so DropBoxD1_DragDrop
            ' would have no extension to use.
            readyD = False
            DropBoxD1.BackgroundImage = My.Resources.DropImages2a
            ReadyBoxD1.Image = My.Resources.ready0
        ElseIf RadioButtonD2a.Checked = True Then
            ' The Desktop destination needs no further input.
            readyD = True
            DropBoxD1.BackgroundImage = My.Resources.DropImages2b
            ReadyBoxD1.Image = My.Resources.ready1
        ElseIf RadioButtonD2b.Checked Then
            If ElseBoxD1.Text = "" Then
                readyD = False
                DropBoxD1.BackgroundImage = My.Resources.DropImages2a
                ReadyBoxD1.Image = My.Resources.ready0
            ElseIf Not System.IO.Directory.Exists(ElseBoxD1.Text) Then
                readyD = False
                DropBoxD1.BackgroundImage = My.Resources.DropImages2a
                ReadyBoxD1.Image = My.Resources.ready0
            Else
                readyD = True
                DropBoxD1.BackgroundImage = My.Resources.DropImages2b
                ReadyBoxD1.Image = My.Resources.ready1
            End If
        ElseIf RadioButtonD2c.Checked Then
            ' Both hint labels are hidden first and then shown again below, according to the
            ' suffix check.
            LabelD23.Visible = False
            LabelD24.Visible = False

            'Check if Suffix contains illegal char

            If Len(SuffixBoxD1.Text) >= 1 Then
                Dim InvalidChars As Char() = System.IO.Path.GetInvalidFileNameChars()
                Dim mySuffix As String = SuffixBoxD1.Text
                ' IndexOfAny returns -1 when the suffix has none of the characters the file system
                ' rejects in names.
                If mySuffix.IndexOfAny(InvalidChars) < 0 Then

                    LabelD24.Visible = False
                    LabelD23.Visible = True
                    readyD = True
                    DropBoxD1.BackgroundImage = My.Resources.DropImages2b
                    ReadyBoxD1.Image = My.Resources.ready1
                Else
                    ' LabelD24 is shown only for a suffix that contains an invalid character.
                    LabelD24.Visible = True
                    LabelD23.Visible = True
                    readyD = False
                    DropBoxD1.BackgroundImage = My.Resources.DropImages2a
                    ReadyBoxD1.Image = My.Resources.ready0
                End If
            Else
                LabelD23.Visible = False

                readyD = False
                DropBoxD1.BackgroundImage = My.Resources.DropImages2a
                ReadyBoxD1.Image = My.Resources.ready0
            End If
        End If


    End Sub


    ''' <summary>
    ''' Opens a folder picker for the other-folder destination, starting from the folder already
    ''' typed in when possible.
    ''' </summary>
    Private Sub SelectButtonD1_Click(sender As Object, e As EventArgs) Handles SelectButtonD1.Click
        Dim MyFolderDiag As New FolderBrowserDialog

        With MyFolderDiag
            If Not ElseBoxD1.Text = "" Then
                Try
                    .SelectedPath = ElseBoxD1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If

            .Description = "Please choose a folder where to export final images"

            ' The text box changes only when the user confirms, so Cancel keeps the previous
            ' folder.
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ElseBoxD1.Text = .SelectedPath
            End If
        End With
        MyFolderDiag.Dispose()

    End Sub

    Private Sub DropBoxD1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxD1.DragEnter
        ' The Copy effect is set only while ready. Otherwise the effect stays None and
        ' DropBoxD1_DragDrop is not raised.
        If readyD = True Then
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub DropBoxD1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DropBoxD1.MouseDown
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub

    Private Sub DropBoxD1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxD1.DragDrop
        Dim a As Array
        ' For a file drop the data is an array of full paths, which may include folders.
        a = e.Data.GetData(DataFormats.FileDrop)
        Dim SourceD, ExtensionD, FNameD, TargetD As String
        Dim Count As Integer = 0

        For i As Integer = 0 To a.Length - 1
            Dim fi As New System.IO.FileInfo(a(i))
            ' Folders are skipped and are not searched for images.
            If ((fi.Attributes And FileAttributes.Directory) <> FileAttributes.Directory) Then
                ' Extensions are compared in lower case, so ".JPG" and ".jpg" are both accepted.
                If LCase(fi.Extension) = ".bmp" Or LCase(fi.Extension) = ".jpg" Or LCase(fi.Extension) = ".jpeg" _
                Or LCase(fi.Extension) = ".png" Or LCase(fi.Extension) = ".tif" Or LCase(fi.Extension) = ".tiff" Then
                    SourceD = fi.DirectoryName

                    ' The combo index picks the output extension. The Save branch below uses the
                    ' same index mapping.
                    If ComboBoxD2.SelectedIndex = 1 Then
                        FNameD = IO.Path.GetFileNameWithoutExtension(fi.FullName)
                        ExtensionD = ".bmp"
                    ElseIf ComboBoxD2.SelectedIndex = 2 Then
                        FNameD = IO.Path.GetFileNameWithoutExtension(fi.FullName)
                        ExtensionD = ".jpg"
                    ElseIf ComboBoxD2.SelectedIndex = 3 Then
                        FNameD = IO.Path.GetFileNameWithoutExtension(fi.FullName)
                        ExtensionD = ".png"
                    ElseIf ComboBoxD2.SelectedIndex = 4 Then
                        FNameD = IO.Path.GetFileNameWithoutExtension(fi.FullName)
                        ExtensionD = ".tif"
                    Else
                        ' An index outside 1 to 4 leaves the whole handler at once. The remaining
                        ' files and the count message are skipped.
                        Exit Sub
                    End If

                    TargetD = Nothing
                    If RadioButtonD2a.Checked = True Then
                        ' Desktop and other-folder targets keep the bare name, so images that
                        ' share a name overwrite each other there.
                        TargetD = Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop), FNameD & ExtensionD)
                    ElseIf RadioButtonD2b.Checked = True Then
                        TargetD = Path.Combine(ElseBoxD1.Text, FNameD & ExtensionD)
                    ElseIf RadioButtonD2c.Checked = True Then
                        ' The suffix goes between the name and the new extension. For example,
                        ' C:\pics\cat.png with suffix "_f" and index 2 becomes C:\pics\cat_f.jpg.
                        TargetD = Path.Combine(SourceD, FNameD & SuffixBoxD1.Text & ExtensionD)
                    End If

                    Try
                        Dim ImageD As System.Drawing.Image = Nothing
                        ' The original is released before the save, so it can be saved over.
                        Dim OriginalD As System.Drawing.Image = System.Drawing.Image.FromFile(fi.FullName)
                        ' The frame width is read from the track bar at drop time, so every file
                        ' in one drop gets the same width.
                        ImageD = RectFrame(OriginalD, TrackBarD1.Value, Drawing2D.InterpolationMode.HighQualityBicubic)
                        OriginalD.Dispose()

                        If ComboBoxD2.SelectedIndex = 1 Then
                            ImageD.Save(TargetD, System.Drawing.Imaging.ImageFormat.Bmp)
                        ElseIf ComboBoxD2.SelectedIndex = 2 Then
                            ImageD.Save(TargetD, System.Drawing.Imaging.ImageFormat.Jpeg)
                        ElseIf ComboBoxD2.SelectedIndex = 3 Then
                            ImageD.Save(TargetD, System.Drawing.Imaging.ImageFormat.Png)
                        ElseIf ComboBoxD2.SelectedIndex = 4 Then
                            ImageD.Save(TargetD, System.Drawing.Imaging.ImageFormat.Tiff)
                        End If
                        ImageD.Dispose()

                        ' Only files that reach this line are counted. A file that fails to load
                        ' or save is passed over silently by the empty Catch.
                        Count = Count + 1
                    Catch ex As Exception

                    End Try
                End If
            End If
        Next i
        ' The count covers only successful saves. Skipped folders and unsupported extensions are
        ' not reported.
        MsgBox(Count & " images are successfully processed.")

    End Sub

#End Region
#Region "E"
    ''' <summary>
    ''' ComboBoxE0 chooses the action: index 1 loads a watermark sample, and index 2 shows Form2.
    ''' TimerE1 disables the button at index 0.
    ''' </summary>
    Private Sub OpenButtonE1_Click(sender As Object, e As EventArgs) Handles OpenButtonE1.Click

        If ComboBoxE0.SelectedIndex = 1 Then

            Dim openDialog As New OpenFileDialog()
            openDialog.Filter =
             "Image Files (bmp, jpg, png, tif)|*.bmp;*.jpg; *.jpeg; *.png; *.tif; *.tiff"

            Dim myfold As String
            ' The dialog starts in the folder taken from B02_Read.set002 when that folder exists,
            ' and on the Desktop otherwise.
            myfold = B02_Read.set002
            If Not System.IO.Directory.Exists(myfold) Then

                openDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            Else
                openDialog.InitialDirectory = myfold
            End If


            openDialog.ShowDialog()
            Try

                myFNameE = openDialog.FileName
                ' If the dialog is cancelled, FileName is empty and GetFullPath throws. The last
                ' Catch then clears the label, and the empty myFNameE makes the other E handlers
                ' skip their redraw.
                myFPathE = System.IO.Path.GetFullPath(openDialog.FileName)

                Dim sampleE As System.Drawing.Image = System.Drawing.Image.FromFile(myFNameE)
                LabelE2.Text = "Original sample image: " & sampleE.Width & " x " & sampleE.Height

                ' The scroll bar ranges follow the image size, so the watermark position moves
                ' across the image's pixels. The sample it replaces is disposed.
                If Not IsNothing(imgE) Then imgE.Dispose()
                imgE = sampleE : HScrollBarE1.Maximum = imgE.Width : VScrollBarE1.Maximum = imgE.Height

                ' The track bar value becomes the alpha of the brush colour. The font size is
                ' parsed from the size combo, and non-numeric text throws into the general Catch.
                ColorE = ColorBoxE1.BackColor : SizeE = CInt(ComboBoxE5.Text) : BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))
                ' Index 0 of the font combo stands for the default family. Any other entry's text
                ' is used as the family name.
                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ShowPreview(PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))
                ' The brush and font are disposed only after Watermark has drawn with them. The
                ' fields are rebuilt from the controls before every preview.
                BrushE.Dispose() : FontE.Dispose()
                LabelE3.Text = "Watermark test at " & HScrollBarE1.Value & " ," & VScrollBarE1.Value

            Catch fnfe As System.IO.FileNotFoundException
                MsgBox(AppTitle & " cannot locate the selected file.")
                LabelE2.Text = ""
            Catch flex As System.IO.FileLoadException
                MsgBox(AppTitle & " cannot load the selected file.")
                LabelE2.Text = ""
            Catch oom As OutOfMemoryException
                ' Image.FromFile reports a file that is not a readable image this way.
                MsgBox(AppTitle & " cannot load the selected file.")
                LabelE2.Text = ""
            Catch ex As Exception
                LabelE2.Text = ""
            End Try
            openDialog.Dispose()
        ElseIf ComboBoxE0.SelectedIndex = 2 Then
            Form2.Show()
            ' If no position has been stored, Form2 is centred horizontally over this form and
            ' aligned with its top. For example, Left 100, Width 800 and a Form2 width of 400 give
            ' Form2.Left 300.
            If Form2LBox1.Text = "" Or Form2TBox1.Text = "" Then
                Form2.Left = Me.Left + (Me.Width - Form2.Width) / 2
                Form2.Top = Me.Top
            Else
                ' Otherwise, the stored text positions are converted to numbers and restore the
                ' earlier placement.
                Form2.Left = Form2LBox1.Text
                Form2.Top = Form2TBox1.Text
            End If
            Form2Box1.Text = "1"

        End If

    End Sub

    ''' <summary>
    ''' Draws wText onto a new Bitmap copied from Source, with the top-left of the text at pixel (H,
    ''' V). Source is left unchanged. The caller owns the returned bitmap.
    ''' </summary>
    Private Function Watermark(ByVal Source As System.Drawing.Image, ByVal wText As String, ByVal wFont As Font, _
               ByVal wBrush As Brush, ByVal H As Integer, ByVal V As Integer, ByVal fSize As Integer, _
               Optional ByVal Quality As System.Drawing.Drawing2D.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic) As System.Drawing.Image
        'This function watermarks an image with a custom message watermark. The bycubic interpolation is set to high by default. 
        If IsNothing(Source) Then
            ' Callers in this region wrap their calls in Try blocks that swallow this exception,
            ' so no preview appears for a missing sample.
            Throw New NullReferenceException("Error: Source not defined...")
        Else
            'Creating variables...
            Dim bmp As New Bitmap(Source)
            Dim graph As Graphics = Graphics.FromImage(bmp)

            ' H and V come from the scroll bars. Their maximums were set to the sample's width and
            ' height, so the text can start anywhere across the image.
            graph.DrawString(wText, wFont, wBrush, H, V)
            'Draws the text watermark at the given position...
            graph.InterpolationMode = Quality
            graph.Dispose()
            'Returns the created image...
            Return bmp
        End If
    End Function

    ''' <summary>
    ''' Keeps the open button disabled while no action is chosen in ComboBoxE0.
    ''' </summary>
    Private Sub TimerE1_Tick(sender As Object, e As EventArgs) Handles TimerE1.Tick
        If ComboBoxE0.SelectedIndex = 0 Then
            OpenButtonE1.Enabled = False
        Else
            OpenButtonE1.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Redraws the watermark preview at the new horizontal position. The handler does nothing until
    ''' a sample file name has been stored.
    ''' </summary>
    Private Sub HScrollBarE1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarE1.Scroll

        If myFNameE <> "" Then


            Try
                ColorE = ColorBoxE1.BackColor : SizeE = CInt(ComboBoxE5.Text) : BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))

                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ShowPreview(PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))
                BrushE.Dispose() : FontE.Dispose()
                LabelE3.Text = "Watermark test at " & HScrollBarE1.Value & " ," & VScrollBarE1.Value

            Catch ex As Exception


            End Try

        End If
    End Sub

    ''' <summary>
    ''' Same redraw for the vertical scroll bar. Both handlers read both scroll bars, so the label
    ''' always shows the full position.
    ''' </summary>
    Private Sub VScrollBarE1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBarE1.Scroll

        If myFNameE <> "" Then


            Try
                ColorE = ColorBoxE1.BackColor : SizeE = CInt(ComboBoxE5.Text) : BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))

                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ShowPreview(PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))
                BrushE.Dispose() : FontE.Dispose()
                LabelE3.Text = "Watermark test at " & HScrollBarE1.Value & " ," & VScrollBarE1.Value

            Catch ex As Exception


            End Try


        End If

    End Sub
    ''' <summary>
    ''' Pressing Enter in the text box applies new watermark text to the preview. The position label
    ''' is left as it is.
    ''' </summary>
    Private Sub wTextBoxE1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles wTextBoxE1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            If myFNameE <> "" Then


                Try
                    ColorE = ColorBoxE1.BackColor : SizeE = CInt(ComboBoxE5.Text) : BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))

                    If ComboBoxE4.SelectedIndex = 0 Then
                        FontE = New Font("Microsoft Sans Serif", SizeE)
                    Else
                        FontE = New Font(ComboBoxE4.Text, SizeE)
                    End If

                    ShowPreview(PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))
                    BrushE.Dispose() : FontE.Dispose()

                Catch ex As Exception


                End Try


            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter in the size combo applies a new font size. Text that is not an integer makes CInt
    ''' throw, and the preview is not redrawn.
    ''' </summary>
    Private Sub ComboBoxE5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxE5.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            If myFNameE <> "" Then

                Try
                    ColorE = ColorBoxE1.BackColor : SizeE = CInt(ComboBoxE5.Text) : BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))

                    If ComboBoxE4.SelectedIndex = 0 Then
                        FontE = New Font("Microsoft Sans Serif", SizeE)
                    Else
                        FontE = New Font(ComboBoxE4.Text, SizeE)
                    End If

                    ShowPreview(PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))
                    BrushE.Dispose() : FontE.Dispose()

                Catch ex As Exception


                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key, not only Enter. KeyDown fires before the key changes the text, so the
    ''' opacity is taken from the text as it was.
    ''' </summary>
    Private Sub oTextBoxE1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles oTextBoxE1.KeyDown

        Try
            ' Values of 100 or more are clamped to 100. Non-numeric text or a value below the
            ' track bar's minimum throws, and the empty Catch leaves the opacity unchanged.
            If CInt(oTextBoxE1.Text) >= 100 Then
                TrackBarE1.Value = 100

            Else
                TrackBarE1.Value = CInt(oTextBoxE1.Text)

            End If


        Catch ex As Exception

        End Try

        ' Only Enter redraws the preview. Other keys just update the track bar.
        If (e.KeyCode = Keys.Enter) Then
            If myFNameE <> "" Then

                Try
                    ColorE = ColorBoxE1.BackColor : SizeE = CInt(ComboBoxE5.Text) : BrushE = New SolidBrush(Color.FromArgb(TrackBarE1.Value, ColorE))

                    If ComboBoxE4.SelectedIndex = 0 Then
                        FontE = New Font("Microsoft Sans Serif", SizeE)
                    Else
                        FontE = New Font(ComboBoxE4.Text, SizeE)
                    End If

                    ShowPreview(PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, Drawing2D.InterpolationMode.HighQualityBicubic))
                    BrushE.Dispose() : FontE.Dispose()

                Catch ex As Exception


                End Try
            End If
        End If
    End Sub

#End Region
End Class
