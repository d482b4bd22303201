' Loads a sample image, previews it skewed horizontally or vertically or mirrored, and also
' decides when the drop box may accept files. Each loaded file is held twice: imgC0 keeps the
' original size for the "New dimensions" labels, and imgC is the source every preview is redrawn
' from, so edits never pile up. The radio buttons, up-down boxes and direction checkboxes each
' redraw the preview from imgC, and TimerC1 keeps the group box, the dimension label and the Open
' button in step with them on every tick. TimerC2 sets readyC from the output options, and
' DragEnter reads readyC, so drops only work after a tick has found the options complete. Until a
' file is loaded, imgC is Nothing and the preview handlers' Catch blocks absorb the resulting
' errors.
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------
    'VARIABLE DEFINITION 


    '-----------------------------------------------------------------------------------
    'BUTTON CLICK TO LOAD A SAMPLE IMAGE FOR EDITING 

    Private Sub OpenButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButtonC1.Click

        ' Index 1 opens a file dialog and index 2 shows Form2; index 0 does nothing here, and
        ' TimerC1 also disables the button for it.
        If ComboBoxC0.SelectedIndex = 1 Then

            Dim OFDbox1 As New OpenFileDialog()
            OFDbox1.Filter = "Image Files (bmp, jpg, png, tif)|*.bmp;*.jpg; *.jpeg; *.png; *.tif; *.tiff"
            ' The folder held in B02_Read.set002 becomes the start folder only if it exists;
            ' otherwise the dialog starts on the desktop.
            Dim myfold As String = B02_Read.set002
            If Not System.IO.Directory.Exists(myfold) Then
                OFDbox1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
            Else
                OFDbox1.InitialDirectory = myfold
            End If
            ' The dialog result is not checked, so on Cancel FileName is empty and the loading
            ' below throws, landing in a Catch that clears LabelC3.
            OFDbox1.ShowDialog()

            Try
                myFNameC = OFDbox1.FileName
                myFPathC = System.IO.Path.GetFullPath(OFDbox1.FileName)
                ' Both images are loaded before the preview so the size labels and the transforms
                ' work from the same file. The two they replace are disposed.
                Dim sampleC As Image = Bitmap.FromFile(myFNameC)
                Me.LabelC3.Text = "Original sample image: " & sampleC.Width & " x " & sampleC.Height

                ' The new file is already loaded at this point, so an unreadable file throws
                ' before the current pair is disposed and the old preview source stays valid.
                ' imgC0 and imgC are always assigned together, so testing imgC alone is enough to
                ' dispose both.
                If Not IsNothing(imgC) Then imgC0.Dispose() : imgC.Dispose()
                imgC0 = sampleC
                imgC = Bitmap.FromFile(myFNameC)

                ' The preview follows whichever transform radio is selected. Skew results are
                ' passed to Rescale with the box size less 100 by 50, while flips are shown
                ' without Rescale. If no radio is checked, nothing is drawn.
                If RadioButtonC3a.Checked Then
                    ShowPreview(PictureBoxC1, Rescale(SkewH(imgC, Convert.ToInt32(NumericUpDownC1.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))

                ElseIf RadioButtonC3b.Checked Then
                    ShowPreview(PictureBoxC1, Rescale(SkewV(imgC, Convert.ToInt32(NumericUpDownC2.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))

                ElseIf RadioButtonC3c.Checked Then
                    ShowPreview(PictureBoxC1, FlipH(imgC, InterpolationMode.HighQualityBicubic))

                ElseIf RadioButtonC3d.Checked Then
                    ShowPreview(PictureBoxC1, FlipV(imgC, InterpolationMode.HighQualityBicubic))

                End If


            Catch ex As System.IO.FileNotFoundException

                ' A missing file and a failed load each get a message, and the size label is
                ' cleared so it cannot describe the old image.
                MsgBox(AppTitle & " cannot locate the selected file.", MsgBoxStyle.OkOnly)
                LabelC3.Text = ""
            Catch ex As System.IO.FileLoadException

                MsgBox(AppTitle & " cannot load the selected file.", MsgBoxStyle.OkOnly)
                LabelC3.Text = ""
            Catch ex As OutOfMemoryException
                ' Bitmap.FromFile reports a file that is not a readable image this way.
                MsgBox(AppTitle & " cannot load the selected file.", MsgBoxStyle.OkOnly)
                LabelC3.Text = ""
            Catch ex As Exception

                ' Any other failure, such as the empty name left by a cancelled dialog, clears the
                ' label without a message.
                LabelC3.Text = ""
            End Try
            ' The dialog is disposed after the Try, so it is released whether or not loading
            ' succeeded.
            OFDbox1.Dispose()

        ElseIf ComboBoxC0.SelectedIndex = 2 Then

            Form2.Show()
            ' Without a saved position, Form2 is centred horizontally over this form and aligned
            ' with its top. For example, Left 100, Width 800 and a Form2 width of 400 give 100 +
            ' (800 - 400) / 2 = 300. Otherwise the saved box texts are converted implicitly to the
            ' Left and Top positions.
            If Form2LBox1.Text = "" Or Form2TBox1.Text = "" Then
                Form2.Left = Me.Left + (Me.Width - Form2.Width) / 2
                Form2.Top = Me.Top
            Else
                Form2.Left = Form2LBox1.Text
                Form2.Top = Form2TBox1.Text
            End If
            Form2Box1.Text = "1"

        End If

    End Sub


    '-----------------------------------------------------------------------------------
    'FUNCTIONS TO MANIPULATE AN IMAGE VIA GRAPHICS

    'SKEWING FUNCTIONS ON HORIZONTAL AND VERTICAL DIRECTIONS
    Private Function SkewH(ByVal Source As Image, ByVal Change As Integer, Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image

        ' The preview handlers catch this exception, so a click made before any image is loaded
        ' does nothing.
        If IsNothing(Source) Then
            Throw New NullReferenceException("Error: Source not defined...")
        End If

        ' The canvas is widened by Change so the slanted image fits. A 200 x 100 source with
        ' Change 30 gives a 230 x 100 target.
        Dim Target As New Bitmap(Source.Size.Width + Change, Source.Size.Height)
        Dim g As Graphics = Graphics.FromImage(Target)
        ' DrawImage with three points maps the source's upper-left, upper-right and lower-left
        ' corners onto them, drawing a parallelogram. In mypara1 the top edge runs from (30,0) to
        ' (230,0) and the bottom starts at (0,100), so the top is shifted right. mypara2 instead
        ' leaves the top at 0 and shifts the bottom edge right by Change.
        Dim mypara1(2) As Point
        mypara1(0) = New Point(Change, 0)
        mypara1(1) = New Point(Source.Size.Width + Change, 0)
        mypara1(2) = New Point(0, Source.Size.Height)
        Dim mypara2(2) As Point
        mypara2(0) = New Point(0, 0)
        mypara2(1) = New Point(Source.Size.Width, 0)
        mypara2(2) = New Point(Change, Source.Size.Height)

        g.InterpolationMode = Quality
        ' The variant is chosen by the form's CheckBoxC1a at call time. Unchecked uses mypara1 and
        ' checked uses mypara2, matching the checkbox's label text.
        If CheckBoxC1a.Checked = False Then
            g.DrawImage(Source, mypara1)
        Else g.DrawImage(Source, mypara2)
        End If
        g.Dispose()

        Return Target

    End Function

    Private Function SkewV(ByVal Source As Image, ByVal Change As Integer, Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image

        If IsNothing(Source) Then
            Throw New NullReferenceException("Error: Source not defined...")
        End If

        ' The canvas grows in height by Change. A 200 x 100 source with Change 20 gives 200 x 120.
        Dim Target As New Bitmap(Source.Size.Width, Source.Size.Height + Change)
        Dim g As Graphics = Graphics.FromImage(Target)
        ' With mypara1 the right edge is lowered by Change: for the example above it spans y 20 to
        ' 120 while the left edge stays at 0 to 100. mypara2 lowers the left edge instead, from y
        ' 20 to 120, and keeps the upper-right corner at 0.
        Dim mypara1(2) As Point
        mypara1(0) = New Point(0, 0)
        mypara1(1) = New Point(Source.Size.Width, Change)
        mypara1(2) = New Point(0, Source.Size.Height)
        Dim mypara2(2) As Point
        mypara2(0) = New Point(0, Change)
        mypara2(1) = New Point(Source.Size.Width, 0)
        mypara2(2) = New Point(0, Source.Size.Height + Change)

        g.InterpolationMode = Quality
        ' CheckBoxC1b chooses the variant in the same way: unchecked draws mypara1 and checked
        ' draws mypara2.
        If CheckBoxC1b.Checked = False Then
            g.DrawImage(Source, mypara1)
        Else g.DrawImage(Source, mypara2)
        End If
        g.Dispose()

        Return Target

    End Function


    'FLIPPING FUNCTIONS 

    Private Function FlipH(ByVal Source As Image, Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image

        If IsNothing(Source) Then
            Throw New NullReferenceException("Error: Source not defined...")
        End If

        Dim Target As New Bitmap(Source.Size.Width, Source.Size.Height)
        Dim g As Graphics = Graphics.FromImage(Target)
        ' RotateFlip changes the image it is called on, so a clone is mirrored instead; flipping
        ' Source directly would permanently mirror imgC, and every later preview would start from
        ' it.
        Dim Img As Image = DirectCast(Source.Clone, Image)
        Img.RotateFlip(RotateFlipType.RotateNoneFlipX)
        g.InterpolationMode = Quality
        g.DrawImage(Img, New Point(0, 0))
        g.Dispose() : Img.Dispose()

        Return Target

    End Function

    Private Function FlipV(ByVal Source As Image, Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image

        If IsNothing(Source) Then
            Throw New NullReferenceException("Error: Source not defined...")
        End If

        Dim Target As New Bitmap(Source.Size.Width, Source.Size.Height)
        Dim g As Graphics = Graphics.FromImage(Target)
        ' The clone is mirrored top to bottom here, for the same reason as in FlipH.
        Dim Img As Image = DirectCast(Source.Clone, Image)
        Img.RotateFlip(RotateFlipType.RotateNoneFlipY)
        g.DrawImage(Img, New Point(0, 0))
        g.Dispose() : Img.Dispose()

        Return Target

    End Function


    '-----------------------------------------------------------------------------------
    'MANIPULATING NUMERIC-UP-DOWN BOXES

    'UP-DOWN SKEWING HORIZONTALLY
    Private Sub NumericUpDownC1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownC1.ValueChanged

        Try
            ' Each change redraws from the unmodified imgC, so moving the value from 40 to 50
            ' draws one 50-pixel skew, not 90. The label adds the value to the original width: 640
            ' x 480 with value 50 reads "690 x 480".
            ShowPreview(PictureBoxC1, Rescale(SkewH(imgC, Convert.ToInt32(NumericUpDownC1.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))

            ' When no image is loaded, imgC0 is Nothing, this line throws, and the Catch clears
            ' the label.
            LabelC4.Text = "New dimensions: " & (imgC0.Width + NumericUpDownC1.Value) & " x " & imgC0.Height
        Catch ex As Exception
            LabelC4.Text = ""
        End Try

    End Sub

    'UP-DOWN SKEWING VERTICALLY
    Private Sub NumericUpDownC2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownC2.ValueChanged

        Try
            ShowPreview(PictureBoxC1, Rescale(SkewV(imgC, Convert.ToInt32(NumericUpDownC2.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))

            ' The label adds the value to the original height: 640 x 480 with value 20 reads "640
            ' x 500". Arithmetic binds tighter than the & operator, so the sum is computed before
            ' it is joined to the text.
            LabelC4.Text = "New dimensions: " & (imgC0.Width) & " x " & imgC0.Height + NumericUpDownC2.Value
        Catch ex As Exception
            LabelC4.Text = ""
        End Try

    End Sub


    '-----------------------------------------------------------------------------------
    'TIMER CONTROL THAT SHOWS OR HIDES THE GROUP BOX

    Private Sub TimerC1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerC1.Tick

        ' The group box is shown only when the chosen transform would change the image. No
        ' selection, or a skew of 0, hides it; a flip always shows it. Checking the skew cases on
        ' every tick also keeps LabelC4 current after a new file is loaded.
        If RadioButtonC3a.Checked = False And RadioButtonC3b.Checked = False And RadioButtonC3c.Checked = False And RadioButtonC3d.Checked = False Then
            GroupBoxC2.Visible = False

        ElseIf RadioButtonC3a.Checked = True And NumericUpDownC1.Value = 0 Then
            LabelC4.Text = ""
            GroupBoxC2.Visible = False

        ElseIf RadioButtonC3a.Checked = True And NumericUpDownC1.Value <> 0 Then
            Try
                LabelC4.Text = "New dimensions: " & (imgC0.Width + NumericUpDownC1.Value) & " x " & imgC0.Height
            Catch ex As Exception
                LabelC4.Text = ""
            End Try
            GroupBoxC2.Visible = True

        ElseIf RadioButtonC3b.Checked = True And NumericUpDownC2.Value = 0 Then
            LabelC4.Text = ""
            GroupBoxC2.Visible = False

        ElseIf RadioButtonC3b.Checked = True And NumericUpDownC2.Value <> 0 Then
            Try
                LabelC4.Text = "New dimensions: " & (imgC0.Width) & " x " & imgC0.Height + NumericUpDownC2.Value
            Catch ex As Exception
                LabelC4.Text = ""
            End Try
            GroupBoxC2.Visible = True

        ElseIf RadioButtonC3c.Checked = True Then
            GroupBoxC2.Visible = True

        ElseIf RadioButtonC3d.Checked = True Then
            GroupBoxC2.Visible = True

        End If

        ' Index 0 has no action in OpenButtonC1_Click, so the button is disabled while it is
        ' selected.
        If ComboBoxC0.SelectedIndex = 0 Then
            OpenButtonC1.Enabled = False
        Else
            OpenButtonC1.Enabled = True
        End If

    End Sub


    '-----------------------------------------------------------------------------------
    'ENABLE NUMERIC UP/DOWN BOXES ONLY WHEN CORRESPONDING RADIO BUTTON IS CHECKED

    Private Sub RadioButtonC3a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonC3a.CheckedChanged
        ' Only the up-down box for the selected skew direction can be edited. Its ValueChanged
        ' handler redraws the preview even if the other transform is shown.
        If RadioButtonC3a.Checked = True Then
            NumericUpDownC1.Enabled = True
        Else NumericUpDownC1.Enabled = False
        End If

    End Sub

    Private Sub RadioButtonC3b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonC3b.CheckedChanged

        If RadioButtonC3b.Checked = True Then
            NumericUpDownC2.Enabled = True
        Else NumericUpDownC2.Enabled = False
        End If

    End Sub


    'PREVIEW SKEWED SAMPLE ON PICTUREBOX 

    Private Sub RadioButtonC3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonC3c.Click

        ' Click fires even when the radio is already checked, so clicking again redraws the flip
        ' from imgC. The empty Catch absorbs the errors raised before any image is loaded.
        If RadioButtonC3c.Checked = True Then
            Try
                ShowPreview(PictureBoxC1, FlipH(imgC, InterpolationMode.HighQualityBicubic))
                ' The repaint is forced right away instead of waiting for the next paint message.
                PictureBoxC1.Refresh()
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub RadioButtonC3d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonC3d.Click

        If RadioButtonC3d.Checked = True Then
            Try
                ShowPreview(PictureBoxC1, FlipV(imgC, InterpolationMode.HighQualityBicubic))
                PictureBoxC1.Refresh()
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub RadioButtonC3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonC3a.Click

        ' The skew preview uses the current up-down value, so returning to this option shows the
        ' skew last chosen for it.
        If RadioButtonC3a.Checked = True Then
            Try
                ShowPreview(PictureBoxC1, Rescale(SkewH(imgC, Convert.ToInt32(NumericUpDownC1.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub RadioButtonC3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonC3b.Click

        If RadioButtonC3b.Checked = True Then
            Try
                ShowPreview(PictureBoxC1, Rescale(SkewV(imgC, Convert.ToInt32(NumericUpDownC2.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))
            Catch ex As Exception
            End Try
        End If

    End Sub



    '-----------------------------------------------------------------------------------
    'EVENTS FOR CHECKBOXES FOR SKEW DIRECTION OPTIONS  

    Private Sub CheckBoxC1a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxC1a.CheckedChanged

        ' Only the checkbox caption changes here. The redraw happens in CheckStateChanged.
        If CheckBoxC1a.Checked = True Then
            CheckBoxC1a.Text = "To the left"
        Else
            CheckBoxC1a.Text = "To the right"
        End If

    End Sub

    Private Sub CheckBoxC1b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxC1b.CheckedChanged

        If CheckBoxC1b.Checked = True Then
            CheckBoxC1b.Text = "Upwards"
        Else
            CheckBoxC1b.Text = "Downwards"
        End If

    End Sub


    ''' <summary>
    ''' The preview is redrawn only while horizontal skew is selected. SkewH reads the new checkbox
    ''' state, so the image flips direction with the caption.
    ''' </summary>
    Private Sub CheckBoxC1a_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxC1a.CheckStateChanged

        Try
            If RadioButtonC3a.Checked = True Then
                ShowPreview(PictureBoxC1, Rescale(SkewH(imgC, Convert.ToInt32(NumericUpDownC1.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Only vertical skew previews are redrawn, following the new state of CheckBoxC1b.
    ''' </summary>
    Private Sub CheckBoxC1b_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxC1b.CheckStateChanged

        Try
            If RadioButtonC3b.Checked = True Then
                ShowPreview(PictureBoxC1, Rescale(SkewV(imgC, Convert.ToInt32(NumericUpDownC2.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))
            End If
        Catch ex As Exception
        End Try

    End Sub


    '-----------------------------------------------------------------------------------
    'EVENT FOR SAMPLE BUTTON CLICK

    Private Sub SampleButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleButtonC1.Click

        Try
            ' The typed path goes through the same loading steps as the dialog, including loading
            ' first and disposing the old pair only afterwards. An empty or malformed path ends in
            ' the general Catch, which clears the label.
            myFNameC = FileBoxC1.Text
            myFPathC = System.IO.Path.GetFullPath(FileBoxC1.Text)

            Dim sampleC As Image = Bitmap.FromFile(myFNameC)
            If Not IsNothing(imgC) Then imgC0.Dispose() : imgC.Dispose()
            imgC0 = sampleC
            imgC = Bitmap.FromFile(myFNameC)

            ' Here the size label is read from imgC0 after the assignment, so it shows the same
            ' value as the dialog path.
            LabelC3.Text = "Original sample image: " & imgC0.Width & " x " & imgC0.Height

            If RadioButtonC3a.Checked Then
                ShowPreview(PictureBoxC1, Rescale(SkewH(imgC, Convert.ToInt32(NumericUpDownC1.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))

            ElseIf RadioButtonC3b.Checked Then
                ShowPreview(PictureBoxC1, Rescale(SkewV(imgC, Convert.ToInt32(NumericUpDownC2.Value), InterpolationMode.HighQualityBicubic), PictureBoxC1.Width - 100, PictureBoxC1.Height - 50, InterpolationMode.HighQualityBicubic))

            ElseIf RadioButtonC3c.Checked Then
                ShowPreview(PictureBoxC1, FlipH(imgC, InterpolationMode.HighQualityBicubic))

            ElseIf RadioButtonC3d.Checked Then
                ShowPreview(PictureBoxC1, FlipV(imgC, InterpolationMode.HighQualityBicubic))

            End If

        Catch ex As System.IO.FileNotFoundException

            MsgBox(AppTitle & " cannot locate the selected file.", MsgBoxStyle.OkOnly)
            LabelC3.Text = ""
        Catch ex As System.IO.FileLoadException

            MsgBox(AppTitle & " cannot load the selected file.", MsgBoxStyle.OkOnly)
            LabelC3.Text = ""
        Catch ex As OutOfMemoryException

            MsgBox(AppTitle & " cannot load the selected file.", MsgBoxStyle.OkOnly)
            LabelC3.Text = ""
        Catch ex As Exception

            LabelC3.Text = ""
        End Try

    End Sub


    '-----------------------------------------------------------------------------------
    'MOVING FILES AFTER CLICK 

    'TIMER TO CONTROL ENABLED AND VISIBLE PROPERTIES 
    Private Sub TimerC2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerC2.Tick

        ' readyC is recomputed on every tick. With no output choice in ComboBoxC2, nothing may be
        ' dropped, whatever the options below say.
        If ComboBoxC2.SelectedIndex = 0 Or ComboBoxC2.Text = "" Then

            readyC = False
            DropBoxC1.BackgroundImage = My.Resources.DropImages2a
            ReadyBoxC1.Image = My.Resources.ready0

        Else

            ' The first option needs nothing further. The second needs ElseBoxC1 to name an
            ' existing folder, so a folder typed in becomes usable on the next tick after it is
            ' created. The third needs a suffix. If none of the three is checked, readyC and the
            ' images keep their previous values.
            If RadioButtonC2a.Checked Then
                readyC = True
                DropBoxC1.BackgroundImage = My.Resources.DropImages2b
                ReadyBoxC1.Image = My.Resources.ready1

            ElseIf RadioButtonC2b.Checked Then
                If ElseBoxC1.Text = "" Then
                    readyC = False
                    DropBoxC1.BackgroundImage = My.Resources.DropImages2a
                    ReadyBoxC1.Image = My.Resources.ready0

                ElseIf Not System.IO.Directory.Exists(ElseBoxC1.Text) Then
                    readyC = False
                    DropBoxC1.BackgroundImage = My.Resources.DropImages2a
                    ReadyBoxC1.Image = My.Resources.ready0

                Else
                    readyC = True
                    DropBoxC1.BackgroundImage = My.Resources.DropImages2b
                    ReadyBoxC1.Image = My.Resources.ready1

                End If

            ElseIf RadioButtonC2c.Checked Then
                ' Both hints are hidden first, then reshown as needed. LabelC23 shows whenever a
                ' suffix is typed, and LabelC24 is added only when the suffix contains a character
                ' that is not allowed in file names.
                LabelC23.Visible = False
                LabelC24.Visible = False
                If Len(SuffixBoxC1.Text) >= 1 Then
                    Dim invalidCharacters() As Char = System.IO.Path.GetInvalidFileNameChars
                    Dim mySuffix As String = SuffixBoxC1.Text
                    ' IndexOfAny returns -1 when none of the invalid characters appears, so a
                    ' suffix such as "_edit" passes and readyC becomes True.
                    If mySuffix.IndexOfAny(invalidCharacters) < 0 Then
                        LabelC24.Visible = False
                        LabelC23.Visible = True
                        readyC = True
                        DropBoxC1.BackgroundImage = My.Resources.DropImages2b
                        ReadyBoxC1.Image = My.Resources.ready1
                    Else
                        LabelC24.Visible = True
                        LabelC23.Visible = True
                        readyC = False
                        DropBoxC1.BackgroundImage = My.Resources.DropImages2a
                        ReadyBoxC1.Image = My.Resources.ready0
                    End If
                Else
                    LabelC23.Visible = False
                    readyC = False
                    DropBoxC1.BackgroundImage = My.Resources.DropImages2a
                    ReadyBoxC1.Image = My.Resources.ready0
                End If

            End If

        End If

    End Sub


    'FOLDER SELECTION SECTION
    Private Sub SelectButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonC1.Click

        Dim fbd As New FolderBrowserDialog
        With fbd
            ' The dialog opens on the folder already in ElseBoxC1. If that path is refused, it
            ' falls back to a desktop root, the same as when the box is empty.
            If ElseBoxC1.Text <> "" Then
                Try
                    .SelectedPath = ElseBoxC1.Text
                Catch ex As Exception
                    .RootFolder = System.Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = System.Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If
            .Description = "Please choose a folder where to export final images"
            ' Only OK writes the choice back. TimerC2 then checks that the folder exists before
            ' the drop box becomes ready.
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ElseBoxC1.Text = .SelectedPath
            End If
        End With
        fbd.Dispose()

    End Sub


    'RECEIVE SELECTED FILES
    Private Sub DropBoxC1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DropBoxC1.DragEnter
        ' A copy effect is offered only when readyC is True and the drag carries files. Otherwise
        ' Effect is left unchanged and the drag is not accepted here.
        If readyC = True Then
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.Copy
            End If
        End If
    End Sub


    'START A DRAG OPERATION ON MOUSE DOWN
    Private Sub DropBoxC1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DropBoxC1.MouseDown
        ' Pressing on the drop box starts a copy drag whose data is this form object, not a list
        ' of files.
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub


End Class
