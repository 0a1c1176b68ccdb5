''' <summary>
''' Groups inputs for one new file: user, storage kind, provider, keys, bytes and name.
''' </summary>
Public Class R_AddParameter
    Public Property UserId As String
    Public Property StorageType As R_EStorageType
    Public Property ProviderCloudStorage As R_EProviderForCloudStorage
    Public Property BusinessKeyParameter As R_BusinessKeyParameter
    Public Property UploadData As Byte()
    Public Property FileName As String
    Public Property FileExtension As String

    Public Sub New()
        ' Created here so callers can set keys without a null check.
        BusinessKeyParameter = New R_BusinessKeyParameter
    End Sub
End Class
