''' <summary>
''' Cloud providers; an unset field of this type defaults to azure (0).
''' </summary>
Public Enum R_EProviderForCloudStorage
    azure
    google
End Enum
