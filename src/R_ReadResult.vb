''' <summary>
''' Returns a read file's name parts, a Url and its raw bytes.
''' </summary>
Public Class R_ReadResult
    Public Property FileName As String
    Public Property FileExtension As String
    Public Property Url As String
    Public Property Data As Byte()
End Class
