' Holds the form's public application identity strings, a constructor that builds the designer
' controls, and a Dispose override that releases the designer's component container before base
' disposal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public CompanyFolder As String = "BelteZo"
    Public AppFolder As String = "Img2Drop"
    Public AppTitle As String = "Img2Drop"
    Public AppVersion As String = "1.0.0b"
    Public AppCopyright As String = "2011 © BelteZo"
    Public AppDescription As String = "Img2Drop is a quick solution to simple tasks with image files like watermarking and frame them or just resizing them.  Select a task tab and configure settings.  Then drag and drop one or more image files at a time onto the drop box."

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs, so any setup that uses them must follow
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form is disposed even if releasing components throws.
        Try
            ' Components are released only on explicit disposal, not finalization, and the field
            ' may be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
