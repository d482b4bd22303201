''' <summary>
''' Holds application settings as module-wide strings and fills them from an XML settings file.
''' ReadSettings streams through the file named by Form1.settingsxml and copies the inner content of
''' each recognized element into the matching public field, where the rest of the program can read
''' it. A field whose element is absent keeps the value it had before the call, or Nothing if it was
''' never set. Any read or conversion error ends the pass with a message box, and fields assigned
''' before the error keep their new values.
''' </summary>
Module B02_Read
    ''' <summary>
    ''' Window geometry, taken from the WinLeft, WinTop, WinWidth and WinHeight elements in that
    ''' order.
    ''' </summary>
    Public set0a As String
    Public set0b As String
    Public set0c As String
    Public set0d As String
    ''' <summary>
    ''' Each setNNN field receives the inner content of the element SetNN with the same two-digit
    ''' number, so Set07 fills set007.
    ''' </summary>
    Public set001 As String
    Public set002 As String
    Public set003 As String
    Public set004 As String
    Public set005 As String
    Public set006 As String
    Public set007 As String
    Public set008 As String
    Public set009 As String
    Public set010 As String
    Public set011 As String
    Public set012 As String
    Public set013 As String
    Public set014 As String
    Public set015 As String
    Public set016 As String
    Public set017 As String
    Public set018 As String
    Public set019 As String
    Public set020 As String
    Public set021 As String
    Public set022 As String
    Public set023 As String
    Public set024 As String
    Public set025 As String
    Public set026 As String
    Public set027 As String
    Public set028 As String
    Public set029 As String
    Public set030 As String
    Public set031 As String
    Public set032 As String
    Public set033 As String
    Public set034 As String
    Public set035 As String
    Public set036 As String
    Public set037 As String
    Public set038 As String
    Public set039 As String
    Public set040 As String
    Public set041 As String
    Public set042 As String
    Public set043 As String
    Public set044 As String
    Public set045 As String
    Public set046 As String
    Public set047 As String
    Public set048 As String
    Public set049 As String
    Public set050 As String

    ''' <summary>
    ''' Reads the whole file in one forward pass; a value that appears twice is overwritten, and the
    ''' later occurrence wins.
    ''' </summary>
    Public Sub ReadSettings()
        Dim reader As Xml.XmlTextReader = Nothing
        Try
            ' The string is passed to XmlTextReader as a file path or URL, and opening it is
            ' deferred until the first Read, so a missing file surfaces inside the Try.
            reader = New Xml.XmlTextReader(Form1.settingsxml)
            ' With no resolver, the reader does not fetch external DTDs or entity references the
            ' file may point to.
            reader.XmlResolver = Nothing

            ' Read visits every node, including text, whitespace and end tags, and only element
            ' nodes are acted on below.
            While (reader.Read())
                Select Case reader.NodeType

                    Case Xml.XmlNodeType.Element
                        ' ReadInnerXml returns the element's content and moves the reader past its
                        ' end tag. Later tests in this same pass therefore look at the node that
                        ' follows, so the order of this chain matters when elements sit back to
                        ' back. An empty element such as <WinLeft/> yields an empty string.
                        If reader.Name = "WinLeft" Then set0a = reader.ReadInnerXml
                        ' CInt must succeed before the number is stored back as a String. For
                        ' example, "120" becomes 120 and then "120", while "abc" throws and jumps
                        ' to the Catch.
                        If reader.Name = "WinTop" Then set0b = CInt(reader.ReadInnerXml)
                        If reader.Name = "WinWidth" Then set0c = reader.ReadInnerXml
                        If reader.Name = "WinHeight" Then set0d = CInt(reader.ReadInnerXml)

                        ' Tag names are matched case-sensitively, so "set01" would be ignored.
                        If reader.Name = "Set01" Then set001 = reader.ReadInnerXml
                        If reader.Name = "Set02" Then set002 = reader.ReadInnerXml
                        If reader.Name = "Set03" Then set003 = reader.ReadInnerXml
                        If reader.Name = "Set04" Then set004 = reader.ReadInnerXml
                        If reader.Name = "Set05" Then set005 = reader.ReadInnerXml
                        If reader.Name = "Set06" Then set006 = reader.ReadInnerXml
                        If reader.Name = "Set07" Then set007 = reader.ReadInnerXml
                        If reader.Name = "Set08" Then set008 = reader.ReadInnerXml
                        If reader.Name = "Set09" Then set009 = reader.ReadInnerXml
                        If reader.Name = "Set10" Then set010 = reader.ReadInnerXml
                        If reader.Name = "Set11" Then set011 = reader.ReadInnerXml
                        If reader.Name = "Set12" Then set012 = reader.ReadInnerXml
                        If reader.Name = "Set13" Then set013 = reader.ReadInnerXml
                        If reader.Name = "Set14" Then set014 = reader.ReadInnerXml
                        If reader.Name = "Set15" Then set015 = reader.ReadInnerXml
                        If reader.Name = "Set16" Then set016 = reader.ReadInnerXml
                        If reader.Name = "Set17" Then set017 = reader.ReadInnerXml
                        If reader.Name = "Set18" Then set018 = reader.ReadInnerXml
                        If reader.Name = "Set19" Then set019 = reader.ReadInnerXml
                        If reader.Name = "Set20" Then set020 = reader.ReadInnerXml
                        If reader.Name = "Set21" Then set021 = reader.ReadInnerXml
                        If reader.Name = "Set22" Then set022 = reader.ReadInnerXml
                        If reader.Name = "Set23" Then set023 = reader.ReadInnerXml
                        If reader.Name = "Set24" Then set024 = reader.ReadInnerXml
                        If reader.Name = "Set25" Then set025 = reader.ReadInnerXml
                        If reader.Name = "Set26" Then set026 = reader.ReadInnerXml
                        If reader.Name = "Set27" Then set027 = reader.ReadInnerXml
                        If reader.Name = "Set28" Then set028 = reader.ReadInnerXml
                        If reader.Name = "Set29" Then set029 = reader.ReadInnerXml
                        If reader.Name = "Set30" Then set030 = reader.ReadInnerXml
                        If reader.Name = "Set31" Then set031 = reader.ReadInnerXml
                        If reader.Name = "Set32" Then set032 = reader.ReadInnerXml
                        If reader.Name = "Set33" Then set033 = reader.ReadInnerXml
                        If reader.Name = "Set34" Then set034 = reader.ReadInnerXml
                        If reader.Name = "Set35" Then set035 = reader.ReadInnerXml
                        If reader.Name = "Set36" Then set036 = reader.ReadInnerXml
                        If reader.Name = "Set37" Then set037 = reader.ReadInnerXml
                        If reader.Name = "Set38" Then set038 = reader.ReadInnerXml
                        If reader.Name = "Set39" Then set039 = reader.ReadInnerXml
                        If reader.Name = "Set40" Then set040 = reader.ReadInnerXml
                        If reader.Name = "Set41" Then set041 = reader.ReadInnerXml
                End Select
            End While
            reader.Close()
        Catch ex As Exception
            ' Reached for a missing or locked file, malformed XML, or a failed CInt. Fields
            ' already assigned in this pass are not rolled back.
            MsgBox("Application has encounted an error in reading its file.  Please relaunch it.")
        Finally
            ' A failed read closes the file too, so it is not left open.
            If Not IsNothing(reader) Then reader.Close()
        End Try
    End Sub
End Module
