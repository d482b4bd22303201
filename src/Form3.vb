''' <summary>
''' Edit menus on this form forward cut, copy, paste, select all, undo and redo to whichever text
''' control has focus, and a second set of items with the 1 suffix only ever targets a RichTextBox.
''' A timer handler checks the focused control on each tick and enables or disables every item to
''' match what that control supports, so menu state follows focus only when the timer ticks. When
''' the form closes, it writes its last position and size as text into boxes on Form1, which it
''' reaches through that form's default instance.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nothing in this file turns the Quit item back on, so here it stays disabled for the
        ' form's lifetime.
        QuitToolStripMenuItem.Enabled = False
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The Integer bounds below are converted to strings when assigned to Text; for example, a
        ' Left of 120 becomes the text "120".
        Form1.Form3Box1.Text = "0"
        Form1.Form3LBox1.Text = Me.Left
        Form1.Form3TBox1.Text = Me.Top
        Form1.Form3WBox1.Text = Me.Width
        Form1.Form3HBox1.Text = Me.Height

    End Sub

        'EDIT

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ' RichTextBox and TextBox are separate classes, so at most one of these checks matches. If
        ' focus is on any other kind of control, the command does nothing, and the other handlers
        ' in this menu follow the same pattern.
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Cut()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Copy()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Paste()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).SelectAll()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).SelectAll()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Undo()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Redo()
    End Sub

    ''' <summary>
    ''' Items with the 1 suffix act only on a RichTextBox, so they ignore a focused plain TextBox.
    ''' </summary>
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Redo()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).SelectAll()
    End Sub

    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick
        ' Each tick rebuilds menu state from the focused control: the first menu for a TextBox,
        ' both menus for a RichTextBox, and everything off for anything else.
        If TypeOf Me.ActiveControl Is TextBox Then
            ' Undo turns on only once the TextBox holds an edit it can reverse.
            If CType(Me.ActiveControl, TextBox).CanUndo = True Then UndoToolStripMenuItem.Enabled = True Else UndoToolStripMenuItem.Enabled = False
            ' CanSelect reports whether the control itself can be selected, not whether it holds
            ' text, so an empty box still enables Select All.
            If CType(Me.ActiveControl, TextBox).CanSelect = True Then SelectAllToolStripMenuItem.Enabled = True Else SelectAllToolStripMenuItem.Enabled = False
            ' Cut, Copy and Paste are enabled whatever the selection or clipboard holds. This
            ' branch leaves Redo and the suffix-1 items untouched, so they keep whatever the
            ' previous tick set.
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If CType(Me.ActiveControl, RichTextBox).CanUndo = True Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else UndoToolStripMenuItem.Enabled = False : UndoToolStripMenuItem1.Enabled = False
            End If
            ' Only RichTextBox exposes CanRedo, which is why Redo has no TextBox case above.
            If CType(Me.ActiveControl, RichTextBox).CanRedo = True Then RedoToolStripMenuItem.Enabled = True Else RedoToolStripMenuItem.Enabled = False
            If CType(Me.ActiveControl, RichTextBox).CanSelect = True Then SelectAllToolStripMenuItem1.Enabled = True Else SelectAllToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            ' In this branch the first menu's Select All is enabled without a CanSelect check,
            ' while the second menu's Select All follows CanSelect.
            SelectAllToolStripMenuItem.Enabled = True
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else
            ' When a non-text control such as a button has focus, every edit item in both menus is
            ' disabled.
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

End Class
