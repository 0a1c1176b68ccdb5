''' <summary>
''' Carries only the stored item's id needed to read it back.
''' </summary>
Public Class R_ReadParameter
    Public Property StorageId As String
End Class
