' Stand-in for the presentation application's automation object, a host program this machine lacks.
' CreateObject finds it by its ProgId. It opens a presentation file, saves a copy of its bytes under
' another name (no real format conversion), closes it and quits; nothing else.

<ProgId("PowerPoint.Application")>
Public Class PresentationApplication
    Private ReadOnly _open As New List(Of Presentation)

    ''' <summary>
    ''' Opens FileName. A file that is missing, unreadable or neither an OLE compound file (.ppt) nor
    ''' a zip package (.pptx) fails, as it would in the real application.
    ''' </summary>
    Public Function Open(ByVal FileName As String) As Object
        Dim bytes() As Byte = File.ReadAllBytes(FileName)
        If Not (StartsWith(bytes, &HD0, &HCF, &H11, &HE0) Or StartsWith(bytes, &H50, &H4B, &H3, &H4)) Then
            Throw New IOException("Not a presentation: " & FileName)
        End If
        Dim book As New Presentation(bytes, _open)
        _open.Add(book)
        Return book
    End Function

    ''' <summary>
    ''' Closes every presentation still open. The object stays usable, as a new instance would be.
    ''' </summary>
    Public Sub Quit()
        For Each book As Presentation In _open.ToArray()
            book.Close()
        Next
    End Sub

    Private Shared Function StartsWith(ByVal bytes() As Byte, ByVal ParamArray signature() As Integer) As Boolean
        If bytes.Length < signature.Length Then Return False
        For i As Integer = 0 To signature.Length - 1
            If bytes(i) <> signature(i) Then Return False
        Next
        Return True
    End Function
End Class

Public Class Presentation
    Private _bytes() As Byte
    Private ReadOnly _owner As List(Of Presentation)

    Friend Sub New(ByVal bytes() As Byte, ByVal owner As List(Of Presentation))
        _bytes = bytes
        _owner = owner
    End Sub

    ''' <summary>
    ''' Writes the opened file's bytes to FileName, replacing a file already there. FileFormat is
    ''' taken as given: there is no conversion.
    ''' </summary>
    Public Sub SaveAs(ByVal FileName As String, ByVal FileFormat As Integer)
        If _bytes Is Nothing Then Throw New InvalidOperationException("The presentation is closed.")
        File.WriteAllBytes(FileName, _bytes)
    End Sub

    Public Sub Close()
        _bytes = Nothing
        _owner.Remove(Me)
    End Sub
End Class
