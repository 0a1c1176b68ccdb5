''' <summary>
''' Returns the storage id assigned to a saved file.
''' </summary>
Public Class R_SaveResult
    Public Property StorageId As String
End Class
