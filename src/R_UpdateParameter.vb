''' <summary>
''' Carries a user, stored item id, replacement bytes and optional new name parts.
''' </summary>
Public Class R_UpdateParameter
    Public Property UserId As String
    Public Property StorageId As String
    ''' <summary>
    ''' Stays Nothing until set, since no constructor here creates it.
    ''' </summary>
    Public Property OptionalSaveAs As OptionalSaveAsParameter
    Public Property UploadData As Byte()

    Public Class OptionalSaveAsParameter
        Public Property FileName As String
        Public Property FileExtension As String
    End Class
End Class
