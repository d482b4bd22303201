' Two tools share this form. In the first, dropped image files are skewed or flipped one at a time
' and saved in a chosen format to a chosen folder. In the second, a single sample image gets a
' solid-colored border of adjustable width, with a scaled preview. The drop handler reads every
' setting from the controls and counts each file whose load, transform and save all succeed. The
' frame tool keeps the loaded sample in imgD, so later handlers can redraw the preview without
' reopening the file. RectFrame takes its fill color from ColorBoxD1.BackColor rather than a
' parameter, so that color has to be set before a frame is drawn.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a drop of files onto DropBoxC1. ComboBoxC2 sets the output format and extension, the
    ''' C2 radio buttons set the output folder, and the C3 radio buttons set the operation; all are
    ''' read again for each file.
    ''' </summary>
    Private Sub DropBoxC1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxC1.DragDrop
        Dim PathF, FileExt, FileName As String
        Dim NewFilePath As String
        Dim MyFiles As Array
        Dim MyFile As FileInfo
        Dim img As System.Drawing.Image

        ' For a file drop the data is an array of full paths, one per dropped item; folders appear
        ' here too and are filtered below.
        MyFiles = e.Data.GetData(DataFormats.FileDrop)
        ' Counts only files that got through the whole Try block; failed files are not counted and
        ' produce no message of their own.
        Dim success As Integer = 0

        For i = 0 To MyFiles.Length - 1
            MyFile = New System.IO.FileInfo(MyFiles(i))

            ' Dropped folders are skipped, not searched; only the files dropped directly are
            ' processed.
            If (MyFile.Attributes And FileAttributes.Directory) <> _
                             FileAttributes.Directory Then

                ' LCase makes the match case-insensitive, so "Photo.JPG" is accepted; a file with
                ' any other extension is passed over without being counted.
                If LCase(MyFile.Extension) = ".bmp" Or LCase(MyFile.Extension) = ".jpg" Or LCase(MyFile.Extension) = ".jpeg" Or LCase(MyFile.Extension) = ".png" Or LCase(MyFile.Extension) = ".tif" Or LCase(MyFile.Extension) = ".tiff" Then

                    PathF = MyFile.DirectoryName

                    ' Indexes 1 to 4 pick BMP, JPEG, PNG or TIFF, and the same index picks the
                    ' encoder further down, so the extension written always matches the encoding.
                    ' The output keeps the source's base name, so "a.png" with index 2 becomes
                    ' "a.jpg".
                    If ComboBoxC2.SelectedIndex = 1 Then
                        FileName = System.IO.Path.GetFileNameWithoutExtension(MyFile.FullName)
                        FileExt = ".bmp"

                    ElseIf ComboBoxC2.SelectedIndex = 2 Then
                        FileName = System.IO.Path.GetFileNameWithoutExtension(MyFile.FullName)
                        FileExt = ".jpg"

                    ElseIf ComboBoxC2.SelectedIndex = 3 Then
                        FileName = System.IO.Path.GetFileNameWithoutExtension(MyFile.FullName)
                        FileExt = ".png"

                    ElseIf ComboBoxC2.SelectedIndex = 4 Then
                        FileName = System.IO.Path.GetFileNameWithoutExtension(MyFile.FullName)
                        FileExt = ".tif"

                    Else
                        ' Leaves the whole handler, not just this file: with index 0 or no
                        ' selection, no further file is processed and no count is shown.
                        Exit Sub
                    End If

                    ' Reset for each file; if none of the three folder radio buttons is checked,
                    ' the path stays Nothing, Save throws inside the Try, and the file is not
                    ' counted.
                    NewFilePath = Nothing

                    If RadioButtonC2a.Checked = True Then
                        ' Files from different folders that share a base name, such as two files
                        ' named "a.png", map to the same desktop path, and Image.Save replaces an
                        ' existing file, so the later one wins.
                        NewFilePath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), FileName + FileExt)

                    ElseIf RadioButtonC2b.Checked = True Then
                        ' The folder typed in ElseBoxC1 is combined as given; if the folder
                        ' doesn't exist, Save fails inside the Try and the file is not counted.
                        NewFilePath = Path.Combine(ElseBoxC1.Text, FileName + FileExt)

                    ElseIf RadioButtonC2c.Checked = True Then
                        ' Writes beside the source with SuffixBoxC1 inserted before the extension:
                        ' "a.png" with suffix "_x" and index 3 becomes "a_x.png" in the same
                        ' folder.
                        NewFilePath = Path.Combine(PathF, FileName + SuffixBoxC1.Text + FileExt)

                    End If

                    ' Any exception from loading, transforming or saving is swallowed here, and
                    ' the loop moves on to the next file.
                    Try

                        ' img is reset for every file so that, when no operation radio button is
                        ' checked, the previous file's result is not saved again. Save on Nothing
                        ' then throws inside the Try and the file is not counted.
                        img = Nothing

                        ' The original is released before the save, so it can be saved over.
                        Dim original As System.Drawing.Image = System.Drawing.Image.FromFile(MyFile.FullName)

                        If RadioButtonC3a.Checked = True Then
                            ' Convert.ToInt32 rounds the Decimal from the up-down control to the
                            ' nearest integer, with halves going to the even neighbour, so 2.5
                            ' becomes 2 and 3.5 becomes 4.
                            img = SkewH(original, Convert.ToInt32(NumericUpDownC1.Value), InterpolationMode.HighQualityBicubic)

                        ElseIf RadioButtonC3b.Checked = True Then
                            img = SkewV(original, Convert.ToInt32(NumericUpDownC2.Value), InterpolationMode.HighQualityBicubic)

                        ElseIf RadioButtonC3c.Checked = True Then
                            ' The flips take only the source and the interpolation mode;
                            ' NumericUpDownC1 and NumericUpDownC2 play no part in them.
                            img = FlipH(original, InterpolationMode.HighQualityBicubic)

                        ElseIf RadioButtonC3d.Checked = True Then
                            img = FlipV(original, InterpolationMode.HighQualityBicubic)

                        End If
                        ' SkewH, SkewV, FlipH and FlipV must return an image that doesn't draw on
                        ' original afterwards, since original is disposed here, before img is
                        ' saved.
                        original.Dispose()

                        ' Uses the same index as the extension choice above; index 0 never reaches
                        ' this point because of the early Exit Sub.
                        If ComboBoxC2.SelectedIndex = 1 Then
                            img.Save(NewFilePath, ImageFormat.Bmp)

                        ElseIf ComboBoxC2.SelectedIndex = 2 Then
                            img.Save(NewFilePath, ImageFormat.Jpeg)

                        ElseIf ComboBoxC2.SelectedIndex = 3 Then
                            img.Save(NewFilePath, ImageFormat.Png)

                        ElseIf ComboBoxC2.SelectedIndex = 4 Then
                            img.Save(NewFilePath, ImageFormat.Tiff)

                        End If
                        img.Dispose()

                        ' Counted only after Save and Dispose have both returned without throwing.
                        success = success + 1


                    Catch ex As Exception


                    End Try

                End If

            End If

        Next

        ' Reached only when the loop ends normally; the count can be zero, for example when every
        ' dropped item was a folder or an unsupported type.
        MsgBox(success & " images are successfully processed.")

        Exit Sub

    End Sub

    ''' <summary>
    ''' ComboBoxD0 picks the action: index 1 loads a sample image for framing and index 2 shows
    ''' Form2. Any other index does nothing, and TimerD1 keeps the button disabled at index 0.
    ''' </summary>
    Private Sub OpenButtonD1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenButtonD1.Click

        If ComboBoxD0.SelectedIndex = 1 Then
            Dim openfiledialog As New OpenFileDialog
            Dim PicPath As String

            openfiledialog.Filter = "Image Files (bmp, jpg, png, tif)|*.bmp;*.jpg; *.jpeg; *.png; *.tif; *.tiff"

            ' set002 is treated as a folder path; if it doesn't name an existing folder, the
            ' dialog starts on the Desktop instead.
            PicPath = set002

            If Not Directory.Exists(PicPath) Then
                openfiledialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            Else
                openfiledialog.InitialDirectory = PicPath
            End If

            ' The dialog result isn't checked; whatever name it returns is loaded below, and if
            ' that load fails, a Catch clears LabelD2 and imgD keeps the earlier sample.
            openfiledialog.ShowDialog()

            Try
                ' myFNameD and myFPathD are form fields; both are set before the load, so they
                ' take the new name even when that file then fails to load.
                myFNameD = openfiledialog.FileName()
                myFPathD = System.IO.Path.GetFullPath(openfiledialog.FileName())

                ' Image.FromFile keeps the file open for as long as the image lives, which here is
                ' until the sample is replaced and disposed at the next successful open.
                Dim sampleD As Image = System.Drawing.Image.FromFile(myFNameD)
                LabelD2.Text = "Original sample image: " & sampleD.Width() & " x " & sampleD.Height()

                ' The sample it replaces is disposed.
                If Not IsNothing(imgD) Then imgD.Dispose()
                ' imgD is set only after the load has succeeded, so a failed open leaves the
                ' previous sample in place for the color list's redraw.
                imgD = sampleD
                ' The border width comes from TrackBarD1.Value; the full-size framed image goes to
                ' Rescale with the picture box's size before ShowPreview receives it.
                ShowPreview(PictureBoxD1, Rescale(RectFrame(imgD, TrackBarD1.Value), PictureBoxD1.Width, PictureBoxD1.Height, InterpolationMode.HighQualityBicubic))

                If TextBoxD1.Text <> "" Then
                    ' "&" binds more loosely than "+" and "*", so the sums are computed first: an
                    ' 800 x 600 sample with a track bar value of 10 shows "New dimensions: 820 x
                    ' 620", the size RectFrame produces.
                    LabelD3.Text = "New dimensions: " & imgD.Width + TrackBarD1.Value * 2 & " x " & imgD.Height + TrackBarD1.Value * 2
                End If

            Catch FNFex As FileNotFoundException
                ' The specific Catch clauses come first because VB tries them in order, and the
                ' general Exception clause would otherwise take every error.
                MsgBox(AppTitle & " cannot locate the selected file.")
                LabelD2.Text = ""

            Catch FLex As FileLoadException
                MsgBox(AppTitle & " cannot load the selected file.")
                LabelD2.Text = ""

            Catch OOMex As OutOfMemoryException
                ' Image.FromFile reports a file that is not a readable image this way.
                MsgBox(AppTitle & " cannot load the selected file.")
                LabelD2.Text = ""

            Catch ex As Exception
                ' Any other failure only clears the label, with no message.
                LabelD2.Text = ""

            End Try
            ' Reached on every path through this branch, since every exception above is caught.
            openfiledialog.Dispose()

        ElseIf ComboBoxD0.SelectedIndex = 2 Then
            ' Form2 here is the default form instance, so repeated clicks show the same window
            ' rather than new ones.
            Form2.Show()

            ' If either saved position text is empty, the window is placed by the default rule.
            ' For example, a main form with Left 100 and Width 800 and a Form2 of Width 400 gives
            ' Left 100 + (800 - 400) / 2 = 300: centred horizontally and aligned with the main
            ' form's top.
            If Form2LBox1.Text = "" Or Form2TBox1.Text = "" Then
                ' "/" yields a Double that is rounded when assigned to the Integer Left, with
                ' halves going to even: a width difference of 401 gives 200.5, which becomes 200.
                Form2.Left = Me.Left + ((Me.Width - Form2.Width) / 2)
                Form2.Top = Me.Top
            Else
                ' The saved texts are converted implicitly to Integer, so they must hold numbers;
                ' they are used only when both are filled.
                Form2.Left = Form2LBox1.Text
                Form2.Top = Form2TBox1.Text
            End If

            Form2Box1.Text = "1"

        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Returns a new bitmap that is Border pixels larger on every side: an 800 x 600 source with
    ''' Border 10 gives 820 x 620, with the source drawn at (10, 10). The caller owns the result.
    ''' Border 0 gives a same-size copy. A Border of -5 gives a smaller bitmap with the source drawn
    ''' at (-5, -5) and its edges cut off, and a Border that makes a side zero or less makes the
    ''' Bitmap constructor throw.
    ''' </summary>
    Private Function RectFrame(ByVal Source As Image, ByVal Border As Integer, Optional ByVal Quality As System.Drawing.Drawing2D.InterpolationMode = InterpolationMode.HighQualityBicubic) As Image
        ' A missing source is reported as a NullReferenceException with its own message, before
        ' any bitmap is allocated.
        If IsNothing(Source) Then
            Throw New System.NullReferenceException("Error: Source not defined...")
        End If

        Dim B As Bitmap
        Dim G As Graphics
        Dim R1 As New Rectangle

        R1.Width = Source.Width + (Border * 2)
        R1.Height = Source.Height + (Border * 2)
        ' The new bitmap uses 32-bit ARGB pixels; Clear then sets every pixel, so the border needs
        ' no separate drawing.
        B = New Bitmap(R1.Width, R1.Height)
        ' Drawing into a rectangle of the source's pixel size fixes the drawn size in pixels, so a
        ' source whose DPI differs from the screen's is neither enlarged nor shrunk, as it could
        ' be if drawn by position alone.
        Dim Rect2 As New Rectangle(Border, Border, Source.Width, Source.Height)
        G = Graphics.FromImage(B)

        ' The fill color is read from the control at call time, so callers change the frame color
        ' by setting ColorBoxD1.BackColor first, as ComboBoxD1_SelectedIndexChanged does.
        G.Clear(ColorBoxD1.BackColor)
        G.InterpolationMode = Quality
        G.DrawImage(Source, Rect2)
        ' The Graphics is disposed before returning; the bitmap is not, since it is the result.
        G.Dispose()
        RectFrame = B

    End Function

    ''' <summary>
    ''' Polls ComboBoxD0 on each tick instead of reacting to its change event, so the button state
    ''' follows the selection within one timer interval.
    ''' </summary>
    Private Sub TimerD1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerD1.Tick
        ' Index 0 disables the button because OpenButtonD1_Click does nothing for that index.
        If ComboBoxD0.SelectedIndex = 0 Then
            OpenButtonD1.Enabled = False
        Else
            OpenButtonD1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Maps each list index to a named System.Drawing color, stores it as the frame color in
    ''' ColorBoxD1, then redraws the preview so the change shows at once. The index order must match
    ''' the items in ComboBoxD1; inserting an item shifts every color after it.
    ''' </summary>
    Private Sub ComboBoxD1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxD1.SelectedIndexChanged
        ' Indexes 0 and 1 both give White. An index outside 0 to 138, such as -1 when nothing is
        ' selected, leaves the color unchanged, and the preview is still redrawn.
        If ComboBoxD1.SelectedIndex = 0 Then
            ColorBoxD1.BackColor = System.Drawing.Color.White
        ElseIf ComboBoxD1.SelectedIndex = 1 Then
            ColorBoxD1.BackColor = System.Drawing.Color.White

        ElseIf ComboBoxD1.SelectedIndex = 2 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Black


        ElseIf ComboBoxD1.SelectedIndex = 3 Then
            ColorBoxD1.BackColor = System.Drawing.Color.AliceBlue
        ElseIf ComboBoxD1.SelectedIndex = 4 Then
            ColorBoxD1.BackColor = System.Drawing.Color.AntiqueWhite
        ElseIf ComboBoxD1.SelectedIndex = 5 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Aqua
        ElseIf ComboBoxD1.SelectedIndex = 6 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Aquamarine
        ElseIf ComboBoxD1.SelectedIndex = 7 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Azure
        ElseIf ComboBoxD1.SelectedIndex = 8 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Beige
        ElseIf ComboBoxD1.SelectedIndex = 9 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Bisque
        ElseIf ComboBoxD1.SelectedIndex = 10 Then
            ColorBoxD1.BackColor = System.Drawing.Color.BlanchedAlmond
        ElseIf ComboBoxD1.SelectedIndex = 11 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Blue
        ElseIf ComboBoxD1.SelectedIndex = 12 Then
            ColorBoxD1.BackColor = System.Drawing.Color.BlueViolet
        ElseIf ComboBoxD1.SelectedIndex = 13 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Brown
        ElseIf ComboBoxD1.SelectedIndex = 14 Then
            ColorBoxD1.BackColor = System.Drawing.Color.BurlyWood
        ElseIf ComboBoxD1.SelectedIndex = 15 Then
            ColorBoxD1.BackColor = System.Drawing.Color.CadetBlue
        ElseIf ComboBoxD1.SelectedIndex = 16 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Chartreuse
        ElseIf ComboBoxD1.SelectedIndex = 17 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Chocolate
        ElseIf ComboBoxD1.SelectedIndex = 18 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Coral
        ElseIf ComboBoxD1.SelectedIndex = 19 Then
            ColorBoxD1.BackColor = System.Drawing.Color.CornflowerBlue
        ElseIf ComboBoxD1.SelectedIndex = 20 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Cornsilk
        ElseIf ComboBoxD1.SelectedIndex = 21 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Crimson
        ElseIf ComboBoxD1.SelectedIndex = 22 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Cyan
        ElseIf ComboBoxD1.SelectedIndex = 23 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkBlue
        ElseIf ComboBoxD1.SelectedIndex = 24 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkCyan
        ElseIf ComboBoxD1.SelectedIndex = 25 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkGoldenrod
        ElseIf ComboBoxD1.SelectedIndex = 26 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkGray
        ElseIf ComboBoxD1.SelectedIndex = 27 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkGreen
        ElseIf ComboBoxD1.SelectedIndex = 28 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkKhaki
        ElseIf ComboBoxD1.SelectedIndex = 29 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkMagenta
        ElseIf ComboBoxD1.SelectedIndex = 30 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkOliveGreen
        ElseIf ComboBoxD1.SelectedIndex = 31 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkOrange
        ElseIf ComboBoxD1.SelectedIndex = 32 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkOrchid
        ElseIf ComboBoxD1.SelectedIndex = 33 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkRed
        ElseIf ComboBoxD1.SelectedIndex = 34 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkSalmon
        ElseIf ComboBoxD1.SelectedIndex = 35 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkSeaGreen
        ElseIf ComboBoxD1.SelectedIndex = 36 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkSlateBlue
        ElseIf ComboBoxD1.SelectedIndex = 37 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkSlateGray
        ElseIf ComboBoxD1.SelectedIndex = 38 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkTurquoise
        ElseIf ComboBoxD1.SelectedIndex = 39 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DarkViolet
        ElseIf ComboBoxD1.SelectedIndex = 40 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DeepPink
        ElseIf ComboBoxD1.SelectedIndex = 41 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DeepSkyBlue
        ElseIf ComboBoxD1.SelectedIndex = 42 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DimGray
        ElseIf ComboBoxD1.SelectedIndex = 43 Then
            ColorBoxD1.BackColor = System.Drawing.Color.DodgerBlue
        ElseIf ComboBoxD1.SelectedIndex = 44 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Firebrick
        ElseIf ComboBoxD1.SelectedIndex = 45 Then
            ColorBoxD1.BackColor = System.Drawing.Color.FloralWhite
        ElseIf ComboBoxD1.SelectedIndex = 46 Then
            ColorBoxD1.BackColor = System.Drawing.Color.ForestGreen
        ElseIf ComboBoxD1.SelectedIndex = 47 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Fuchsia
        ElseIf ComboBoxD1.SelectedIndex = 48 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Gainsboro
        ElseIf ComboBoxD1.SelectedIndex = 49 Then
            ColorBoxD1.BackColor = System.Drawing.Color.GhostWhite
        ElseIf ComboBoxD1.SelectedIndex = 50 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Gold
        ElseIf ComboBoxD1.SelectedIndex = 51 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Goldenrod
        ElseIf ComboBoxD1.SelectedIndex = 52 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Gray
        ElseIf ComboBoxD1.SelectedIndex = 53 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Green
        ElseIf ComboBoxD1.SelectedIndex = 54 Then
            ColorBoxD1.BackColor = System.Drawing.Color.GreenYellow
        ElseIf ComboBoxD1.SelectedIndex = 55 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Honeydew
        ElseIf ComboBoxD1.SelectedIndex = 56 Then
            ColorBoxD1.BackColor = System.Drawing.Color.HotPink
        ElseIf ComboBoxD1.SelectedIndex = 57 Then
            ColorBoxD1.BackColor = System.Drawing.Color.IndianRed
        ElseIf ComboBoxD1.SelectedIndex = 58 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Indigo
        ElseIf ComboBoxD1.SelectedIndex = 59 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Ivory
        ElseIf ComboBoxD1.SelectedIndex = 60 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Khaki
        ElseIf ComboBoxD1.SelectedIndex = 61 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Lavender
        ElseIf ComboBoxD1.SelectedIndex = 62 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LavenderBlush
        ElseIf ComboBoxD1.SelectedIndex = 63 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LawnGreen
        ElseIf ComboBoxD1.SelectedIndex = 64 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LemonChiffon
        ElseIf ComboBoxD1.SelectedIndex = 65 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightBlue
        ElseIf ComboBoxD1.SelectedIndex = 66 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightCoral
        ElseIf ComboBoxD1.SelectedIndex = 67 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightCyan
        ElseIf ComboBoxD1.SelectedIndex = 68 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        ElseIf ComboBoxD1.SelectedIndex = 69 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightGray
        ElseIf ComboBoxD1.SelectedIndex = 70 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightGreen
        ElseIf ComboBoxD1.SelectedIndex = 71 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightPink
        ElseIf ComboBoxD1.SelectedIndex = 72 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightSalmon
        ElseIf ComboBoxD1.SelectedIndex = 73 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightSeaGreen
        ElseIf ComboBoxD1.SelectedIndex = 74 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightSkyBlue
        ElseIf ComboBoxD1.SelectedIndex = 75 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightSlateGray
        ElseIf ComboBoxD1.SelectedIndex = 76 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightSteelBlue
        ElseIf ComboBoxD1.SelectedIndex = 77 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LightYellow
        ElseIf ComboBoxD1.SelectedIndex = 78 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Lime
        ElseIf ComboBoxD1.SelectedIndex = 79 Then
            ColorBoxD1.BackColor = System.Drawing.Color.LimeGreen
        ElseIf ComboBoxD1.SelectedIndex = 80 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Linen
        ElseIf ComboBoxD1.SelectedIndex = 81 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Magenta
        ElseIf ComboBoxD1.SelectedIndex = 82 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Maroon
        ElseIf ComboBoxD1.SelectedIndex = 83 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumAquamarine
        ElseIf ComboBoxD1.SelectedIndex = 84 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumBlue
        ElseIf ComboBoxD1.SelectedIndex = 85 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumOrchid
        ElseIf ComboBoxD1.SelectedIndex = 86 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumPurple
        ElseIf ComboBoxD1.SelectedIndex = 87 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumSeaGreen
        ElseIf ComboBoxD1.SelectedIndex = 88 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumSlateBlue
        ElseIf ComboBoxD1.SelectedIndex = 89 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumSpringGreen
        ElseIf ComboBoxD1.SelectedIndex = 90 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumTurquoise
        ElseIf ComboBoxD1.SelectedIndex = 91 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MediumVioletRed
        ElseIf ComboBoxD1.SelectedIndex = 92 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MidnightBlue
        ElseIf ComboBoxD1.SelectedIndex = 93 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MintCream
        ElseIf ComboBoxD1.SelectedIndex = 94 Then
            ColorBoxD1.BackColor = System.Drawing.Color.MistyRose
        ElseIf ComboBoxD1.SelectedIndex = 95 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Moccasin
        ElseIf ComboBoxD1.SelectedIndex = 96 Then
            ColorBoxD1.BackColor = System.Drawing.Color.NavajoWhite
        ElseIf ComboBoxD1.SelectedIndex = 97 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Navy
        ElseIf ComboBoxD1.SelectedIndex = 98 Then
            ColorBoxD1.BackColor = System.Drawing.Color.OldLace
        ElseIf ComboBoxD1.SelectedIndex = 99 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Olive
        ElseIf ComboBoxD1.SelectedIndex = 100 Then
            ColorBoxD1.BackColor = System.Drawing.Color.OliveDrab
        ElseIf ComboBoxD1.SelectedIndex = 101 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Orange
        ElseIf ComboBoxD1.SelectedIndex = 102 Then
            ColorBoxD1.BackColor = System.Drawing.Color.OrangeRed
        ElseIf ComboBoxD1.SelectedIndex = 103 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Orchid
        ElseIf ComboBoxD1.SelectedIndex = 104 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PaleGoldenrod
        ElseIf ComboBoxD1.SelectedIndex = 105 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PaleGreen
        ElseIf ComboBoxD1.SelectedIndex = 106 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PaleTurquoise
        ElseIf ComboBoxD1.SelectedIndex = 107 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PaleVioletRed
        ElseIf ComboBoxD1.SelectedIndex = 108 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PapayaWhip
        ElseIf ComboBoxD1.SelectedIndex = 109 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PeachPuff
        ElseIf ComboBoxD1.SelectedIndex = 110 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Peru
        ElseIf ComboBoxD1.SelectedIndex = 111 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Pink
        ElseIf ComboBoxD1.SelectedIndex = 112 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Plum
        ElseIf ComboBoxD1.SelectedIndex = 113 Then
            ColorBoxD1.BackColor = System.Drawing.Color.PowderBlue
        ElseIf ComboBoxD1.SelectedIndex = 114 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Purple
        ElseIf ComboBoxD1.SelectedIndex = 115 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Red
        ElseIf ComboBoxD1.SelectedIndex = 116 Then
            ColorBoxD1.BackColor = System.Drawing.Color.RosyBrown
        ElseIf ComboBoxD1.SelectedIndex = 117 Then
            ColorBoxD1.BackColor = System.Drawing.Color.RoyalBlue
        ElseIf ComboBoxD1.SelectedIndex = 118 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SaddleBrown
        ElseIf ComboBoxD1.SelectedIndex = 119 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Salmon
        ElseIf ComboBoxD1.SelectedIndex = 120 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SandyBrown
        ElseIf ComboBoxD1.SelectedIndex = 121 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SeaGreen
        ElseIf ComboBoxD1.SelectedIndex = 122 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SeaShell
        ElseIf ComboBoxD1.SelectedIndex = 123 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Sienna
        ElseIf ComboBoxD1.SelectedIndex = 124 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Silver
        ElseIf ComboBoxD1.SelectedIndex = 125 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SkyBlue
        ElseIf ComboBoxD1.SelectedIndex = 126 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SlateBlue
        ElseIf ComboBoxD1.SelectedIndex = 127 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SlateGray
        ElseIf ComboBoxD1.SelectedIndex = 128 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Snow
        ElseIf ComboBoxD1.SelectedIndex = 129 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SpringGreen
        ElseIf ComboBoxD1.SelectedIndex = 130 Then
            ColorBoxD1.BackColor = System.Drawing.Color.SteelBlue
        ElseIf ComboBoxD1.SelectedIndex = 131 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Tan
        ElseIf ComboBoxD1.SelectedIndex = 132 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Teal
        ElseIf ComboBoxD1.SelectedIndex = 133 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Thistle
        ElseIf ComboBoxD1.SelectedIndex = 134 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Tomato
        ElseIf ComboBoxD1.SelectedIndex = 135 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Turquoise
        ElseIf ComboBoxD1.SelectedIndex = 136 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Violet
        ElseIf ComboBoxD1.SelectedIndex = 137 Then
            ColorBoxD1.BackColor = System.Drawing.Color.Wheat
        ElseIf ComboBoxD1.SelectedIndex = 138 Then
            ColorBoxD1.BackColor = System.Drawing.Color.WhiteSmoke
        End If

        ' Runs after the color is set, since RectFrame reads ColorBoxD1.BackColor. Errors are
        ' swallowed; for example, RectFrame throws while imgD is still Nothing, so choosing a
        ' color before opening a sample only sets the color.
        Try
            ' The preview is redrawn only when TextBoxD1 holds text, the same condition the open
            ' handler uses for its dimensions label.
            If TextBoxD1.Text <> "" Then
                ShowPreview(PictureBoxD1, Rescale(RectFrame(imgD, TrackBarD1.Value), PictureBoxD1.Width, PictureBoxD1.Height, InterpolationMode.HighQualityBicubic))
            End If

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' A custom color goes straight into ColorBoxD1.BackColor; the preview isn't redrawn here, so
    ''' the frame shows the new color the next time RectFrame runs, such as after opening a sample.
    ''' </summary>
    Private Sub ColorButtonD1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorButtonD1.Click
        Dim myColorDialog As New ColorDialog()

        ' Only OK changes the color; cancelling keeps the previous frame color.
        If (myColorDialog.ShowDialog() = DialogResult.OK) Then
            ColorBoxD1.BackColor = myColorDialog.Color
        End If
        myColorDialog.Dispose()

    End Sub

End Class
