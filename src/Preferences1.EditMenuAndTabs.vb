' Handles the preferences form's edit menus and input controls. A polling timer enables two sets
' of Cut/Copy/Paste/Undo/Redo/Select All menu items to match whichever text control has focus.
' Five browse buttons each put a chosen folder into their own path box, and two combo boxes enable
' a dependent control only when their fourth entry (index 3) is selected. Digit-only KeyPress
' filters on the three ColorBoxB fields and the width and height boxes work with a second timer
' that caps the color fields at 255. A third combo box maps its selected position to a named
' System.Drawing color shown as the background of ColorBoxD1. The handlers share no state beyond
' the form's controls, and both timers work the state out again on every tick, so no call order
' between handlers is needed.
Partial Public Class Preferences1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the focused control on every tick instead of reacting to focus or text events, so
    ''' menu state can trail the user by up to one timer interval. The items without a suffix form
    ''' one menu set and the items ending in 1 form a second set. A TextBox drives only the first
    ''' set, while a RichTextBox drives both sets plus Redo.
    ''' </summary>
    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick

        ' RichTextBox is not a TextBox (both derive from TextBoxBase), so a focused RichTextBox
        ' skips this branch and reaches the ElseIf. A Nothing ActiveControl fails both TypeOf
        ' tests and lands in the Else.
        If TypeOf Me.ActiveControl Is TextBox Then


            ' Undo follows the box's own undo buffer; a box with no edits yet disables it. Redo
            ' and the items ending in 1 are not touched in this branch, so they keep whatever
            ' state the previous tick gave them.
            If CType(Me.ActiveControl, TextBox).CanUndo = True Then

                UndoToolStripMenuItem.Enabled = True

            Else : UndoToolStripMenuItem.Enabled = False

            End If

            ' CanSelect reflects whether the control can take focus (visible, enabled, selectable
            ' style), not whether it holds text, so Select All stays enabled on an empty box.
            If CType(Me.ActiveControl, TextBox).CanSelect = True Then

                SelectAllToolStripMenuItem.Enabled = True

            Else : SelectAllToolStripMenuItem.Enabled = False

            End If

            ' Clipboard items are enabled for any focused TextBox without checking for a selection
            ' or clipboard content, so their enabled state says nothing about whether there is
            ' anything to cut or paste.
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then



            ' Both Undo items share this one condition, so the two menus agree on undo for a rich
            ' text box.
            If CType(Me.ActiveControl, RichTextBox).CanUndo = True Then

                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True

            Else

                ' An empty undo buffer turns off both Undo items at once.
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False

            End If

            ' Of the two control types handled here, only RichTextBox exposes CanRedo. That is why
            ' Redo is enabled only in this branch and forced off in the Else.
            If CType(Me.ActiveControl, RichTextBox).CanRedo = True Then

                RedoToolStripMenuItem.Enabled = True

            Else

                RedoToolStripMenuItem.Enabled = False

            End If

            ' Only the second Select All item follows CanSelect here. The first is set to True a
            ' few lines below regardless, so the two items can differ for a rich text box.
            If CType(Me.ActiveControl, RichTextBox).CanSelect = True Then

                SelectAllToolStripMenuItem1.Enabled = True

            Else

                SelectAllToolStripMenuItem1.Enabled = False

            End If

            ' Both clipboard sets are switched on without checking for a selection or clipboard
            ' content, the same as in the TextBox branch.
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True

            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True

        Else

            ' With no text control focused, every item in both sets is disabled, Redo included.
            ' This is the only branch that sets all eleven items in one pass.
            UndoToolStripMenuItem.Enabled = False
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' Starts the folder picker from PathBox1 when it has text, shows the picker, and writes the
    ''' chosen folder back only on OK, so Cancel leaves the box unchanged.
    ''' </summary>
    Private Sub OpenButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButtonA1.Click

        ' A new dialog is created on each click and disposed at the end, so no picker state
        ' carries over between clicks; the starting folder comes only from the text box.
        Dim Pick As New FolderBrowserDialog()

        With Pick

            ' If Textbox is empty, use Desktop Path ELSE use actual path choice
            If Not PathBox1.Text = "" Then

                'If /Images Entry doesn't exist, throw an exception and open Desktop
                Try

                    ' The stored path is handed straight to the dialog. If the assignment throws,
                    ' the Catch falls back to the Desktop root.
                    .SelectedPath = PathBox1.Text

                Catch exc As Exception

                    ' RootFolder limits the tree the dialog shows to the Desktop and the folders
                    ' beneath it.
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try

            Else

                ' An empty box gets the same Desktop fallback as the Catch above.
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If


            ' Description is the instruction text shown above the folder tree. This source-image
            ' prompt differs from the export prompt used by the other four buttons.
            .Description = "Please choose an initial folder to open when selecting image files"

            ' Only OK copies the path; Cancel or closing the dialog returns another DialogResult
            ' and leaves PathBox1 untouched.
            If .ShowDialog() = DialogResult.OK Then

                ' Get the SelectedPath and assign it to textbox
                PathBox1.Text = .SelectedPath


            End If

        End With
        ' Dispose releases the dialog's native resources. It runs after the With block because the
        ' block still uses Pick.
        Pick.Dispose()

    End Sub

    ''' <summary>
    ''' Follows the same pick-and-write-back flow as OpenButtonA1_Click, but for PathBoxA1 with an
    ''' export-folder prompt. The B10, C10 and D10 handlers below repeat it for their own path
    ''' boxes, so a change to the starting-folder or fallback logic has to be made in all five
    ''' handlers.
    ''' </summary>
    Private Sub SelectButtonA10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonA10.Click

        Dim Pick As New FolderBrowserDialog()

        With Pick

            ' If Textbox is empty, use Desktop Path ELSE use actual path choice
            If Not PathBoxA1.Text = "" Then

                'If /Images Entry doesn't exist, throw an exception and open Desktop
                Try

                    ' PathBoxA1's current text becomes the dialog's starting selection.
                    .SelectedPath = PathBoxA1.Text

                Catch exc As Exception

                    ' Desktop fallback, used when assigning the stored path throws.
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try

            Else

                ' An empty PathBoxA1 opens the dialog at the Desktop as well.
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If


            ' The B, C and D buttons use this same export prompt word for word.
            .Description = "Please choose a folder where to export final images"

            ' On OK the chosen folder replaces PathBoxA1's text; cancelling keeps the previous
            ' value.
            If .ShowDialog() = DialogResult.OK Then

                ' Get the SelectedPath and assign it to textbox
                PathBoxA1.Text = .SelectedPath


            End If

        End With
        Pick.Dispose()


    End Sub

    ''' <summary>
    ''' Index 3 is the fourth list entry, and only that choice enables SuffixBoxA1. Any other index,
    ''' including -1 when the selection is cleared, disables it. This runs only when the selection
    ''' changes, so the box's state before the first change is whatever it was given when the form
    ''' was set up.
    ''' </summary>
    Private Sub ComboBoxA3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxA3.SelectedIndexChanged

        If ComboBoxA3.SelectedIndex = 3 Then

            SuffixBoxA1.Enabled = True

        Else

            SuffixBoxA1.Enabled = False

        End If


    End Sub


    ''' <summary>
    ''' Chr(48) to Chr(57) are the characters "0" to "9". Any other key character but control
    ''' characters such as Backspace is swallowed by setting Handled, so typing cannot add a sign,
    ''' decimal point or space.
    ''' </summary>
    Private Sub ColorBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ColorBoxB1.KeyPress

        ' Pasted text does not go through KeyPress, so this filter covers typed characters only.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same digit-only filter as ColorBoxB1. Because signs and decimal points cannot be typed into
    ''' the three color boxes, TimerA1_Tick only has to deal with values above 255.
    ''' </summary>
    Private Sub ColorBoxB2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ColorBoxB2.KeyPress

        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' The third color field uses the same filter.
    ''' </summary>
    Private Sub ColorBoxB3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ColorBoxB3.KeyPress

        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Checks the three color fields on each tick and rewrites any whole number above 255 as "255".
    ''' For example, a typed "300" becomes "255" on the next tick, while "255" or "42" are left
    ''' alone. Empty or non-numeric text is skipped because the IsNumeric part of the test fails, so
    ''' a blank field stays blank. No lower bound is applied; the KeyPress filters already keep a
    ''' minus sign from being typed.
    ''' </summary>
    Private Sub TimerA1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerA1.Tick

        ' Check if texbox is Numeric and Integers Only
        If IsInteger(ColorBoxB1.Text) = True And IsNumeric(ColorBoxB1.Text) Then

            ' CInt is reached only after both tests on the line above have passed, so it never
            ' receives empty or non-numeric text.
            If CInt(ColorBoxB1.Text) > 255 Then

                ' If value is greater than 255, display 255 on box
                ColorBoxB1.Text = "255"

            End If
        End If

        ' The second field is clamped the same way. Each field is checked on its own, so one
        ' out-of-range box does not affect the others.
        If IsInteger(ColorBoxB2.Text) = True And IsNumeric(ColorBoxB2.Text) Then

            If CInt(ColorBoxB2.Text) > 255 Then

                ' If value is greater than 255, display 255 on box
                ColorBoxB2.Text = "255"

            End If
        End If


        ' The third field gets the same check, so a tick can rewrite one, two or all three boxes.
        If IsInteger(ColorBoxB3.Text) = True And IsNumeric(ColorBoxB3.Text) Then

            If CInt(ColorBoxB3.Text) > 255 Then

                ' If value is greater than 255, display 255 on box
                ColorBoxB3.Text = "255"

            End If
        End If

    End Sub

    ''' <summary>
    ''' Index 3 enables the whole of GroupBoxA2. Disabling a GroupBox also makes every control
    ''' inside it unusable, and they all come back together when index 3 is selected again.
    ''' </summary>
    Private Sub ComboBoxA1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxA1.SelectedIndexChanged

        If ComboBoxA1.SelectedIndex = 3 Then

            GroupBoxA2.Enabled = True

        Else

            GroupBoxA2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' The width box accepts digits only, using the same test as the color boxes. Unlike the color
    ''' boxes, no tick handler here caps its value.
    ''' </summary>
    Private Sub WidthBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WidthBoxB1.KeyPress

        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' The height box uses the same digit-only filter as the width box.
    ''' </summary>
    Private Sub HeightBoxB1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HeightBoxB1.KeyPress

        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And Not Char.IsControl(e.KeyChar) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Export-folder picker for PathBoxB1, built the same way as SelectButtonA10_Click.
    ''' </summary>
    Private Sub SelectButtonB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonB10.Click

        Dim Pick As New FolderBrowserDialog()

        With Pick

            ' If Textbox is empty, use Desktop Path ELSE use actual path choice
            If Not PathBoxB1.Text = "" Then

                'If /Images Entry doesn't exist, throw an exception and open Desktop
                Try

                    ' PathBoxB1's current text becomes the dialog's starting selection.
                    .SelectedPath = PathBoxB1.Text

                Catch exc As Exception

                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try

            Else

                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If


            ' Same export prompt as the A10 button.
            .Description = "Please choose a folder where to export final images"

            ' Only OK overwrites PathBoxB1; any other result keeps its current text.
            If .ShowDialog() = DialogResult.OK Then

                ' Get the SelectedPath and assign it to textbox
                PathBoxB1.Text = .SelectedPath


            End If

        End With
        Pick.Dispose()


    End Sub


    ''' <summary>
    ''' Export-folder picker for PathBoxC1, with the same flow as the A10 and B10 buttons.
    ''' </summary>
    Private Sub SelectButtonC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonC10.Click

        Dim Pick As New FolderBrowserDialog()

        With Pick

            ' If Textbox is empty, use Desktop Path ELSE use actual path choice
            If Not PathBoxC1.Text = "" Then

                'If /Images Entry doesn't exist, throw an exception and open Desktop
                Try

                    ' PathBoxC1's current text is the starting selection; the Catch below covers
                    ' the case where this assignment throws.
                    .SelectedPath = PathBoxC1.Text

                Catch exc As Exception

                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try

            Else

                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If


            .Description = "Please choose a folder where to export final images"

            ' Only OK overwrites PathBoxC1.
            If .ShowDialog() = DialogResult.OK Then

                ' Get the SelectedPath and assign it to textbox
                PathBoxC1.Text = .SelectedPath


            End If

        End With
        Pick.Dispose()

    End Sub


    ''' <summary>
    ''' Export-folder picker for PathBoxD1, the fifth handler with the same pick-and-write-back
    ''' flow.
    ''' </summary>
    Private Sub SelectButtonD10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonD10.Click

        Dim Pick As New FolderBrowserDialog()

        With Pick

            ' If Textbox is empty, use Desktop Path ELSE use actual path choice
            If Not PathBoxD1.Text = "" Then

                'If /Images Entry doesn't exist, throw an exception and open Desktop
                Try

                    ' PathBoxD1's current text is the starting selection, with the Desktop as the
                    ' fallback.
                    .SelectedPath = PathBoxD1.Text

                Catch exc As Exception

                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try

            Else

                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0

            End If


            .Description = "Please choose a folder where to export final images"

            ' Only OK overwrites PathBoxD1; Cancel keeps it as it was.
            If .ShowDialog() = DialogResult.OK Then

                ' Get the SelectedPath and assign it to textbox
                PathBoxD1.Text = .SelectedPath


            End If

        End With
        Pick.Dispose()

    End Sub

    ''' <summary>
    ''' Maps the selected list position directly to a color for ColorBoxD1's background. Indexes 0
    ''' and 1 both give White, 2 gives Black, and 3 to 138 follow named colors in alphabetical order
    ''' from AliceBlue to WhiteSmoke; for example, index 11 gives Blue and 115 gives Red. The
    ''' mapping depends only on position, so inserting or reordering entries in the combo's list
    ''' shifts every color after that point. Index -1, or anything above 138, matches no branch and
    ''' leaves the current background unchanged.
    ''' </summary>
    Private Sub ComboBoxD1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxD1.SelectedIndexChanged
        If ComboBoxD1.SelectedIndex = 0 Then
            ' Indexes 0 and 1 both give White, so choosing either one looks the same in
            ' ColorBoxD1.
            ColorBoxD1.BackColor = Color.White

        ElseIf ComboBoxD1.SelectedIndex = 1 Then

            ColorBoxD1.BackColor = Color.White

        ElseIf ComboBoxD1.SelectedIndex = 2 Then

            ' Black sits at index 2, ahead of the alphabetical run that starts at 3.
            ColorBoxD1.BackColor = Color.Black

        ElseIf ComboBoxD1.SelectedIndex = 3 Then

            ' From here on, subtracting 3 from the index gives the position within the
            ' alphabetical run; for example, 5 − 3 = 2 is Aqua, the third name.
            ColorBoxD1.BackColor = Color.AliceBlue

        ElseIf ComboBoxD1.SelectedIndex = 4 Then

            ColorBoxD1.BackColor = Color.AntiqueWhite

        ElseIf ComboBoxD1.SelectedIndex = 5 Then

            ColorBoxD1.BackColor = Color.Aqua

        ElseIf ComboBoxD1.SelectedIndex = 6 Then

            ColorBoxD1.BackColor = Color.Aquamarine

        ElseIf ComboBoxD1.SelectedIndex = 7 Then

            ColorBoxD1.BackColor = Color.Azure

        ElseIf ComboBoxD1.SelectedIndex = 8 Then

            ColorBoxD1.BackColor = Color.Beige

        ElseIf ComboBoxD1.SelectedIndex = 9 Then

            ColorBoxD1.BackColor = Color.Bisque

        ElseIf ComboBoxD1.SelectedIndex = 10 Then

            ColorBoxD1.BackColor = Color.BlanchedAlmond

        ElseIf ComboBoxD1.SelectedIndex = 11 Then

            ColorBoxD1.BackColor = Color.Blue

        ElseIf ComboBoxD1.SelectedIndex = 12 Then

            ColorBoxD1.BackColor = Color.BlueViolet

        ElseIf ComboBoxD1.SelectedIndex = 13 Then

            ColorBoxD1.BackColor = Color.Brown

        ElseIf ComboBoxD1.SelectedIndex = 14 Then

            ColorBoxD1.BackColor = Color.BurlyWood

        ElseIf ComboBoxD1.SelectedIndex = 15 Then

            ColorBoxD1.BackColor = Color.CadetBlue

        ElseIf ComboBoxD1.SelectedIndex = 16 Then

            ColorBoxD1.BackColor = Color.Chartreuse

        ElseIf ComboBoxD1.SelectedIndex = 17 Then

            ColorBoxD1.BackColor = Color.Chocolate

        ElseIf ComboBoxD1.SelectedIndex = 18 Then

            ColorBoxD1.BackColor = Color.Coral

        ElseIf ComboBoxD1.SelectedIndex = 19 Then

            ColorBoxD1.BackColor = Color.CornflowerBlue

        ElseIf ComboBoxD1.SelectedIndex = 20 Then

            ColorBoxD1.BackColor = Color.Cornsilk

        ElseIf ComboBoxD1.SelectedIndex = 21 Then

            ColorBoxD1.BackColor = Color.Crimson

        ElseIf ComboBoxD1.SelectedIndex = 22 Then

            ColorBoxD1.BackColor = Color.Cyan

        ElseIf ComboBoxD1.SelectedIndex = 23 Then

            ColorBoxD1.BackColor = Color.DarkBlue

        ElseIf ComboBoxD1.SelectedIndex = 24 Then

            ColorBoxD1.BackColor = Color.DarkCyan

        ElseIf ComboBoxD1.SelectedIndex = 25 Then

            ColorBoxD1.BackColor = Color.DarkGoldenrod

        ElseIf ComboBoxD1.SelectedIndex = 26 Then

            ColorBoxD1.BackColor = Color.DarkGray

        ElseIf ComboBoxD1.SelectedIndex = 27 Then

            ColorBoxD1.BackColor = Color.DarkGreen

        ElseIf ComboBoxD1.SelectedIndex = 28 Then

            ColorBoxD1.BackColor = Color.DarkKhaki

        ElseIf ComboBoxD1.SelectedIndex = 29 Then

            ColorBoxD1.BackColor = Color.DarkMagenta

        ElseIf ComboBoxD1.SelectedIndex = 30 Then

            ColorBoxD1.BackColor = Color.DarkOliveGreen

        ElseIf ComboBoxD1.SelectedIndex = 31 Then

            ColorBoxD1.BackColor = Color.DarkOrange

        ElseIf ComboBoxD1.SelectedIndex = 32 Then

            ColorBoxD1.BackColor = Color.DarkOrchid

        ElseIf ComboBoxD1.SelectedIndex = 33 Then

            ColorBoxD1.BackColor = Color.DarkRed

        ElseIf ComboBoxD1.SelectedIndex = 34 Then

            ColorBoxD1.BackColor = Color.DarkSalmon

        ElseIf ComboBoxD1.SelectedIndex = 35 Then

            ColorBoxD1.BackColor = Color.DarkSeaGreen

        ElseIf ComboBoxD1.SelectedIndex = 36 Then

            ColorBoxD1.BackColor = Color.DarkSlateBlue

        ElseIf ComboBoxD1.SelectedIndex = 37 Then

            ColorBoxD1.BackColor = Color.DarkSlateGray

        ElseIf ComboBoxD1.SelectedIndex = 38 Then

            ColorBoxD1.BackColor = Color.DarkTurquoise

        ElseIf ComboBoxD1.SelectedIndex = 39 Then

            ColorBoxD1.BackColor = Color.DarkViolet

        ElseIf ComboBoxD1.SelectedIndex = 40 Then

            ColorBoxD1.BackColor = Color.DeepPink

        ElseIf ComboBoxD1.SelectedIndex = 41 Then

            ColorBoxD1.BackColor = Color.DeepSkyBlue

        ElseIf ComboBoxD1.SelectedIndex = 42 Then

            ColorBoxD1.BackColor = Color.DimGray

        ElseIf ComboBoxD1.SelectedIndex = 43 Then

            ColorBoxD1.BackColor = Color.DodgerBlue

        ElseIf ComboBoxD1.SelectedIndex = 44 Then

            ColorBoxD1.BackColor = Color.Firebrick

        ElseIf ComboBoxD1.SelectedIndex = 45 Then

            ColorBoxD1.BackColor = Color.FloralWhite

        ElseIf ComboBoxD1.SelectedIndex = 46 Then

            ColorBoxD1.BackColor = Color.ForestGreen

        ElseIf ComboBoxD1.SelectedIndex = 47 Then

            ColorBoxD1.BackColor = Color.Fuchsia

        ElseIf ComboBoxD1.SelectedIndex = 48 Then

            ColorBoxD1.BackColor = Color.Gainsboro

        ElseIf ComboBoxD1.SelectedIndex = 49 Then

            ColorBoxD1.BackColor = Color.GhostWhite

        ElseIf ComboBoxD1.SelectedIndex = 50 Then

            ColorBoxD1.BackColor = Color.Gold

        ElseIf ComboBoxD1.SelectedIndex = 51 Then

            ColorBoxD1.BackColor = Color.Goldenrod

        ElseIf ComboBoxD1.SelectedIndex = 52 Then

            ColorBoxD1.BackColor = Color.Gray

        ElseIf ComboBoxD1.SelectedIndex = 53 Then

            ColorBoxD1.BackColor = Color.Green

        ElseIf ComboBoxD1.SelectedIndex = 54 Then

            ColorBoxD1.BackColor = Color.GreenYellow

        ElseIf ComboBoxD1.SelectedIndex = 55 Then

            ColorBoxD1.BackColor = Color.Honeydew

        ElseIf ComboBoxD1.SelectedIndex = 56 Then

            ColorBoxD1.BackColor = Color.HotPink

        ElseIf ComboBoxD1.SelectedIndex = 57 Then

            ColorBoxD1.BackColor = Color.IndianRed

        ElseIf ComboBoxD1.SelectedIndex = 58 Then

            ColorBoxD1.BackColor = Color.Indigo

        ElseIf ComboBoxD1.SelectedIndex = 59 Then

            ColorBoxD1.BackColor = Color.Ivory

        ElseIf ComboBoxD1.SelectedIndex = 60 Then

            ColorBoxD1.BackColor = Color.Khaki

        ElseIf ComboBoxD1.SelectedIndex = 61 Then

            ColorBoxD1.BackColor = Color.Lavender

        ElseIf ComboBoxD1.SelectedIndex = 62 Then

            ColorBoxD1.BackColor = Color.LavenderBlush

        ElseIf ComboBoxD1.SelectedIndex = 63 Then

            ColorBoxD1.BackColor = Color.LawnGreen

        ElseIf ComboBoxD1.SelectedIndex = 64 Then

            ColorBoxD1.BackColor = Color.LemonChiffon

        ElseIf ComboBoxD1.SelectedIndex = 65 Then

            ColorBoxD1.BackColor = Color.LightBlue

        ElseIf ComboBoxD1.SelectedIndex = 66 Then

            ColorBoxD1.BackColor = Color.LightCoral

        ElseIf ComboBoxD1.SelectedIndex = 67 Then

            ColorBoxD1.BackColor = Color.LightCyan

        ElseIf ComboBoxD1.SelectedIndex = 68 Then

            ColorBoxD1.BackColor = Color.LightGoldenrodYellow

        ElseIf ComboBoxD1.SelectedIndex = 69 Then

            ColorBoxD1.BackColor = Color.LightGray

        ElseIf ComboBoxD1.SelectedIndex = 70 Then

            ColorBoxD1.BackColor = Color.LightGreen

        ElseIf ComboBoxD1.SelectedIndex = 71 Then

            ColorBoxD1.BackColor = Color.LightPink

        ElseIf ComboBoxD1.SelectedIndex = 72 Then

            ColorBoxD1.BackColor = Color.LightSalmon

        ElseIf ComboBoxD1.SelectedIndex = 73 Then

            ColorBoxD1.BackColor = Color.LightSeaGreen

        ElseIf ComboBoxD1.SelectedIndex = 74 Then

            ColorBoxD1.BackColor = Color.LightSkyBlue

        ElseIf ComboBoxD1.SelectedIndex = 75 Then

            ColorBoxD1.BackColor = Color.LightSlateGray

        ElseIf ComboBoxD1.SelectedIndex = 76 Then

            ColorBoxD1.BackColor = Color.LightSteelBlue

        ElseIf ComboBoxD1.SelectedIndex = 77 Then

            ColorBoxD1.BackColor = Color.LightYellow

        ElseIf ComboBoxD1.SelectedIndex = 78 Then

            ColorBoxD1.BackColor = Color.Lime

        ElseIf ComboBoxD1.SelectedIndex = 79 Then

            ColorBoxD1.BackColor = Color.LimeGreen

        ElseIf ComboBoxD1.SelectedIndex = 80 Then

            ColorBoxD1.BackColor = Color.Linen

        ElseIf ComboBoxD1.SelectedIndex = 81 Then

            ColorBoxD1.BackColor = Color.Magenta

        ElseIf ComboBoxD1.SelectedIndex = 82 Then

            ColorBoxD1.BackColor = Color.Maroon

        ElseIf ComboBoxD1.SelectedIndex = 83 Then

            ColorBoxD1.BackColor = Color.MediumAquamarine

        ElseIf ComboBoxD1.SelectedIndex = 84 Then

            ColorBoxD1.BackColor = Color.MediumBlue

        ElseIf ComboBoxD1.SelectedIndex = 85 Then

            ColorBoxD1.BackColor = Color.MediumOrchid

        ElseIf ComboBoxD1.SelectedIndex = 86 Then

            ColorBoxD1.BackColor = Color.MediumPurple

        ElseIf ComboBoxD1.SelectedIndex = 87 Then

            ColorBoxD1.BackColor = Color.MediumSeaGreen

        ElseIf ComboBoxD1.SelectedIndex = 88 Then

            ColorBoxD1.BackColor = Color.MediumSlateBlue

        ElseIf ComboBoxD1.SelectedIndex = 89 Then

            ColorBoxD1.BackColor = Color.MediumSpringGreen

        ElseIf ComboBoxD1.SelectedIndex = 90 Then

            ColorBoxD1.BackColor = Color.MediumTurquoise

        ElseIf ComboBoxD1.SelectedIndex = 91 Then

            ColorBoxD1.BackColor = Color.MediumVioletRed

        ElseIf ComboBoxD1.SelectedIndex = 92 Then

            ColorBoxD1.BackColor = Color.MidnightBlue

        ElseIf ComboBoxD1.SelectedIndex = 93 Then

            ColorBoxD1.BackColor = Color.MintCream

        ElseIf ComboBoxD1.SelectedIndex = 94 Then

            ColorBoxD1.BackColor = Color.MistyRose

        ElseIf ComboBoxD1.SelectedIndex = 95 Then

            ColorBoxD1.BackColor = Color.Moccasin

        ElseIf ComboBoxD1.SelectedIndex = 96 Then

            ColorBoxD1.BackColor = Color.NavajoWhite

        ElseIf ComboBoxD1.SelectedIndex = 97 Then

            ColorBoxD1.BackColor = Color.Navy

        ElseIf ComboBoxD1.SelectedIndex = 98 Then

            ColorBoxD1.BackColor = Color.OldLace

        ElseIf ComboBoxD1.SelectedIndex = 99 Then

            ColorBoxD1.BackColor = Color.Olive

        ElseIf ComboBoxD1.SelectedIndex = 100 Then

            ColorBoxD1.BackColor = Color.OliveDrab

        ElseIf ComboBoxD1.SelectedIndex = 101 Then

            ColorBoxD1.BackColor = Color.Orange

        ElseIf ComboBoxD1.SelectedIndex = 102 Then

            ColorBoxD1.BackColor = Color.OrangeRed

        ElseIf ComboBoxD1.SelectedIndex = 103 Then

            ColorBoxD1.BackColor = Color.Orchid

        ElseIf ComboBoxD1.SelectedIndex = 104 Then

            ColorBoxD1.BackColor = Color.PaleGoldenrod

        ElseIf ComboBoxD1.SelectedIndex = 105 Then

            ColorBoxD1.BackColor = Color.PaleGreen

        ElseIf ComboBoxD1.SelectedIndex = 106 Then

            ColorBoxD1.BackColor = Color.PaleTurquoise

        ElseIf ComboBoxD1.SelectedIndex = 107 Then

            ColorBoxD1.BackColor = Color.PaleVioletRed

        ElseIf ComboBoxD1.SelectedIndex = 108 Then

            ColorBoxD1.BackColor = Color.PapayaWhip

        ElseIf ComboBoxD1.SelectedIndex = 109 Then

            ColorBoxD1.BackColor = Color.PeachPuff

        ElseIf ComboBoxD1.SelectedIndex = 110 Then

            ColorBoxD1.BackColor = Color.Peru

        ElseIf ComboBoxD1.SelectedIndex = 111 Then

            ColorBoxD1.BackColor = Color.Pink

        ElseIf ComboBoxD1.SelectedIndex = 112 Then

            ColorBoxD1.BackColor = Color.Plum

        ElseIf ComboBoxD1.SelectedIndex = 113 Then

            ColorBoxD1.BackColor = Color.PowderBlue

        ElseIf ComboBoxD1.SelectedIndex = 114 Then

            ColorBoxD1.BackColor = Color.Purple

        ElseIf ComboBoxD1.SelectedIndex = 115 Then

            ColorBoxD1.BackColor = Color.Red

        ElseIf ComboBoxD1.SelectedIndex = 116 Then

            ColorBoxD1.BackColor = Color.RosyBrown

        ElseIf ComboBoxD1.SelectedIndex = 117 Then

            ColorBoxD1.BackColor = Color.RoyalBlue

        ElseIf ComboBoxD1.SelectedIndex = 118 Then

            ColorBoxD1.BackColor = Color.SaddleBrown

        ElseIf ComboBoxD1.SelectedIndex = 119 Then

            ColorBoxD1.BackColor = Color.Salmon

        ElseIf ComboBoxD1.SelectedIndex = 120 Then

            ColorBoxD1.BackColor = Color.SandyBrown

        ElseIf ComboBoxD1.SelectedIndex = 121 Then

            ColorBoxD1.BackColor = Color.SeaGreen

        ElseIf ComboBoxD1.SelectedIndex = 122 Then

            ColorBoxD1.BackColor = Color.SeaShell

        ElseIf ComboBoxD1.SelectedIndex = 123 Then

            ColorBoxD1.BackColor = Color.Sienna

        ElseIf ComboBoxD1.SelectedIndex = 124 Then

            ColorBoxD1.BackColor = Color.Silver

        ElseIf ComboBoxD1.SelectedIndex = 125 Then

            ColorBoxD1.BackColor = Color.SkyBlue

        ElseIf ComboBoxD1.SelectedIndex = 126 Then

            ColorBoxD1.BackColor = Color.SlateBlue

        ElseIf ComboBoxD1.SelectedIndex = 127 Then

            ColorBoxD1.BackColor = Color.SlateGray

        ElseIf ComboBoxD1.SelectedIndex = 128 Then

            ColorBoxD1.BackColor = Color.Snow

        ElseIf ComboBoxD1.SelectedIndex = 129 Then

            ColorBoxD1.BackColor = Color.SpringGreen

        ElseIf ComboBoxD1.SelectedIndex = 130 Then

            ColorBoxD1.BackColor = Color.SteelBlue

        ElseIf ComboBoxD1.SelectedIndex = 131 Then

            ColorBoxD1.BackColor = Color.Tan

        ElseIf ComboBoxD1.SelectedIndex = 132 Then

            ColorBoxD1.BackColor = Color.Teal

        ElseIf ComboBoxD1.SelectedIndex = 133 Then

            ColorBoxD1.BackColor = Color.Thistle

        ElseIf ComboBoxD1.SelectedIndex = 134 Then

            ColorBoxD1.BackColor = Color.Tomato

        ElseIf ComboBoxD1.SelectedIndex = 135 Then

            ColorBoxD1.BackColor = Color.Turquoise

        ElseIf ComboBoxD1.SelectedIndex = 136 Then

            ColorBoxD1.BackColor = Color.Violet

        ElseIf ComboBoxD1.SelectedIndex = 137 Then

            ColorBoxD1.BackColor = Color.Wheat

        ElseIf ComboBoxD1.SelectedIndex = 138 Then

            ' WhiteSmoke at index 138 is the last mapped entry. For any list item beyond it,
            ' ColorBoxD1 keeps its previous color.
            ColorBoxD1.BackColor = Color.WhiteSmoke

        End If
    End Sub


End Class
