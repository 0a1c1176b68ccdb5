''' <summary>
''' Identifies a record by company, data type and up to ten key strings.
''' </summary>
Public Class R_BusinessKeyParameter
    Public Property CCOMPANY_ID As String
    Public Property CDATA_TYPE As String
    ''' <summary>
    ''' Unused keys default to empty strings, not Nothing; company and data type do not.
    ''' </summary>
    Public Property CKEY01 As String = ""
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
