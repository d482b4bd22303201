' Watermark settings handlers: each change to opacity, text size, font family or color builds a
' brush and a font from the current controls. It runs the loaded sample image through Watermark,
' scales the result to the preview box with Rescale and hands it to ShowPreview. The sample button
' is the entry point: it records the file name in myFNameE, loads the picture into imgE and sizes
' the two position scroll bars to it. The redraw handlers do nothing while myFNameE is empty. The
' form fields ColorE, SizeE, BrushE and FontE are shared scratch values that each redraw
' overwrites. The color list and the color dialog never draw directly; they set
' ColorBoxE1.BackColor, and the BackColorChanged handler does the redraw.
Imports System
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opacity slider. Its value becomes the alpha channel of the watermark brush, so 0 draws
    ''' nothing visible and 255 is fully opaque. Color.FromArgb throws for a value outside 0 to 255,
    ''' and the empty Catch below would swallow that.
    ''' </summary>
    Private Sub TrackBarE1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarE1.Scroll
        ' The numeric readout is refreshed before the sample check, so it follows the slider even
        ' when no sample has been loaded; the Integer is converted to text implicitly.
        oTextBoxE1.Text = TrackBarE1.Value
        ' myFNameE is set by SampleButtonE1_Click; until then there is no sample in imgE to
        ' watermark, so the redraw is skipped.
        If myFNameE <> "" Then
            ' Because the Catch is empty, any failure while building the preview, such as a size
            ' that won't convert, leaves the previous picture in PictureBoxE1 and shows no
            ' message.
            Try
                ' ColorE and SizeE are read again from the controls on every redraw rather than
                ' reused from an earlier call, because any of the other handlers may have changed
                ' the controls since.
                ColorE = ColorBoxE1.BackColor
                ' The size text is converted implicitly; an empty or zero entry makes the
                ' conversion or the Font constructor throw, which ends this redraw in the Catch.
                SizeE = ComboBoxE5.Text
                ' Example: slider at 128 with ColorE set to Red gives ARGB 128,255,0,0, a
                ' half-transparent red brush; the color's own alpha is replaced by the slider
                ' value.
                BrushE = New System.Drawing.SolidBrush(
                    System.Drawing.Color.FromArgb(
                       TrackBarE1.Value, ColorE))

                ' Entry 0 of the font list selects the fixed default family; for any other entry
                ' the item's text is used as the family name.
                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ' Make a watermark.
                ShowPreview(Me.PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic))
                ' A fresh brush and font are made on every redraw, so they are released as soon as
                ' the preview has been produced.
                BrushE.Dispose() : FontE.Dispose()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Text size change, same redraw sequence as the opacity slider. Typing into the box does not
    ''' raise SelectedIndexChanged, so a typed size is picked up at the next redraw from any
    ''' handler.
    ''' </summary>
    Private Sub ComboBoxE5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxE5.SelectedIndexChanged
        If myFNameE <> "" Then
            Try
                ColorE = ColorBoxE1.BackColor
                SizeE = ComboBoxE5.Text
                BrushE = New System.Drawing.SolidBrush(
                    System.Drawing.Color.FromArgb(
                       TrackBarE1.Value, ColorE))

                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ' Make a watermark.
                ShowPreview(Me.PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic))
                BrushE.Dispose() : FontE.Dispose()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Font family change, same redraw sequence; the newly selected entry decides the family in the
    ''' If below.
    ''' </summary>
    Private Sub ComboBoxE4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxE4.SelectedIndexChanged
        If myFNameE <> "" Then
            Try
                ColorE = ColorBoxE1.BackColor
                SizeE = ComboBoxE5.Text
                BrushE = New System.Drawing.SolidBrush(
                    System.Drawing.Color.FromArgb(
                       TrackBarE1.Value, ColorE))

                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ' Make a watermark.
                ShowPreview(Me.PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic))
                BrushE.Dispose() : FontE.Dispose()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Single redraw point for color changes: ComboBoxE1 and ColorButtonE1 only set
    ''' ColorBoxE1.BackColor, and this handler turns that into a new preview.
    ''' </summary>
    Private Sub ColorBoxE1_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorBoxE1.BackColorChanged
        If myFNameE <> "" Then
            Try
                ' The color box's background is the one place the watermark color is kept; only
                ' its red, green and blue reach the brush, and the alpha comes from the slider.
                ColorE = ColorBoxE1.BackColor
                SizeE = ComboBoxE5.Text
                BrushE = New System.Drawing.SolidBrush( _
                    System.Drawing.Color.FromArgb( _
                       TrackBarE1.Value, ColorE))

                If ComboBoxE4.SelectedIndex = 0 Then
                    FontE = New Font("Microsoft Sans Serif", SizeE)
                Else
                    FontE = New Font(ComboBoxE4.Text, SizeE)
                End If

                ' Make a watermark.
                ShowPreview(Me.PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic))
                BrushE.Dispose() : FontE.Dispose()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Maps the position in the named-color list to a color for ColorBoxE1. The list's item order
    ''' must match this chain, because inserting an item shifts every later color. Example: index
    ''' 115 gives Red.
    ''' </summary>
    Private Sub ComboBoxE1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxE1.SelectedIndexChanged
        ' Entries 0 and 1 both give White. A SelectedIndex of -1, or any index past 138, matches
        ' no branch and leaves the box color unchanged.
        If ComboBoxE1.SelectedIndex = 0 Then
            ' Setting BackColor raises BackColorChanged only when the color actually differs, so
            ' choosing a color equal to the current one causes no redraw.
            ColorBoxE1.BackColor = System.Drawing.Color.White
        ElseIf ComboBoxE1.SelectedIndex = 1 Then
            ColorBoxE1.BackColor = System.Drawing.Color.White
        ElseIf ComboBoxE1.SelectedIndex = 2 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Black
        ElseIf ComboBoxE1.SelectedIndex = 3 Then
            ColorBoxE1.BackColor = System.Drawing.Color.AliceBlue
        ElseIf ComboBoxE1.SelectedIndex = 4 Then
            ColorBoxE1.BackColor = System.Drawing.Color.AntiqueWhite
        ElseIf ComboBoxE1.SelectedIndex = 5 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Aqua
        ElseIf ComboBoxE1.SelectedIndex = 6 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Aquamarine
        ElseIf ComboBoxE1.SelectedIndex = 7 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Azure
        ElseIf ComboBoxE1.SelectedIndex = 8 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Beige
        ElseIf ComboBoxE1.SelectedIndex = 9 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Bisque
        ElseIf ComboBoxE1.SelectedIndex = 10 Then
            ColorBoxE1.BackColor = System.Drawing.Color.BlanchedAlmond
        ElseIf ComboBoxE1.SelectedIndex = 11 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Blue
        ElseIf ComboBoxE1.SelectedIndex = 12 Then
            ColorBoxE1.BackColor = System.Drawing.Color.BlueViolet
        ElseIf ComboBoxE1.SelectedIndex = 13 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Brown
        ElseIf ComboBoxE1.SelectedIndex = 14 Then
            ColorBoxE1.BackColor = System.Drawing.Color.BurlyWood
        ElseIf ComboBoxE1.SelectedIndex = 15 Then
            ColorBoxE1.BackColor = System.Drawing.Color.CadetBlue
        ElseIf ComboBoxE1.SelectedIndex = 16 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Chartreuse
        ElseIf ComboBoxE1.SelectedIndex = 17 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Chocolate
        ElseIf ComboBoxE1.SelectedIndex = 18 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Coral
        ElseIf ComboBoxE1.SelectedIndex = 19 Then
            ColorBoxE1.BackColor = System.Drawing.Color.CornflowerBlue
        ElseIf ComboBoxE1.SelectedIndex = 20 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Cornsilk
        ElseIf ComboBoxE1.SelectedIndex = 21 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Crimson
        ElseIf ComboBoxE1.SelectedIndex = 22 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Cyan
        ElseIf ComboBoxE1.SelectedIndex = 23 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkBlue
        ElseIf ComboBoxE1.SelectedIndex = 24 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkCyan
        ElseIf ComboBoxE1.SelectedIndex = 25 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkGoldenrod
        ElseIf ComboBoxE1.SelectedIndex = 26 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkGray
        ElseIf ComboBoxE1.SelectedIndex = 27 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkGreen
        ElseIf ComboBoxE1.SelectedIndex = 28 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkKhaki
        ElseIf ComboBoxE1.SelectedIndex = 29 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkMagenta
        ElseIf ComboBoxE1.SelectedIndex = 30 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkOliveGreen
        ElseIf ComboBoxE1.SelectedIndex = 31 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkOrange
        ElseIf ComboBoxE1.SelectedIndex = 32 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkOrchid
        ElseIf ComboBoxE1.SelectedIndex = 33 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkRed
        ElseIf ComboBoxE1.SelectedIndex = 34 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkSalmon
        ElseIf ComboBoxE1.SelectedIndex = 35 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkSeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 36 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkSlateBlue
        ElseIf ComboBoxE1.SelectedIndex = 37 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkSlateGray
        ElseIf ComboBoxE1.SelectedIndex = 38 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkTurquoise
        ElseIf ComboBoxE1.SelectedIndex = 39 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DarkViolet
        ElseIf ComboBoxE1.SelectedIndex = 40 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DeepPink
        ElseIf ComboBoxE1.SelectedIndex = 41 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DeepSkyBlue
        ElseIf ComboBoxE1.SelectedIndex = 42 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DimGray
        ElseIf ComboBoxE1.SelectedIndex = 43 Then
            ColorBoxE1.BackColor = System.Drawing.Color.DodgerBlue
        ElseIf ComboBoxE1.SelectedIndex = 44 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Firebrick
        ElseIf ComboBoxE1.SelectedIndex = 45 Then
            ColorBoxE1.BackColor = System.Drawing.Color.FloralWhite
        ElseIf ComboBoxE1.SelectedIndex = 46 Then
            ColorBoxE1.BackColor = System.Drawing.Color.ForestGreen
        ElseIf ComboBoxE1.SelectedIndex = 47 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Fuchsia
        ElseIf ComboBoxE1.SelectedIndex = 48 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Gainsboro
        ElseIf ComboBoxE1.SelectedIndex = 49 Then
            ColorBoxE1.BackColor = System.Drawing.Color.GhostWhite
        ElseIf ComboBoxE1.SelectedIndex = 50 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Gold
        ElseIf ComboBoxE1.SelectedIndex = 51 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Goldenrod
        ElseIf ComboBoxE1.SelectedIndex = 52 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Gray
        ElseIf ComboBoxE1.SelectedIndex = 53 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Green
        ElseIf ComboBoxE1.SelectedIndex = 54 Then
            ColorBoxE1.BackColor = System.Drawing.Color.GreenYellow
        ElseIf ComboBoxE1.SelectedIndex = 55 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Honeydew
        ElseIf ComboBoxE1.SelectedIndex = 56 Then
            ColorBoxE1.BackColor = System.Drawing.Color.HotPink
        ElseIf ComboBoxE1.SelectedIndex = 57 Then
            ColorBoxE1.BackColor = System.Drawing.Color.IndianRed
        ElseIf ComboBoxE1.SelectedIndex = 58 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Indigo
        ElseIf ComboBoxE1.SelectedIndex = 59 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Ivory
        ElseIf ComboBoxE1.SelectedIndex = 60 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Khaki
        ElseIf ComboBoxE1.SelectedIndex = 61 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Lavender
        ElseIf ComboBoxE1.SelectedIndex = 62 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LavenderBlush
        ElseIf ComboBoxE1.SelectedIndex = 63 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LawnGreen
        ElseIf ComboBoxE1.SelectedIndex = 64 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LemonChiffon
        ElseIf ComboBoxE1.SelectedIndex = 65 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightBlue
        ElseIf ComboBoxE1.SelectedIndex = 66 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightCoral
        ElseIf ComboBoxE1.SelectedIndex = 67 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightCyan
        ElseIf ComboBoxE1.SelectedIndex = 68 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        ElseIf ComboBoxE1.SelectedIndex = 69 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightGray
        ElseIf ComboBoxE1.SelectedIndex = 70 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightGreen
        ElseIf ComboBoxE1.SelectedIndex = 71 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightPink
        ElseIf ComboBoxE1.SelectedIndex = 72 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightSalmon
        ElseIf ComboBoxE1.SelectedIndex = 73 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightSeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 74 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightSkyBlue
        ElseIf ComboBoxE1.SelectedIndex = 75 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightSlateGray
        ElseIf ComboBoxE1.SelectedIndex = 76 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightSteelBlue
        ElseIf ComboBoxE1.SelectedIndex = 77 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LightYellow
        ElseIf ComboBoxE1.SelectedIndex = 78 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Lime
        ElseIf ComboBoxE1.SelectedIndex = 79 Then
            ColorBoxE1.BackColor = System.Drawing.Color.LimeGreen
        ElseIf ComboBoxE1.SelectedIndex = 80 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Linen
        ElseIf ComboBoxE1.SelectedIndex = 81 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Magenta
        ElseIf ComboBoxE1.SelectedIndex = 82 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Maroon
        ElseIf ComboBoxE1.SelectedIndex = 83 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumAquamarine
        ElseIf ComboBoxE1.SelectedIndex = 84 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumBlue
        ElseIf ComboBoxE1.SelectedIndex = 85 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumOrchid
        ElseIf ComboBoxE1.SelectedIndex = 86 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumPurple
        ElseIf ComboBoxE1.SelectedIndex = 87 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumSeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 88 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumSlateBlue
        ElseIf ComboBoxE1.SelectedIndex = 89 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumSpringGreen
        ElseIf ComboBoxE1.SelectedIndex = 90 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumTurquoise
        ElseIf ComboBoxE1.SelectedIndex = 91 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MediumVioletRed
        ElseIf ComboBoxE1.SelectedIndex = 92 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MidnightBlue
        ElseIf ComboBoxE1.SelectedIndex = 93 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MintCream
        ElseIf ComboBoxE1.SelectedIndex = 94 Then
            ColorBoxE1.BackColor = System.Drawing.Color.MistyRose
        ElseIf ComboBoxE1.SelectedIndex = 95 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Moccasin
        ElseIf ComboBoxE1.SelectedIndex = 96 Then
            ColorBoxE1.BackColor = System.Drawing.Color.NavajoWhite
        ElseIf ComboBoxE1.SelectedIndex = 97 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Navy
        ElseIf ComboBoxE1.SelectedIndex = 98 Then
            ColorBoxE1.BackColor = System.Drawing.Color.OldLace
        ElseIf ComboBoxE1.SelectedIndex = 99 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Olive
        ElseIf ComboBoxE1.SelectedIndex = 100 Then
            ColorBoxE1.BackColor = System.Drawing.Color.OliveDrab
        ElseIf ComboBoxE1.SelectedIndex = 101 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Orange
        ElseIf ComboBoxE1.SelectedIndex = 102 Then
            ColorBoxE1.BackColor = System.Drawing.Color.OrangeRed
        ElseIf ComboBoxE1.SelectedIndex = 103 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Orchid
        ElseIf ComboBoxE1.SelectedIndex = 104 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PaleGoldenrod
        ElseIf ComboBoxE1.SelectedIndex = 105 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PaleGreen
        ElseIf ComboBoxE1.SelectedIndex = 106 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PaleTurquoise
        ElseIf ComboBoxE1.SelectedIndex = 107 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PaleVioletRed
        ElseIf ComboBoxE1.SelectedIndex = 108 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PapayaWhip
        ElseIf ComboBoxE1.SelectedIndex = 109 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PeachPuff
        ElseIf ComboBoxE1.SelectedIndex = 110 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Peru
        ElseIf ComboBoxE1.SelectedIndex = 111 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Pink
        ElseIf ComboBoxE1.SelectedIndex = 112 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Plum
        ElseIf ComboBoxE1.SelectedIndex = 113 Then
            ColorBoxE1.BackColor = System.Drawing.Color.PowderBlue
        ElseIf ComboBoxE1.SelectedIndex = 114 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Purple
        ElseIf ComboBoxE1.SelectedIndex = 115 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Red
        ElseIf ComboBoxE1.SelectedIndex = 116 Then
            ColorBoxE1.BackColor = System.Drawing.Color.RosyBrown
        ElseIf ComboBoxE1.SelectedIndex = 117 Then
            ColorBoxE1.BackColor = System.Drawing.Color.RoyalBlue
        ElseIf ComboBoxE1.SelectedIndex = 118 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SaddleBrown
        ElseIf ComboBoxE1.SelectedIndex = 119 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Salmon
        ElseIf ComboBoxE1.SelectedIndex = 120 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SandyBrown
        ElseIf ComboBoxE1.SelectedIndex = 121 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 122 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SeaShell
        ElseIf ComboBoxE1.SelectedIndex = 123 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Sienna
        ElseIf ComboBoxE1.SelectedIndex = 124 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Silver
        ElseIf ComboBoxE1.SelectedIndex = 125 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SkyBlue
        ElseIf ComboBoxE1.SelectedIndex = 126 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SlateBlue
        ElseIf ComboBoxE1.SelectedIndex = 127 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SlateGray
        ElseIf ComboBoxE1.SelectedIndex = 128 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Snow
        ElseIf ComboBoxE1.SelectedIndex = 129 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SpringGreen
        ElseIf ComboBoxE1.SelectedIndex = 130 Then
            ColorBoxE1.BackColor = System.Drawing.Color.SteelBlue
        ElseIf ComboBoxE1.SelectedIndex = 131 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Tan
        ElseIf ComboBoxE1.SelectedIndex = 132 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Teal
        ElseIf ComboBoxE1.SelectedIndex = 133 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Thistle
        ElseIf ComboBoxE1.SelectedIndex = 134 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Tomato
        ElseIf ComboBoxE1.SelectedIndex = 135 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Turquoise
        ElseIf ComboBoxE1.SelectedIndex = 136 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Violet
        ElseIf ComboBoxE1.SelectedIndex = 137 Then
            ColorBoxE1.BackColor = System.Drawing.Color.Wheat
        ElseIf ComboBoxE1.SelectedIndex = 138 Then
            ColorBoxE1.BackColor = System.Drawing.Color.WhiteSmoke
        End If
    End Sub

    ''' <summary>
    ''' Keystroke filter for the text size box, whose text every redraw converts into the font size.
    ''' </summary>
    Private Sub ComboBoxE5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxE5.KeyPress
        ' Only the characters 0 to 9 and control keys that arrive as characters, such as
        ' Backspace and Ctrl+V, get through.
        If ((e.KeyChar < "0"c) Or (e.KeyChar > "9"c)) And Not Char.IsControl(e.KeyChar) Then
            ' Marking the key handled keeps it out of the box. Pasted text is not inspected here;
            ' a size that will not convert is left to the redraw handlers' Try blocks.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Free color choice alongside the named list; it feeds the same ColorBoxE1 that the redraws
    ''' read.
    ''' </summary>
    Private Sub ColorButtonE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorButtonE1.Click
        ' Shows Colors Dialog as a Function.
        Dim MyColorDialog As New ColorDialog
        ' Cancel leaves ColorBoxE1 untouched; OK changes its BackColor, which fires
        ' ColorBoxE1_BackColorChanged and redraws the preview when the color differs.
        If MyColorDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.ColorBoxE1.BackColor = MyColorDialog.Color
        End If
        ' The dialog is created on each click and released here once its color has been read.
        MyColorDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the sample named in FileBoxE1 and draws the first preview; the other redraw handlers
    ''' wait for this step.
    ''' </summary>
    Private Sub SampleButtonE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleButtonE1.Click
        Try
            ' myFNameE is assigned before the load is attempted, and a non-empty value is what
            ' turns on the guarded redraw in the other handlers.
            myFNameE = FileBoxE1.Text
            ' GetFullPath throws, for example ArgumentException on an empty path; that reaches the
            ' general Catch, which clears LabelE2 without a message.
            myFPathE = Path.GetFullPath(FileBoxE1.Text)

            ' Image.FromFile keeps the file open for as long as the Image lives, so the file stays
            ' locked until this sample is replaced and disposed.
            Dim sampleE As Image = Image.FromFile(myFNameE)
            ' Example: a 1024 by 768 file shows "Original sample image: 1024 x 768".
            LabelE2.Text = "Original sample image: " & sampleE.Width & " x " & sampleE.Height

            ' imgE is the loaded sample that every later redraw starts from. The sample it
            ' replaces is disposed.
            If Not IsNothing(imgE) Then imgE.Dispose()
            ' Ownership passes to imgE, which the redraws read from; the earlier sample was
            ' disposed just above, so only one loaded sample is held at a time.
            imgE = sampleE
            ' The position bars range up to the image's width and height so their values can
            ' address pixel columns and rows. By dragging, a bar stops at Maximum minus
            ' LargeChange plus one: with a LargeChange of 10 on a 1024-wide image the horizontal
            ' value tops out at 1015.
            HScrollBarE1.Maximum = imgE.Width
            VScrollBarE1.Maximum = imgE.Height
            ' Brush and font are built from the current controls in the same way as in the redraw
            ' handlers, so the first preview already reflects settings chosen before loading.
            ColorE = ColorBoxE1.BackColor
            SizeE = ComboBoxE5.Text
            BrushE = New System.Drawing.SolidBrush(
                System.Drawing.Color.FromArgb(
                   TrackBarE1.Value, ColorE))

            If ComboBoxE4.SelectedIndex = 0 Then
                FontE = New Font("Microsoft Sans Serif", SizeE)
            Else
                FontE = New Font(ComboBoxE4.Text, SizeE)
            End If

            ' Make the watermark.
            ShowPreview(Me.PictureBoxE1, Rescale(Watermark(imgE, wTextBoxE1.Text, FontE, BrushE, HScrollBarE1.Value, VScrollBarE1.Value, ComboBoxE5.Text, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic), PictureBoxE1.Width, PictureBoxE1.Height, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic))
            ' Released once the preview is drawn; each later redraw builds its own.
            BrushE.Dispose() : FontE.Dispose()
            ' Reports the scroll positions used for this preview. The redraw handlers above do not
            ' touch this label.
            LabelE3.Text = "Watermark test at " & HScrollBarE1.Value & " ," & VScrollBarE1.Value
        Catch ex As IO.FileNotFoundException
            MsgBox(AppTitle & " cannot locate the selected file.", vbOKOnly, Nothing)
            LabelE2.Text = ""
        Catch ex As IO.FileLoadException
            MsgBox(AppTitle & " cannot load the selected file.", vbOKOnly, Nothing)
            LabelE2.Text = ""
        Catch ex As OutOfMemoryException
            ' Image.FromFile reports a file that is not a readable image this way.
            MsgBox(AppTitle & " cannot load the selected file.", vbOKOnly, Nothing)
            ' Clearing the label removes the previous sample's size line, though imgE still holds
            ' that earlier picture if one was loaded, because it is replaced only after a
            ' successful load.
            LabelE2.Text = ""
        Catch ex As Exception
            ' Any other failure, such as a malformed path from GetFullPath, is silent apart from
            ' clearing the size label.
            LabelE2.Text = ""
        End Try
    End Sub

End Class
