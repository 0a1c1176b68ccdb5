''' <summary>
''' Storage locations; an unset StorageType field defaults to OnPremise (0).
''' </summary>
Public Enum R_EStorageType
    OnPremise
    Cloud
End Enum
