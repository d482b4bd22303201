Imports System.Drawing.Imaging

''' <summary>
''' Each test drives one tab of Main through its controls, previews a sample where the tab has one,
''' then drops the two pictures from DropFiles and opens the saved files with Saved. As the size
''' checks show, the red picture is 40 x 30 and the blue one is 20 x 10.
''' </summary>
Public Class TabTests

    <Fact>
    Public Sub TabAGrayscalesTheSampleAndTheDroppedPicturesOntoTheDesktop()
        Run(Sub()
                Dim files As String() = DropFiles()
                Main.ComboBoxA1.SelectedIndex = 1
                Main.FileBoxA1.Text = files(0)
                Raise(Main, "SampleButtonA1_Click")
                Assert.Equal("Original sample image: 40 x 30", Main.LabelA12.Text)
                Assert.Equal(Color.FromArgb(84, 84, 84), CType(Main.PictureBoxA1.Image, Bitmap).GetPixel(5, 5))

                Main.ComboBoxA2.SelectedIndex = 1
                Main.RadioButtonA2a.Checked = True
                Assert.Equal({"2 images are successfully processed."}, Drop("A", files))
                ' Format index 1 with radio A2a is expected to write BMP files named after the
                ' originals onto Desktop.
                Using red As Bitmap = Saved(Path.Combine(Desktop, "red.bmp"), ImageFormat.Bmp), blue As Bitmap = Saved(Path.Combine(Desktop, "blue.bmp"), ImageFormat.Bmp)
                    Assert.Equal(New Size(40, 30), red.Size)
                    Assert.Equal(New Size(20, 10), blue.Size)
                    ' The saved red picture must match the preview's grey of 84 at (5, 5), so the
                    ' sample and the batch give the same result.
                    Assert.Equal(Color.FromArgb(84, 84, 84), red.GetPixel(5, 5))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TabALooksFollowTheListAndTheOffsetBoxes()
        Run(Sub()
                Main.ComboBoxA1.SelectedIndex = 1
                Main.FileBoxA1.Text = DropFiles()(0)
                Raise(Main, "SampleButtonA1_Click")
                Main.ComboBoxA1.SelectedIndex = 2
                Dim sepia As Color = CType(Main.PictureBoxA1.Image, Bitmap).GetPixel(5, 5)
                ' Look 2 must leave red above green and green above blue at the sample pixel.
                Assert.True(sepia.R > sepia.G AndAlso sepia.G > sepia.B, sepia.ToString())

                Main.TrackBarA1.Value = 0
                Main.TrackBarA3.Value = 0
                Main.ComboBoxA1.SelectedIndex = 3
                Main.TextBoxA2.Text = "300"
                ' On Enter the box is clamped to the range 0 to 255: 300 becomes 255 and -7
                ' becomes 0.
                Raise(Main, "TextBoxA2_KeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("255", Main.TextBoxA2.Text)
                ' With both track bars at 0, look 3 puts the box value into the green channel of
                ' the red sample, giving (255, 255, 0) here and (255, 0, 0) after the -7 case.
                Assert.Equal(Color.FromArgb(255, 255, 0), CType(Main.PictureBoxA1.Image, Bitmap).GetPixel(5, 5))
                Main.TextBoxA2.Text = "-7"
                Raise(Main, "TextBoxA2_KeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("0", Main.TextBoxA2.Text)
                Assert.Equal(Color.FromArgb(255, 0, 0), CType(Main.PictureBoxA1.Image, Bitmap).GetPixel(5, 5))
            End Sub)
    End Sub

    <Fact>
    Public Sub TabBResizesTheDroppedPicturesIntoAnotherFolder()
        Run(Sub()
                Dim files As String() = DropFiles()
                Main.SizeBoxB1.Text = "80"
                Main.SizeBoxB2.Text = "30"
                Main.ComboBoxB1.SelectedIndex = 11
                ' List entry 11 halves the 80 x 30 size boxes to 40 x 15.
                Assert.Equal("40", Main.WidthBoxB1.Text)
                Assert.Equal("15", Main.HeightBoxB1.Text)

                Dim folder As String = Directory.CreateDirectory(Path.Combine(Root, "resized")).FullName
                Main.ComboBoxB2.SelectedIndex = 2
                Main.RadioButtonB2b.Checked = True
                Main.ElseBoxB1.Text = folder
                Assert.Equal({"2 images are successfully processed."}, Drop("B", files))
                Using red As Bitmap = Saved(Path.Combine(folder, "red.jpg"), ImageFormat.Jpeg), blue As Bitmap = Saved(Path.Combine(folder, "blue.jpg"), ImageFormat.Jpeg)
                    ' The 40 x 15 limits act as a bounding box that keeps aspect ratio: red 40 x
                    ' 30 scales by min(40/40, 15/30) = 0.5 to 20 x 15, and blue 20 x 10 scales by
                    ' min(40/20, 15/10) = 1.5 to 30 x 15, so smaller pictures are enlarged.
                    Assert.Equal(New Size(20, 15), red.Size)
                    Assert.Equal(New Size(30, 15), blue.Size)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TabCSkewsTheSampleAndTheDroppedPicturesBesideTheOriginals()
        Run(Sub()
                Dim files As String() = DropFiles()
                Main.RadioButtonC3a.Checked = True
                Main.CheckBoxC1a.Checked = False
                Main.NumericUpDownC1.Value = 10
                Main.FileBoxC1.Text = files(0)
                Raise(Main, "SampleButtonC1_Click")
                Raise(Main, "TimerC1_Tick")
                Assert.Equal("Original sample image: 40 x 30", Main.LabelC3.Text)
                ' A skew of 10 widens each picture by 10 pixels and keeps its height: red 40 x 30
                ' becomes 50 x 30 and blue 20 x 10 becomes 30 x 10.
                Assert.Equal("New dimensions: 50 x 30", Main.LabelC4.Text)
                ' The corner left uncovered by the skew must be fully transparent, and the PNG
                ' output below must keep that alpha at (0, 0).
                Assert.Equal(0, CType(Main.PictureBoxC1.Image, Bitmap).GetPixel(0, 0).A)

                Main.ComboBoxC2.SelectedIndex = 3
                Main.RadioButtonC2c.Checked = True
                Main.SuffixBoxC1.Text = "_skew"
                Assert.Equal({"2 images are successfully processed."}, Drop("C", files))
                Dim folder As String = Path.GetDirectoryName(files(0))
                Using red As Bitmap = Saved(Path.Combine(folder, "red_skew.png"), ImageFormat.Png), blue As Bitmap = Saved(Path.Combine(folder, "blue_skew.png"), ImageFormat.Png)
                    Assert.Equal(New Size(50, 30), red.Size)
                    Assert.Equal(New Size(30, 10), blue.Size)
                    Assert.Equal(0, red.GetPixel(0, 0).A)
                    ' (45, 2) lies past the original 40-pixel width, so the top rows are shifted
                    ' right while (0, 0) is left empty.
                    Assert.Equal(Color.Red.ToArgb(), red.GetPixel(45, 2).ToArgb())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TabCSavesIntoItsOwnElseFolder()
        Run(Sub()
                Dim folder As String = Directory.CreateDirectory(Path.Combine(Root, "flipped")).FullName
                Main.RadioButtonC3d.Checked = True
                Main.ComboBoxC2.SelectedIndex = 3
                Main.RadioButtonC2b.Checked = True
                Main.ElseBoxA1.Text = Desktop
                Main.ElseBoxC1.Text = folder
                ' ElseBoxA1 points at Desktop and ElseBoxC1 at the new folder, and the file must
                ' land in the new folder, so tab C must use its own folder box. The expected
                ' message keeps the word "images" even for one file.
                Assert.Equal({"1 images are successfully processed."}, Drop("C", DropFiles()(1)))
                Assert.True(File.Exists(Path.Combine(folder, "blue.png")))
            End Sub)
    End Sub

    <Fact>
    Public Sub TabDFramesTheSampleAndTheDroppedPicturesOntoTheDesktop()
        Run(Sub()
                Dim files As String() = DropFiles()
                Main.ComboBoxD1.SelectedIndex = 2
                Main.TextBoxD1.Text = "5"
                Main.TrackBarD1.Value = 5
                Main.FileBoxD1.Text = files(0)
                Raise(Main, "SampleButtonD1_Click")
                Assert.Equal("Original sample image: 40 x 30", Main.LabelD2.Text)
                ' A border of 5 adds 10 to each side length: 40 x 30 becomes 50 x 40, and blue 20
                ' x 10 becomes 30 x 20.
                Assert.Equal("New dimensions: 50 x 40", Main.LabelD3.Text)
                Assert.Equal(Color.Black.ToArgb(), CType(Main.PictureBoxD1.Image, Bitmap).GetPixel(1, 1).ToArgb())

                Main.ComboBoxD2.SelectedIndex = 4
                Main.RadioButtonD2a.Checked = True
                Assert.Equal({"2 images are successfully processed."}, Drop("D", files))
                Using red As Bitmap = Saved(Path.Combine(Desktop, "red.tif"), ImageFormat.Tiff), blue As Bitmap = Saved(Path.Combine(Desktop, "blue.tif"), ImageFormat.Tiff)
                    Assert.Equal(New Size(50, 40), red.Size)
                    Assert.Equal(New Size(30, 20), blue.Size)
                    Assert.Equal(Color.Black.ToArgb(), red.GetPixel(2, 2).ToArgb())
                    ' (2, 2) falls inside the 5-pixel border and must be black, while (25, 20) is
                    ' the centre of the red picture, now offset by 5.
                    Assert.Equal(Color.Red.ToArgb(), red.GetPixel(25, 20).ToArgb())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TabEWatermarksTheSampleAndTheDroppedPicturesIntoAnotherFolder()
        Run(Sub()
                Dim files As String() = DropFiles()
                ' ComboBoxE4 may have no fonts listed, so a placeholder entry is added to make
                ' index 0 selectable.
                If Main.ComboBoxE4.Items.Count = 0 Then Main.ComboBoxE4.Items.Add("- Watermark font -")
                Main.ComboBoxE4.SelectedIndex = 0
                Main.ComboBoxE1.SelectedIndex = 2
                Main.ComboBoxE5.Text = "20"
                Main.TrackBarE1.Value = 100
                Main.wTextBoxE1.Text = "WWW"
                Main.FileBoxE1.Text = files(0)
                Raise(Main, "SampleButtonE1_Click")
                Assert.Equal("Original sample image: 40 x 30", Main.LabelE2.Text)
                ' The label text is compared exactly, including the space before the comma.
                Assert.Equal("Watermark test at 0 ,0", Main.LabelE3.Text)
                Dim first As Image = Main.PictureBoxE1.Image
                Raise(Main, "TrackBarE1_Scroll")
                ' After the scroll redraws the preview, the earlier preview image is expected to
                ' be disposed, and reading Width from a disposed GDI+ image throws
                ' ArgumentException.
                Assert.Throws(Of ArgumentException)(Function() first.Width)

                Dim folder As String = Directory.CreateDirectory(Path.Combine(Root, "marked")).FullName
                Main.ComboBoxE2.SelectedIndex = 3
                Main.RadioButtonE2b.Checked = True
                Main.ElseBoxE1.Text = folder
                Assert.Equal({"2 images are successfully processed."}, Drop("E", files))
                Using red As Bitmap = Saved(Path.Combine(folder, "red.png"), ImageFormat.Png), blue As Bitmap = Saved(Path.Combine(folder, "blue.png"), ImageFormat.Png)
                    Assert.Equal(New Size(40, 30), red.Size)
                    Assert.Equal(New Size(20, 10), blue.Size)
                    Dim marked As Integer = 0
                    For x As Integer = 0 To 39
                        For y As Integer = 0 To 29
                            ' Counts pixels of the saved red picture that differ from pure red;
                            ' any count above 0 shows that the watermark was drawn.
                            If red.GetPixel(x, y).ToArgb() <> Color.Red.ToArgb() Then marked += 1
                        Next
                    Next
                    Assert.True(marked > 0)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub DropBoxesStayShutWithoutALookAFormatAFolderOrAValidSuffix()
        Run(Sub()
                Dim files As String() = DropFiles()
                Dim folder As String = Path.GetDirectoryName(files(0))
                Main.ComboBoxA1.SelectedIndex = 0
                Main.ComboBoxA2.SelectedIndex = 1
                Main.RadioButtonA2a.Checked = True
                ' Drop is expected to give Nothing when tab A refuses the files, and look index 0
                ' alone causes that here.
                Assert.Null(Drop("A", files))

                Main.ComboBoxA1.SelectedIndex = 1
                Main.ComboBoxA2.SelectedIndex = 0
                Main.RadioButtonA2c.Checked = True
                Main.SuffixBoxA1.Text = "_gray"
                ' With a valid look, format index 0 now blocks the drop, even though the suffix is
                ' usable.
                Assert.Null(Drop("A", files))
                ' Raising the DragDrop handler directly in this state must show no message.
                Assert.Empty(Answering(Sub() Raise(Main, "DropBoxA1_DragDrop", Dropped(files))))

                Main.ComboBoxD2.SelectedIndex = 3
                Main.RadioButtonD2b.Checked = True
                Main.ElseBoxD1.Text = Path.Combine(Root, "missing")
                ' A destination folder that does not exist blocks tab D.
                Assert.Null(Drop("D", files))

                Main.ComboBoxE2.SelectedIndex = 3
                Main.RadioButtonE2c.Checked = True
                Main.SuffixBoxE1.Text = "a/b"
                ' A suffix that contains a slash blocks tab E.
                Assert.Null(Drop("E", files))
                ' None of the blocked drops may write beside the originals, whose folder keeps its
                ' 4 entries.
                Assert.Equal(4, Directory.GetFileSystemEntries(folder).Length)
            End Sub)
    End Sub

End Class
