''' <summary>
''' Names the user and the stored item's id for a delete request.
''' </summary>
Public Class R_DeleteParameter
    Public Property UserId As String
    Public Property StorageId As String
End Class
