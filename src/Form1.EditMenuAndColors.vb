' Handles the main form's Edit menus and an image-look panel. The Edit items pass cut, copy,
' paste, undo, redo and select-all to whichever TextBox or RichTextBox has focus, and Timer1 polls
' that focus to enable or disable the items. For the look panel, OpenButtonA1 loads an image,
' Rescale fits it to PictureBoxA1 and stores it in imgA. Monotone, Sepia or Emphasize then build a
' new bitmap from imgA, and ShowPreview swaps it in. The look combo box, the three sliders and
' their text boxes all rerun the chosen look from imgA, and TimerA1 polls the combo boxes to
' enable the Open button and show the slider group.
Imports System.IO
Imports System.Xml
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the Preferences window at a saved position. When either saved coordinate box is empty,
    ''' it centres the window horizontally over this form with the tops aligned.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        Try
            Dim xmlex As New XmlDocument
            ' Loading settingsxml happens before Show, so if the settings file is missing or is
            ' not valid XML the exception goes to a Catch and the Preferences window is never
            ' shown. The loaded document is not used further.
            xmlex.Load(settingsxml)
            Preferences1.Show()

            If (FormPLBox1.Text = "") Or (FormPTBox1.Text = "") Then
                Preferences1.Top = Me.Top
                ' Both branches centre the window and differ only in the sign of the width
                ' difference. Example: this form at Left 100 and Width 800 with Preferences 400
                ' wide gives 100 + (800 - 400) / 2 = 300. At Width 300 with Preferences 500 wide,
                ' it gives 100 - (500 - 300) / 2 = 0.
                If Me.Width >= Preferences1.Width Then
                    Preferences1.Left = Me.Left + (Me.Width - Preferences1.Width) / 2
                Else
                    Preferences1.Left = Me.Left - (Preferences1.Width - Me.Width) / 2
                End If
            Else
                ' The saved coordinates are text and are converted to integers on assignment. Text
                ' that is not a number throws and lands in the general Catch, after the window is
                ' already shown.
                Preferences1.Left = FormPLBox1.Text
                Preferences1.Top = FormPTBox1.Text
            End If
            FormPBox1.Text = "1"
        Catch ex As FileNotFoundException
            MsgBox("An error has occurred reading application's file")
        Catch ex As Exception
            MsgBox("An error has occurred reading application's file")
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Each Edit handler tests both control kinds, but at most one test can match because
    ''' RichTextBox does not derive from TextBox. With focus on any other control, the click does
    ''' nothing.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If

    End Sub

    ''' <summary>
    ''' The items with the 1 suffix act only on a RichTextBox, and Timer1_Tick only enables them
    ''' when a RichTextBox has focus.
    ''' </summary>
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub

    ''' <summary>
    ''' Redo exists only on RichTextBox, so this item has no TextBox branch.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Polls the focused control on each tick and enables the Edit items that can act on it. A
    ''' TextBox turns on Undo only while CanUndo holds. A RichTextBox also drives the Redo item and
    ''' the items with the 1 suffix. Any other focus, or none, switches every item off.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TypeOf Me.ActiveControl Is TextBox Then
            If (DirectCast(Me.ActiveControl, TextBox).CanUndo) Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If


            If (DirectCast(Me.ActiveControl, TextBox).CanSelect) Then           'SELECT/SELECT ALL MENU ITEMS
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If


            ' Copy, Cut and Paste are enabled whenever a TextBox has focus, without checking for a
            ' selection or clipboard contents.
            CopyToolStripMenuItem.Enabled = True                            'COPY/PASTE/CUT MENU ITEMS
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True


        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If (DirectCast(Me.ActiveControl, RichTextBox).CanUndo) Then
                UndoToolStripMenuItem.Enabled = True                 'EDIT/UNDO MENU ITEM
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If

            If (DirectCast(Me.ActiveControl, RichTextBox).CanRedo) Then         'REDO MENU ITEM
                RedoToolStripMenuItem.Enabled = True
            Else
                RedoToolStripMenuItem.Enabled = False
            End If

            If (DirectCast(Me.ActiveControl, RichTextBox).CanSelect) Then           'SELECT/SELECT ALL MENU ITEMS
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If

            ' The unnumbered items also serve a RichTextBox, since their handlers test for both
            ' control kinds.
            CopyToolStripMenuItem.Enabled = True                                'COPY/PASTE/CUT MENU ITEMS
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True

            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True

        Else
            ' With no text control focused there is nothing to edit, so every Edit item is
            ' switched off.
            UndoToolStripMenuItem.Enabled = False                       'EDIT/UNDO MENU ITEM
            CopyToolStripMenuItem.Enabled = False                       'COPY/PASTE/CUT MENU ITEMS
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False                  'SELECT/SELECT ALL MENU ITEMS
            UndoToolStripMenuItem1.Enabled = False                  'EDIT/UNDO MENU ITEM
            RedoToolStripMenuItem.Enabled = False                       'REDO MENU ITEM
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Index 0 of ComboBoxA1 means no look is chosen, so nothing is opened. ComboBoxA0 picks the
    ''' source: index 1 loads an image file and previews it with the chosen look, index 2 shows
    ''' Form2 instead, and other indexes do nothing.
    ''' </summary>
    Private Sub OpenButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButtonA1.Click
        If (ComboBoxA1.SelectedIndex = 0) Then Exit Sub

        If (ComboBoxA0.SelectedIndex = 1) Then
            '   PROCESS SAMPLE PEPRESENTATION
            Dim openFileDialog1 As New OpenFileDialog()
            openFileDialog1.Filter =
                "Image Files (bmp, jpg, png, tif)|*.bmp;*.jpg; *.jpeg; *.png; *.tif; *.tiff"
            Dim myfold As String
            ' The dialog starts in the folder held in B02_Read.set002 when that folder exists, and
            ' otherwise on the Desktop.
            myfold = B02_Read.set002
            If Not System.IO.Directory.Exists(myfold) Then
                openFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
            Else
                openFileDialog1.InitialDirectory = myfold
            End If

            ' The dialog result is not checked. After Cancel, FileName is empty, so myFNameA
            ' becomes empty and Path.GetFullPath throws ArgumentException. The general Catch then
            ' only clears LabelA12, leaving imgA and the preview as they were.
            openFileDialog1.ShowDialog()
            Try
                myFNameA = openFileDialog1.FileName
                myFPathA = Path.GetFullPath(openFileDialog1.FileName)
                ' Image.FromFile keeps the file locked while the image lives, and Rescale releases
                ' it by disposing sampleA once drawn. The label reports the size before scaling.
                Dim sampleA As Image = Image.FromFile(myFNameA)
                LabelA12.Text = "Original sample image: " & sampleA.Width & " x " & sampleA.Height

                ' imgA keeps the scaled image with no look applied, so each effect starts from it
                ' and looks never stack. The sample it replaces is disposed.
                If Not IsNothing(imgA) Then imgA.Dispose()
                ' Rescale fits the image inside PictureBoxA1 and keeps its aspect ratio, so imgA
                ' can be narrower or shorter than the box.
                imgA = Rescale(sampleA, PictureBoxA1.Width,
                                 PictureBoxA1.Height, InterpolationMode.HighQualityBicubic)

                ' Index 1 renders Monotone, 2 Sepia and 3 Emphasize with the three slider values,
                ' the same mapping as ComboBoxA1_SelectedIndexChanged. Each look builds a
                ' full-size copy of imgA while the wait cursor shows.
                If (ComboBoxA1.SelectedIndex = 1) Then
                    Me.Cursor = Cursors.WaitCursor
                    ShowPreview(PictureBoxA1, Monotone(imgA))
                    Me.Cursor = Cursors.Default
                ElseIf (ComboBoxA1.SelectedIndex = 2) Then
                    Me.Cursor = Cursors.WaitCursor
                    ShowPreview(PictureBoxA1, Sepia(imgA))
                    Me.Cursor = Cursors.Default
                ElseIf (ComboBoxA1.SelectedIndex = 3) Then
                    Me.Cursor = Cursors.WaitCursor
                    ShowPreview(PictureBoxA1, Emphasize(imgA, TrackBarA1.Value, TrackBarA2.Value, TrackBarA3.Value))
                    Me.Cursor = Cursors.Default
                End If
            Catch ex As System.IO.FileNotFoundException
                ' File errors clear LabelA12 so it does not show a size for an image that failed
                ' to load. Because FromFile threw before the dispose, imgA still holds the
                ' previous image.
                MsgBox(AppTitle & " cannot locate the selected file.")
                LabelA12.Text = ""
            Catch ex As System.IO.FileLoadException
                MsgBox(AppTitle & " cannot load the selected file.")
                LabelA12.Text = ""
            Catch ex As OutOfMemoryException
                ' Image.FromFile reports a file that is not a readable image this way.
                MsgBox(AppTitle & " cannot load the selected file.")
                LabelA12.Text = ""
            Catch ex As Exception
                LabelA12.Text = ""
            Finally
            End Try
            openFileDialog1.Dispose()

        ElseIf (ComboBoxA0.SelectedIndex = 2) Then
            Form2.Show()

            If (Form2LBox1.Text = "") Or (Form2TBox1.Text = "") Then
                ' Form2 is centred horizontally over this form with the tops aligned, unless both
                ' saved coordinate boxes hold values.
                Form2.Left = Me.Left + (Me.Width - Form2.Width) / 2
                Form2.Top = Me.Top
            Else
                Form2.Left = Form2LBox1.Text
                Form2.Top = Form2TBox1.Text
            End If
            Form2Box1.Text = "1"

        End If

    End Sub

    ''' <summary>
    ''' Builds a grey copy by drawing through a colour matrix. GDI+ multiplies each pixel as a row
    ''' vector, so every output channel becomes 0.333 × (R + G + B), and pure red (255, 0, 0)
    ''' becomes about (85, 85, 85). Matrix33 keeps alpha unchanged, Matrix44 is the fixed
    ''' homogeneous entry, and the source is left untouched.
    ''' </summary>
    Private Function Monotone(ByVal SourceImage As Image) As Bitmap
        Dim newBMP As New Bitmap(SourceImage.Width, SourceImage.Height)
        Dim gr As Graphics = Graphics.FromImage(newBMP)
        Dim ia As New ImageAttributes
        Dim cma As New ColorMatrix

        cma.Matrix00 = 0.333F : cma.Matrix01 = 0.333F : cma.Matrix02 = 0.333F
        cma.Matrix10 = 0.333F : cma.Matrix11 = 0.333F : cma.Matrix12 = 0.333F
        cma.Matrix20 = 0.333F : cma.Matrix21 = 0.333F : cma.Matrix22 = 0.333F
        cma.Matrix33 = 1.0F
        cma.Matrix44 = 1.0F

        ia.SetColorMatrix(cma)

        gr.DrawImage(SourceImage, New Rectangle(New Point, SourceImage.Size), 0, 0,
                    SourceImage.Width, SourceImage.Height, GraphicsUnit.Pixel, ia)
        gr.Dispose()

        Return newBMP
    End Function

    ''' <summary>
    ''' Uses the same drawing path as Monotone with sepia weights. Column j of the matrix gives
    ''' output channel j, so new red = 0.393R + 0.769G + 0.189B. Mid grey 128 in every channel gives
    ''' about 173 red, 154 green and 120 blue. For white, the red and green sums exceed 1.0 and are
    ''' clamped to 255.
    ''' </summary>
    Private Function Sepia(ByVal SourceImage As Image) As Bitmap
        Dim newBMP As New Bitmap(SourceImage.Width, SourceImage.Height)
        Dim gr As Graphics = Graphics.FromImage(newBMP)
        Dim ia As New ImageAttributes
        Dim cma As New ColorMatrix

        cma.Matrix00 = 0.393F : cma.Matrix01 = 0.349F : cma.Matrix02 = 0.272F
        cma.Matrix10 = 0.769F : cma.Matrix11 = 0.686F : cma.Matrix12 = 0.534F
        cma.Matrix20 = 0.189F : cma.Matrix21 = 0.168F : cma.Matrix22 = 0.131F
        cma.Matrix33 = 1.0F
        cma.Matrix44 = 1.0F

        ia.SetColorMatrix(cma)

        gr.DrawImage(SourceImage, New Rectangle(New Point, SourceImage.Size), 0, 0,
                     SourceImage.Width, SourceImage.Height, GraphicsUnit.Pixel, ia)
        gr.Dispose()

        Return newBMP
    End Function

    ''' <summary>
    ''' Adds R, G and B to the matching channel of every pixel, clamps each sum through RGBRange and
    ''' returns a new bitmap. Example: a pixel (200, 50, 10) with offsets (80, 0, 20) becomes (255,
    ''' 50, 30). The cast needs SourceImage to be a Bitmap, which Rescale returns for imgA. Each
    ''' pixel goes through GetPixel and SetPixel, so the cost grows with width × height.
    ''' </summary>
    Private Function Emphasize(ByVal SourceImage As Image, ByVal R As Integer,
                               ByVal G As Integer, ByVal B As Integer) As Bitmap
        Dim original As Bitmap = CType(SourceImage, System.Drawing.Bitmap)
        Dim after As New Bitmap(original.Width, original.Height)

        Dim rr, gg, bb As Integer

        For y As Integer = 0 To original.Height - 1
            For x As Integer = 0 To original.Width - 1
                Dim temp_color As Color = original.GetPixel(x, y)

                rr = RGBRange(temp_color.R + R)
                gg = RGBRange(temp_color.G + G)
                bb = RGBRange(temp_color.B + B)

                ' Color.FromArgb with three values sets alpha to 255, so any transparency in the
                ' source is dropped here, while Monotone and Sepia keep alpha.
                after.SetPixel(x, y, Color.FromArgb(rr, gg, bb))
            Next
        Next

        Return after
    End Function

    ''' <summary>
    ''' Clamps a channel sum into 0..255: -20 gives 0, 300 gives 255, and 128 is returned as is.
    ''' </summary>
    Private Function RGBRange(ByVal Value As Integer) As Integer
        Select Case Value
            Case Is < 0 : Return 0
            Case Is > 255 : Return 255
        End Select

        Return Value
    End Function

    ''' <summary>
    ''' Scales Source by Rate in both directions with the given interpolation and returns a new
    ''' bitmap, leaving Source undisposed. CInt rounds to the nearest integer, so a 3 × 3 image at
    ''' Rate 0.1 gives 0 and is rejected by the size check before any bitmap is built.
    ''' </summary>
    Private Function Magnify(ByVal Source As Image, ByVal Rate As Double,
                                    Optional ByVal Quality As Drawing2D.InterpolationMode =
                                             InterpolationMode.HighQualityBicubic) As Image

        ' A missing Source is reported at once with a message, instead of failing later on
        ' Source.Size.
        If IsNothing(Source) Then Throw New NullReferenceException(
          "Error: Source not defined...")

        If CInt(Source.Size.Width * Rate) <= 0 OrElse
                CInt(Source.Size.Height * Rate) <= 0 Then
            Throw New ArgumentException(
        "Error: A resulting image would be too small.")
        End If

        Dim img0 As Bitmap, graph As Graphics
        Dim rec0 As Rectangle = New Rectangle

        'Calculating resulting image size.
        rec0.Width = CInt(Source.Size.Width * Rate)
        rec0.Height = CInt(Source.Size.Height * Rate)

        'A new image prepared to be drawn.
        img0 = New Bitmap(rec0.Width, rec0.Height)
        graph = Graphics.FromImage(img0)
        graph.InterpolationMode = Quality

        'Source is drawn into create new image.
        graph.DrawImage(Source, rec0)
        graph.Dispose()

        Return img0

    End Function

    ''' <summary>
    ''' Returns a new Bitmap no larger than SizeW x SizeH. Every caller hands in an image made only
    ''' for this call, such as a loaded file or a skewed, framed or watermarked copy, so the source
    ''' is disposed once drawn.
    ''' </summary>
    Private Function Rescale(ByVal Source As Image, ByVal SizeW As Integer,
                                    ByVal SizeH As Integer,
                                    Optional ByVal Quality As Drawing2D.InterpolationMode =
                                             InterpolationMode.HighQualityBicubic) As Image

        If IsNothing(Source) Then Throw New NullReferenceException(
          "Error: Source not defined...")

        Dim img0 As Bitmap, graph As Graphics
        Dim rec0 As Rectangle = New Rectangle

        Dim rate0, rate1 As Double

        'Checking whether resizing rate should be relative to
        'width or height (choosing the smaller rate).
        If (Source.Size.Width / SizeW) > (Source.Size.Height / SizeH) Then
            rate1 = SizeW / Source.Size.Width
            rate0 = Source.Size.Height * rate1

            'Output image size is set.
            rec0.Width = SizeW
            rec0.Height = CInt(rate0)
        ElseIf (Source.Size.Width / SizeW) < (Source.Size.Height / SizeH) Then
            rate0 = SizeH / Source.Size.Height
            rate1 = Source.Size.Width * rate0

            'Output image size is set.
            rec0.Width = CInt(rate1)
            rec0.Height = SizeH
        Else
            'Output image size is set.
            rec0.Width = SizeW
            rec0.Height = SizeH
            'No resize will be needed in the operation.
        End If

        'A new image is prepared to be drawn.
        img0 = New Bitmap(rec0.Width, rec0.Height)
        graph = Graphics.FromImage(img0)
        graph.InterpolationMode = Quality

        'Source is drawn into create new image.
        graph.DrawImage(Source, rec0)
        graph.Dispose()
        Source.Dispose()

        Return img0

    End Function

    ''' <summary>
    ''' Shows Preview in Box and disposes the preview it replaces, which nothing else holds.
    ''' </summary>
    Private Sub ShowPreview(ByVal Box As PictureBox, ByVal Preview As Image)
        ' Box.Image is switched before the old image is disposed, so the PictureBox never holds a
        ' disposed image when it repaints.
        Dim Replaced As Image = Box.Image
        Box.Image = Preview
        If Not IsNothing(Replaced) Then Replaced.Dispose()
    End Sub


    ''' <summary>
    ''' Shows the slider controls only when a look is chosen, enables them only for Emphasize, and
    ''' renders the preview again from imgA. Before any file is loaded imgA is Nothing, so the look
    ''' method throws and the empty Catch leaves the preview as it was.
    ''' </summary>
    Private Sub ComboBoxA1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxA1.SelectedIndexChanged
        If (ComboBoxA1.SelectedIndex = 0) Then
            TrackBarA1.Visible = False
            TrackBarA2.Visible = False
            TrackBarA3.Visible = False
            LabelA3.Visible = False
            LabelA4.Visible = False
            LabelA5.Visible = False
            TextBoxA1.Visible = False
            TextBoxA2.Visible = False
            TextBoxA3.Visible = False
        Else
            TrackBarA1.Visible = True
            TrackBarA2.Visible = True
            TrackBarA3.Visible = True
            LabelA3.Visible = True
            LabelA4.Visible = True
            LabelA5.Visible = True
            TextBoxA1.Visible = True
            TextBoxA2.Visible = True
            TextBoxA3.Visible = True
            If (ComboBoxA1.SelectedIndex = 1) Then
                TrackBarA1.Enabled = False
                TrackBarA2.Enabled = False
                TrackBarA3.Enabled = False
                TextBoxA1.Enabled = False
                TextBoxA2.Enabled = False
                TextBoxA3.Enabled = False
                Try
                    ShowPreview(PictureBoxA1, Monotone(imgA))
                Catch ex As Exception

                Finally
                End Try

            ElseIf (ComboBoxA1.SelectedIndex = 2) Then
                TrackBarA1.Enabled = False
                TrackBarA2.Enabled = False
                TrackBarA3.Enabled = False
                TextBoxA1.Enabled = False
                TextBoxA2.Enabled = False
                TextBoxA3.Enabled = False
                Try
                    ShowPreview(PictureBoxA1, Sepia(imgA))
                Catch ex As Exception

                Finally
                End Try

            ElseIf (ComboBoxA1.SelectedIndex = 3) Then
                TrackBarA1.Enabled = True
                TrackBarA2.Enabled = True
                TrackBarA3.Enabled = True
                TextBoxA1.Enabled = True
                TextBoxA2.Enabled = True
                TextBoxA3.Enabled = True
                Try
                    ShowPreview(PictureBoxA1, Emphasize(imgA, TrackBarA1.Value, TrackBarA2.Value, TrackBarA3.Value))
                Catch ex As Exception

                Finally
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Every slider change renders Emphasize again from imgA with all three current values, so the
    ''' offsets replace each other instead of adding up. This also runs when a KeyDown handler sets
    ''' Value.
    ''' </summary>
    Private Sub TrackBarA1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA1.ValueChanged
        Try
            ShowPreview(PictureBoxA1, Emphasize(imgA, TrackBarA1.Value, TrackBarA2.Value, TrackBarA3.Value))
        Catch ex As Exception

        Finally
        End Try

    End Sub

    Private Sub TrackBarA2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA2.ValueChanged
        Try
            ShowPreview(PictureBoxA1, Emphasize(imgA, TrackBarA1.Value, TrackBarA2.Value, TrackBarA3.Value))
        Catch ex As Exception

        Finally
        End Try

    End Sub

    Private Sub TrackBarA3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA3.ValueChanged
        Try
            ShowPreview(PictureBoxA1, Emphasize(imgA, TrackBarA1.Value, TrackBarA2.Value, TrackBarA3.Value))
        Catch ex As Exception

        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Scroll fires only when the user moves the slider, not when code sets Value, so the KeyDown
    ''' handlers write clamped values back into the text box themselves.
    ''' </summary>
    Private Sub TrackBarA1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA1.Scroll
        TextBoxA1.Text = TrackBarA1.Value
    End Sub

    Private Sub TrackBarA2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA2.Scroll
        TextBoxA2.Text = TrackBarA2.Value
    End Sub

    Private Sub TrackBarA3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarA3.Scroll
        TextBoxA3.Text = TrackBarA3.Value
    End Sub

    ''' <summary>
    ''' On Enter, copies a typed integer into TrackBarA1. Values above 255 become 255, and zero or
    ''' below become 0, with the clamped value written back into the box. Example: 300 sets the
    ''' slider and box to 255, and -5 sets both to 0. Empty text or text that IsInteger rejects is
    ''' ignored.
    ''' </summary>
    Private Sub TextBoxA1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxA1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (TextBoxA1.Text <> "") Then
                If IsInteger(TextBoxA1.Text) Then
                    If CInt(TextBoxA1.Text) > 0 Then
                        If CInt(TextBoxA1.Text) <= 255 Then
                            TrackBarA1.Value = TextBoxA1.Text
                        Else
                            TrackBarA1.Value = 255
                            TextBoxA1.Text = "255"
                        End If
                    Else
                        TrackBarA1.Value = 0
                        TextBoxA1.Text = "0"
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the same rules as TextBoxA1_KeyDown for TrackBarA2, the green offset passed to
    ''' Emphasize.
    ''' </summary>
    Private Sub TextBoxA2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxA2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (TextBoxA2.Text <> "") Then
                If IsInteger(TextBoxA2.Text) Then
                    If CInt(TextBoxA2.Text) > 0 Then
                        If CInt(TextBoxA2.Text) <= 255 Then
                            TrackBarA2.Value = TextBoxA2.Text
                        Else
                            TrackBarA2.Value = 255
                            TextBoxA2.Text = "255"
                        End If
                    Else
                        TrackBarA2.Value = 0
                        TextBoxA2.Text = "0"
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Follows the same rules for TrackBarA3, the blue offset passed to Emphasize.
    ''' </summary>
    Private Sub TextBoxA3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxA3.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (TextBoxA3.Text <> "") Then
                If IsInteger(TextBoxA3.Text) Then
                    If CInt(TextBoxA3.Text) > 0 Then
                        If CInt(TextBoxA3.Text) <= 255 Then
                            TrackBarA3.Value = TextBoxA3.Text
                        Else
                            TrackBarA3.Value = 255
                            TextBoxA3.Text = "255"
                        End If
                    Else
                        TrackBarA3.Value = 0
                        TextBoxA3.Text = "0"
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Polls the two combo boxes on each tick. The Open button stays off while ComboBoxA0 is at
    ''' index 0, and GroupBoxA2 stays hidden while ComboBoxA1 has no look chosen.
    ''' </summary>
    Private Sub TimerA1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerA1.Tick
        If (ComboBoxA0.SelectedIndex = 0) Then
            OpenButtonA1.Enabled = False
        Else
            OpenButtonA1.Enabled = True
        End If
        If (ComboBoxA1.SelectedIndex = 0) Then
            GroupBoxA2.Visible = False
        Else
            GroupBoxA2.Visible = True
        End If

    End Sub

End Class
