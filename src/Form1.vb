Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These three fields are Public, so code outside the class can set them; myLength is a String,
    ''' not a number.
    ''' </summary>
    Public settingsxml As String
    Public myLength As String
    Public fontfamilies As System.Drawing.FontFamily()

    ''' <summary>
    ''' Name and path pairs exist for A, C, D and E; B has only an image and a ready flag.
    ''' </summary>
    Private myFNameA As String
    Private myFPathA As String
    Private myFNameC As String
    Private myFPathC As String
    Private myFNameD As String
    Private myFPathD As String
    Private myFNameE As String
    Private myFPathE As String
    Private imgA As Image
    Private imgB As Image
    ''' <summary>
    ''' imgC0 is a second Image field for C beside imgC.
    ''' </summary>
    Private imgC0 As Image
    Private imgC As Image
    Private imgD As Image
    Private imgE As Image
    Private readyA As Boolean
    Private readyB As Boolean
    Private readyC As Boolean
    Private readyD As Boolean
    Private readyE As Boolean
    ''' <summary>
    ''' Only E has font, brush, color, size and opacity fields.
    ''' </summary>
    Private FontE As Font
    Private BrushE As Brush
    Private ColorE As Color
    Private SizeE As Integer
    Private OpacityE As Double
End Class
