''' <summary>
''' Describes one stored file: its id, name parts and the same key fields as R_BusinessKeyParameter.
''' </summary>
Public Class R_StorageResult
    Public Property StorageId As String
    Public Property FileName As String
    Public Property FileExtension As String

    'keys
    Public Property CCOMPANY_ID As String
    Public Property CDATA_TYPE As String
    ''' <summary>
    ''' Unlike in R_BusinessKeyParameter, CKEY01 here starts as Nothing, not an empty string.
    ''' </summary>
    Public Property CKEY01 As String
    Public Property CKEY02 As String = ""
    Public Property CKEY03 As String = ""
    Public Property CKEY04 As String = ""
    Public Property CKEY05 As String = ""
    Public Property CKEY06 As String = ""
    Public Property CKEY07 As String = ""
    Public Property CKEY08 As String = ""
    Public Property CKEY09 As String = ""
    Public Property CKEY10 As String = ""
End Class
