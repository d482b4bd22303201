' Event handlers for a settings form that fill colour preview boxes, limit typed input to digits,
' cap one numeric box at 100 and choose an export folder for final images. Colour flows one way: a
' ColorDialog result, or a fixed combo-index-to-colour table, is written into a box's BackColor,
' and the box is the only place the choice is kept. ColorBoxE1 has two writers, the combo box and
' its colour button, so whichever ran last wins. The cap on oTextBoxE1 is applied by polling from
' TimerE1's Tick, not when the text changes, so an out-of-range value can sit in the box until the
' next tick. The folder picker reads PathBoxE1 to seed itself and writes the chosen folder back
' into the same box.
Partial Public Class Preferences1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user pick any colour for ColorBoxD1. The box's BackColor is where the choice is
    ''' held.
    ''' </summary>
    Private Sub ColorButtonD1_Click(sender As Object, e As EventArgs) Handles ColorButtonD1.Click
        ' A new dialog is built on each click and isn't seeded from ColorBoxD1, so it opens on the
        ' dialog's own default colour, not on the current one.
        Dim myColorDialog As New ColorDialog()
        If myColorDialog.ShowDialog() = DialogResult.OK Then
            ' Only OK changes the box. Cancel or closing the dialog keeps the previous colour.
            ColorBoxD1.BackColor = myColorDialog.Color
        End If
        ' ShowDialog leaves the form undisposed when it closes, so it is released here once its
        ' Color has been read.
        myColorDialog.Dispose()
    End Sub

    Private Sub TextBoxD1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxD1.KeyPress
        ' ChrW(48) to ChrW(57) are the characters '0' to '9'. Every other KeyPress character is
        ' swallowed, except control characters such as Backspace (8) and Ctrl+V (22).
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And Not Char.IsControl(e.KeyChar) Then
            ' Marking the key handled stops the character from reaching the text box. Since '-'
            ' and '.' are not digits, only non-negative whole numbers can be typed. For example,
            ' "12" goes through, but "1.5" ends up as "15".
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same digit-only rule as TextBoxD1 to what is typed into the combo box's edit
    ''' area. Picking an item from the list raises no KeyPress, so list items are not checked here.
    ''' </summary>
    Private Sub ComboBoxE5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxE5.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each tick caps oTextBoxE1 at 100 and turns unreadable text into "100". Because it runs on a
    ''' timer, a typed "150" is visible until the next tick replaces it.
    ''' </summary>
    Private Sub TimerE1_Tick(sender As Object, e As EventArgs) Handles TimerE1.Tick
        Try
            ' CInt rounds rather than truncates. "100.4" becomes 100 and is left as typed, while
            ' "250" becomes 100. Values at or below 100, including negatives, are left alone.
            If CInt(oTextBoxE1.Text) > 100 Then
                oTextBoxE1.Text = "100"
            End If
        Catch ex As Exception
            ' CInt throws for empty text, for text that isn't a number such as "abc", and for
            ' numbers too large for an Integer. Each of these resets the box to "100", so clearing
            ' the box makes it show "100" again at the next tick.
            oTextBoxE1.Text = "100"
        End Try
    End Sub

    ''' <summary>
    ''' Maps the combo box's position to a fixed colour for ColorBoxE1. The branch order must match
    ''' the order of the combo's items exactly. Inserting an item in the list means inserting a
    ''' branch at the same place and shifting every later index by one.
    ''' </summary>
    Private Sub ComboBoxE1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxE1.SelectedIndexChanged
        ' Index 0 and index 1 both give White. Index 2 gives Black. From index 3 on, the entries
        ' follow alphabetical order of the named system colours, from AliceBlue to WhiteSmoke, so
        ' index 11 gives Blue and index 115 gives Red.
        If ComboBoxE1.SelectedIndex = 0 Then
            ColorBoxE1.BackColor = Color.White
        ElseIf ComboBoxE1.SelectedIndex = 1 Then
            ColorBoxE1.BackColor = Color.White
        ElseIf ComboBoxE1.SelectedIndex = 2 Then
            ' The ElseIf chain is tested top to bottom and stops at the first match, so a high
            ' index like 138 runs through every comparison before it. Speed does not matter for a
            ' single selection event.
            ColorBoxE1.BackColor = Color.Black
        ElseIf ComboBoxE1.SelectedIndex = 3 Then
            ColorBoxE1.BackColor = Color.AliceBlue
        ElseIf ComboBoxE1.SelectedIndex = 4 Then
            ColorBoxE1.BackColor = Color.AntiqueWhite
        ElseIf ComboBoxE1.SelectedIndex = 5 Then
            ColorBoxE1.BackColor = Color.Aqua
        ElseIf ComboBoxE1.SelectedIndex = 6 Then
            ColorBoxE1.BackColor = Color.Aquamarine
        ElseIf ComboBoxE1.SelectedIndex = 7 Then
            ColorBoxE1.BackColor = Color.Azure
        ElseIf ComboBoxE1.SelectedIndex = 8 Then
            ColorBoxE1.BackColor = Color.Beige
        ElseIf ComboBoxE1.SelectedIndex = 9 Then
            ColorBoxE1.BackColor = Color.Bisque
        ElseIf ComboBoxE1.SelectedIndex = 10 Then
            ColorBoxE1.BackColor = Color.BlanchedAlmond
        ElseIf ComboBoxE1.SelectedIndex = 11 Then
            ColorBoxE1.BackColor = Color.Blue
        ElseIf ComboBoxE1.SelectedIndex = 12 Then
            ColorBoxE1.BackColor = Color.BlueViolet
        ElseIf ComboBoxE1.SelectedIndex = 13 Then
            ColorBoxE1.BackColor = Color.Brown
        ElseIf ComboBoxE1.SelectedIndex = 14 Then
            ColorBoxE1.BackColor = Color.BurlyWood
        ElseIf ComboBoxE1.SelectedIndex = 15 Then
            ColorBoxE1.BackColor = Color.CadetBlue
        ElseIf ComboBoxE1.SelectedIndex = 16 Then
            ColorBoxE1.BackColor = Color.Chartreuse
        ElseIf ComboBoxE1.SelectedIndex = 17 Then
            ColorBoxE1.BackColor = Color.Chocolate
        ElseIf ComboBoxE1.SelectedIndex = 18 Then
            ColorBoxE1.BackColor = Color.Coral
        ElseIf ComboBoxE1.SelectedIndex = 19 Then
            ColorBoxE1.BackColor = Color.CornflowerBlue
        ElseIf ComboBoxE1.SelectedIndex = 20 Then
            ColorBoxE1.BackColor = Color.Cornsilk
        ElseIf ComboBoxE1.SelectedIndex = 21 Then
            ColorBoxE1.BackColor = Color.Crimson
        ElseIf ComboBoxE1.SelectedIndex = 22 Then
            ColorBoxE1.BackColor = Color.Cyan
        ElseIf ComboBoxE1.SelectedIndex = 23 Then
            ColorBoxE1.BackColor = Color.DarkBlue
        ElseIf ComboBoxE1.SelectedIndex = 24 Then
            ColorBoxE1.BackColor = Color.DarkCyan
        ElseIf ComboBoxE1.SelectedIndex = 25 Then
            ColorBoxE1.BackColor = Color.DarkGoldenrod
        ElseIf ComboBoxE1.SelectedIndex = 26 Then
            ColorBoxE1.BackColor = Color.DarkGray
        ElseIf ComboBoxE1.SelectedIndex = 27 Then
            ColorBoxE1.BackColor = Color.DarkGreen
        ElseIf ComboBoxE1.SelectedIndex = 28 Then
            ColorBoxE1.BackColor = Color.DarkKhaki
        ElseIf ComboBoxE1.SelectedIndex = 29 Then
            ColorBoxE1.BackColor = Color.DarkMagenta
        ElseIf ComboBoxE1.SelectedIndex = 30 Then
            ColorBoxE1.BackColor = Color.DarkOliveGreen
        ElseIf ComboBoxE1.SelectedIndex = 31 Then
            ColorBoxE1.BackColor = Color.DarkOrange
        ElseIf ComboBoxE1.SelectedIndex = 32 Then
            ColorBoxE1.BackColor = Color.DarkOrchid
        ElseIf ComboBoxE1.SelectedIndex = 33 Then
            ColorBoxE1.BackColor = Color.DarkRed
        ElseIf ComboBoxE1.SelectedIndex = 34 Then
            ColorBoxE1.BackColor = Color.DarkSalmon
        ElseIf ComboBoxE1.SelectedIndex = 35 Then
            ColorBoxE1.BackColor = Color.DarkSeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 36 Then
            ColorBoxE1.BackColor = Color.DarkSlateBlue
        ElseIf ComboBoxE1.SelectedIndex = 37 Then
            ColorBoxE1.BackColor = Color.DarkSlateGray
        ElseIf ComboBoxE1.SelectedIndex = 38 Then
            ColorBoxE1.BackColor = Color.DarkTurquoise
        ElseIf ComboBoxE1.SelectedIndex = 39 Then
            ColorBoxE1.BackColor = Color.DarkViolet
        ElseIf ComboBoxE1.SelectedIndex = 40 Then
            ColorBoxE1.BackColor = Color.DeepPink
        ElseIf ComboBoxE1.SelectedIndex = 41 Then
            ColorBoxE1.BackColor = Color.DeepSkyBlue
        ElseIf ComboBoxE1.SelectedIndex = 42 Then
            ColorBoxE1.BackColor = Color.DimGray
        ElseIf ComboBoxE1.SelectedIndex = 43 Then
            ColorBoxE1.BackColor = Color.DodgerBlue
        ElseIf ComboBoxE1.SelectedIndex = 44 Then
            ColorBoxE1.BackColor = Color.Firebrick
        ElseIf ComboBoxE1.SelectedIndex = 45 Then
            ColorBoxE1.BackColor = Color.FloralWhite
        ElseIf ComboBoxE1.SelectedIndex = 46 Then
            ColorBoxE1.BackColor = Color.ForestGreen
        ElseIf ComboBoxE1.SelectedIndex = 47 Then
            ColorBoxE1.BackColor = Color.Fuchsia
        ElseIf ComboBoxE1.SelectedIndex = 48 Then
            ColorBoxE1.BackColor = Color.Gainsboro
        ElseIf ComboBoxE1.SelectedIndex = 49 Then
            ColorBoxE1.BackColor = Color.GhostWhite
        ElseIf ComboBoxE1.SelectedIndex = 50 Then
            ColorBoxE1.BackColor = Color.Gold
        ElseIf ComboBoxE1.SelectedIndex = 51 Then
            ColorBoxE1.BackColor = Color.Goldenrod
        ElseIf ComboBoxE1.SelectedIndex = 52 Then
            ColorBoxE1.BackColor = Color.Gray
        ElseIf ComboBoxE1.SelectedIndex = 53 Then
            ColorBoxE1.BackColor = Color.Green
        ElseIf ComboBoxE1.SelectedIndex = 54 Then
            ColorBoxE1.BackColor = Color.GreenYellow
        ElseIf ComboBoxE1.SelectedIndex = 55 Then
            ColorBoxE1.BackColor = Color.Honeydew
        ElseIf ComboBoxE1.SelectedIndex = 56 Then
            ColorBoxE1.BackColor = Color.HotPink
        ElseIf ComboBoxE1.SelectedIndex = 57 Then
            ColorBoxE1.BackColor = Color.IndianRed
        ElseIf ComboBoxE1.SelectedIndex = 58 Then
            ColorBoxE1.BackColor = Color.Indigo
        ElseIf ComboBoxE1.SelectedIndex = 59 Then
            ColorBoxE1.BackColor = Color.Ivory
        ElseIf ComboBoxE1.SelectedIndex = 60 Then
            ColorBoxE1.BackColor = Color.Khaki
        ElseIf ComboBoxE1.SelectedIndex = 61 Then
            ColorBoxE1.BackColor = Color.Lavender
        ElseIf ComboBoxE1.SelectedIndex = 62 Then
            ColorBoxE1.BackColor = Color.LavenderBlush
        ElseIf ComboBoxE1.SelectedIndex = 63 Then
            ColorBoxE1.BackColor = Color.LawnGreen
        ElseIf ComboBoxE1.SelectedIndex = 64 Then
            ColorBoxE1.BackColor = Color.LemonChiffon
        ElseIf ComboBoxE1.SelectedIndex = 65 Then
            ColorBoxE1.BackColor = Color.LightBlue
        ElseIf ComboBoxE1.SelectedIndex = 66 Then
            ColorBoxE1.BackColor = Color.LightCoral
        ElseIf ComboBoxE1.SelectedIndex = 67 Then
            ColorBoxE1.BackColor = Color.LightCyan
        ElseIf ComboBoxE1.SelectedIndex = 68 Then
            ColorBoxE1.BackColor = Color.LightGoldenrodYellow
        ElseIf ComboBoxE1.SelectedIndex = 69 Then
            ColorBoxE1.BackColor = Color.LightGray
        ElseIf ComboBoxE1.SelectedIndex = 70 Then
            ColorBoxE1.BackColor = Color.LightGreen
        ElseIf ComboBoxE1.SelectedIndex = 71 Then
            ColorBoxE1.BackColor = Color.LightPink
        ElseIf ComboBoxE1.SelectedIndex = 72 Then
            ColorBoxE1.BackColor = Color.LightSalmon
        ElseIf ComboBoxE1.SelectedIndex = 73 Then
            ColorBoxE1.BackColor = Color.LightSeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 74 Then
            ColorBoxE1.BackColor = Color.LightSkyBlue
        ElseIf ComboBoxE1.SelectedIndex = 75 Then
            ColorBoxE1.BackColor = Color.LightSlateGray
        ElseIf ComboBoxE1.SelectedIndex = 76 Then
            ColorBoxE1.BackColor = Color.LightSteelBlue
        ElseIf ComboBoxE1.SelectedIndex = 77 Then
            ColorBoxE1.BackColor = Color.LightYellow
        ElseIf ComboBoxE1.SelectedIndex = 78 Then
            ColorBoxE1.BackColor = Color.Lime
        ElseIf ComboBoxE1.SelectedIndex = 79 Then
            ColorBoxE1.BackColor = Color.LimeGreen
        ElseIf ComboBoxE1.SelectedIndex = 80 Then
            ColorBoxE1.BackColor = Color.Linen
        ElseIf ComboBoxE1.SelectedIndex = 81 Then
            ColorBoxE1.BackColor = Color.Magenta
        ElseIf ComboBoxE1.SelectedIndex = 82 Then
            ColorBoxE1.BackColor = Color.Maroon
        ElseIf ComboBoxE1.SelectedIndex = 83 Then
            ColorBoxE1.BackColor = Color.MediumAquamarine
        ElseIf ComboBoxE1.SelectedIndex = 84 Then
            ColorBoxE1.BackColor = Color.MediumBlue
        ElseIf ComboBoxE1.SelectedIndex = 85 Then
            ColorBoxE1.BackColor = Color.MediumOrchid
        ElseIf ComboBoxE1.SelectedIndex = 86 Then
            ColorBoxE1.BackColor = Color.MediumPurple
        ElseIf ComboBoxE1.SelectedIndex = 87 Then
            ColorBoxE1.BackColor = Color.MediumSeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 88 Then
            ColorBoxE1.BackColor = Color.MediumSlateBlue
        ElseIf ComboBoxE1.SelectedIndex = 89 Then
            ColorBoxE1.BackColor = Color.MediumSpringGreen
        ElseIf ComboBoxE1.SelectedIndex = 90 Then
            ColorBoxE1.BackColor = Color.MediumTurquoise
        ElseIf ComboBoxE1.SelectedIndex = 91 Then
            ColorBoxE1.BackColor = Color.MediumVioletRed
        ElseIf ComboBoxE1.SelectedIndex = 92 Then
            ColorBoxE1.BackColor = Color.MidnightBlue
        ElseIf ComboBoxE1.SelectedIndex = 93 Then
            ColorBoxE1.BackColor = Color.MintCream
        ElseIf ComboBoxE1.SelectedIndex = 94 Then
            ColorBoxE1.BackColor = Color.MistyRose
        ElseIf ComboBoxE1.SelectedIndex = 95 Then
            ColorBoxE1.BackColor = Color.Moccasin
        ElseIf ComboBoxE1.SelectedIndex = 96 Then
            ColorBoxE1.BackColor = Color.NavajoWhite
        ElseIf ComboBoxE1.SelectedIndex = 97 Then
            ColorBoxE1.BackColor = Color.Navy
        ElseIf ComboBoxE1.SelectedIndex = 98 Then
            ColorBoxE1.BackColor = Color.OldLace
        ElseIf ComboBoxE1.SelectedIndex = 99 Then
            ColorBoxE1.BackColor = Color.Olive
        ElseIf ComboBoxE1.SelectedIndex = 100 Then
            ColorBoxE1.BackColor = Color.OliveDrab
        ElseIf ComboBoxE1.SelectedIndex = 101 Then
            ColorBoxE1.BackColor = Color.Orange
        ElseIf ComboBoxE1.SelectedIndex = 102 Then
            ColorBoxE1.BackColor = Color.OrangeRed
        ElseIf ComboBoxE1.SelectedIndex = 103 Then
            ColorBoxE1.BackColor = Color.Orchid
        ElseIf ComboBoxE1.SelectedIndex = 104 Then
            ColorBoxE1.BackColor = Color.PaleGoldenrod
        ElseIf ComboBoxE1.SelectedIndex = 105 Then
            ColorBoxE1.BackColor = Color.PaleGreen
        ElseIf ComboBoxE1.SelectedIndex = 106 Then
            ColorBoxE1.BackColor = Color.PaleTurquoise
        ElseIf ComboBoxE1.SelectedIndex = 107 Then
            ColorBoxE1.BackColor = Color.PaleVioletRed
        ElseIf ComboBoxE1.SelectedIndex = 108 Then
            ColorBoxE1.BackColor = Color.PapayaWhip
        ElseIf ComboBoxE1.SelectedIndex = 109 Then
            ColorBoxE1.BackColor = Color.PeachPuff
        ElseIf ComboBoxE1.SelectedIndex = 110 Then
            ColorBoxE1.BackColor = Color.Peru
        ElseIf ComboBoxE1.SelectedIndex = 111 Then
            ColorBoxE1.BackColor = Color.Pink
        ElseIf ComboBoxE1.SelectedIndex = 112 Then
            ColorBoxE1.BackColor = Color.Plum
        ElseIf ComboBoxE1.SelectedIndex = 113 Then
            ColorBoxE1.BackColor = Color.PowderBlue
        ElseIf ComboBoxE1.SelectedIndex = 114 Then
            ColorBoxE1.BackColor = Color.Purple
        ElseIf ComboBoxE1.SelectedIndex = 115 Then
            ColorBoxE1.BackColor = Color.Red
        ElseIf ComboBoxE1.SelectedIndex = 116 Then
            ColorBoxE1.BackColor = Color.RosyBrown
        ElseIf ComboBoxE1.SelectedIndex = 117 Then
            ColorBoxE1.BackColor = Color.RoyalBlue
        ElseIf ComboBoxE1.SelectedIndex = 118 Then
            ColorBoxE1.BackColor = Color.SaddleBrown
        ElseIf ComboBoxE1.SelectedIndex = 119 Then
            ColorBoxE1.BackColor = Color.Salmon
        ElseIf ComboBoxE1.SelectedIndex = 120 Then
            ColorBoxE1.BackColor = Color.SandyBrown
        ElseIf ComboBoxE1.SelectedIndex = 121 Then
            ColorBoxE1.BackColor = Color.SeaGreen
        ElseIf ComboBoxE1.SelectedIndex = 122 Then
            ColorBoxE1.BackColor = Color.SeaShell
        ElseIf ComboBoxE1.SelectedIndex = 123 Then
            ColorBoxE1.BackColor = Color.Sienna
        ElseIf ComboBoxE1.SelectedIndex = 124 Then
            ColorBoxE1.BackColor = Color.Silver
        ElseIf ComboBoxE1.SelectedIndex = 125 Then
            ColorBoxE1.BackColor = Color.SkyBlue
        ElseIf ComboBoxE1.SelectedIndex = 126 Then
            ColorBoxE1.BackColor = Color.SlateBlue
        ElseIf ComboBoxE1.SelectedIndex = 127 Then
            ColorBoxE1.BackColor = Color.SlateGray
        ElseIf ComboBoxE1.SelectedIndex = 128 Then
            ColorBoxE1.BackColor = Color.Snow
        ElseIf ComboBoxE1.SelectedIndex = 129 Then
            ColorBoxE1.BackColor = Color.SpringGreen
        ElseIf ComboBoxE1.SelectedIndex = 130 Then
            ColorBoxE1.BackColor = Color.SteelBlue
        ElseIf ComboBoxE1.SelectedIndex = 131 Then
            ColorBoxE1.BackColor = Color.Tan
        ElseIf ComboBoxE1.SelectedIndex = 132 Then
            ColorBoxE1.BackColor = Color.Teal
        ElseIf ComboBoxE1.SelectedIndex = 133 Then
            ColorBoxE1.BackColor = Color.Thistle
        ElseIf ComboBoxE1.SelectedIndex = 134 Then
            ColorBoxE1.BackColor = Color.Tomato
        ElseIf ComboBoxE1.SelectedIndex = 135 Then
            ColorBoxE1.BackColor = Color.Turquoise
        ElseIf ComboBoxE1.SelectedIndex = 136 Then
            ColorBoxE1.BackColor = Color.Violet
        ElseIf ComboBoxE1.SelectedIndex = 137 Then
            ColorBoxE1.BackColor = Color.Wheat
        ElseIf ComboBoxE1.SelectedIndex = 138 Then
            ' No Else branch exists. An index of -1 (selection cleared) or above 138 leaves
            ' ColorBoxE1's current colour in place, including a colour picked with ColorButtonE1.
            ColorBoxE1.BackColor = Color.WhiteSmoke
        End If
    End Sub

    ''' <summary>
    ''' Overrides the combo's preset with any colour from the dialog. The combo's SelectedIndex is
    ''' not touched. Choosing the same combo item again raises no SelectedIndexChanged, so it won't
    ''' undo the custom colour until a different item is chosen.
    ''' </summary>
    Private Sub ColorButtonE1_Click(sender As Object, e As EventArgs) Handles ColorButtonE1.Click
        ' As with ColorButtonD1, the dialog starts from its own default colour, not from
        ' ColorBoxE1, and is disposed once it has been read.
        Dim myColorDialog As New ColorDialog()
        If myColorDialog.ShowDialog() = DialogResult.OK Then
            ColorBoxE1.BackColor = myColorDialog.Color
        End If
        myColorDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user browse for the export folder, starting from whatever path PathBoxE1 already
    ''' holds, and writes the result back into PathBoxE1.
    ''' </summary>
    Private Sub SelectButtonE10_Click(sender As Object, e As EventArgs) Handles SelectButtonE10.Click
        Dim FolderBrowserE1 As New FolderBrowserDialog
        With FolderBrowserE1
            ' With no text in PathBoxE1 there is nothing to start from, so the dialog is set up on
            ' the Desktop root instead.
            If PathBoxE1.Text <> "" Then
                Try
                    ' Pre-selects the current path so the browser opens on it. If the assignment
                    ' throws, the Catch falls back to the same Desktop setup as the empty-path
                    ' case, so the dialog still opens.
                    .SelectedPath = PathBoxE1.Text
                Catch ex As Exception
                    ' RootFolder is the top of the tree the dialog shows. With Desktop as the
                    ' root, the user can browse down from the Desktop namespace.
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If
            ' Text shown above the folder tree, telling the user what the chosen folder is for.
            .Description = "Please choose a folder where to export final images"
            ' Only OK copies the selection into PathBoxE1. Cancel leaves the previous path, or an
            ' empty box, unchanged.
            If .ShowDialog = DialogResult.OK Then
                PathBoxE1.Text = .SelectedPath
            End If
        End With
        ' Frees the dialog once SelectedPath has been copied out. Nothing after this reads
        ' FolderBrowserE1, so disposing here is in the right order.
        FolderBrowserE1.Dispose()
    End Sub

End Class
