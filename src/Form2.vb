' Provides a small, always-on-top window that passes a sample image to Form1. It takes the first
' item dropped on PictureBox1 and puts an image path into the file box of Form1's selected tab. It
' then clicks that tab's sample button and closes itself when B02_Read.set003 is "1". On closing,
' it writes "0" and its own left, top, width and height into text boxes on Form1.
Imports System.IO

Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Always keep the form on top
        Me.TopMost = True
        PictureBox1.AllowDrop = True
    End Sub

    ''' <summary>
    ''' The geometry is stored as text in Form1's boxes, one value per box.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        Form1.Form2Box1.Text = "0"
        Form1.Form2LBox1.Text = CStr(Me.Left)                           'Record current Left
        Form1.Form2TBox1.Text = CStr(Me.Top)                            'Record current Top
        Form1.Form2WBox1.Text = CStr(Me.Width)                          'Record current Width
        Form1.Form2HBox1.Text = CStr(Me.Height)                         'Record current Height

    End Sub

    Private Sub PictureBox1_DragEnter(sender As Object, e As DragEventArgs) Handles PictureBox1.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
    ''' <summary>
    ''' As in Form1, the drag data is the form itself, which has no FileDrop format.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        DoDragDrop(Me, DragDropEffects.Copy)
    End Sub
    Private Sub PictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles PictureBox1.DragDrop

        Dim aryFiles As Array                                           'Add in array
        aryFiles = e.Data.GetData(DataFormats.FileDrop)                 'Check and process if file is dragged in
        Dim info1 As System.IO.FileInfo

        ' The loop runs once, so only the first dropped item is examined and any others are
        ' ignored.
        For i = 0 To 0
            info1 = New System.IO.FileInfo(aryFiles(i))

            If (info1.Attributes And System.IO.FileAttributes.Directory) = System.IO.FileAttributes.Directory Then
                MsgBox("Please drag and drop a sample image file")
            Else
                If (LCase(info1.Extension) = ".bmp") Or (LCase(info1.Extension) = ".jpg") Or (LCase(info1.Extension) = ".jpeg") Or (LCase(info1.Extension) = ".png") Or (LCase(info1.Extension) = ".tif") Or (LCase(info1.Extension) = ".tiff") Then
                    ' Only tabs 0, 2, 3 and 4 take a sample. On any other tab, a valid image drop
                    ' does nothing.
                    If Form1.TabControl1.SelectedIndex = 0 Then
                        Form1.FileBoxA1.Text = info1.FullName
                        Form1.SampleButtonA1.PerformClick()
                        ' The window stays open for more drops unless B02_Read.set003 is "1".
                        If B02_Read.set003 = "1" Then Me.Close()
                    ElseIf Form1.TabControl1.SelectedIndex = 2 Then
                        Form1.FileBoxC1.Text = info1.FullName
                        Form1.SampleButtonC1.PerformClick()
                        If B02_Read.set003 = "1" Then Me.Close()
                    ElseIf Form1.TabControl1.SelectedIndex = 3 Then
                        Form1.FileBoxD1.Text = info1.FullName
                        Form1.SampleButtonD1.PerformClick()
                        If B02_Read.set003 = "1" Then Me.Close()
                    ElseIf Form1.TabControl1.SelectedIndex = 4 Then
                        Form1.FileBoxE1.Text = info1.FullName
                        Form1.SampleButtonE1.PerformClick()
                        If B02_Read.set003 = "1" Then Me.Close()
                    End If
                Else
                    MsgBox("Please drag and drop a BMP, JPEG, PNG or TIFF image.")

                    ' The handler ends after the message, and Form1 is left unchanged.
                    Exit Sub
                End If
            End If
        Next
    End Sub


End Class
