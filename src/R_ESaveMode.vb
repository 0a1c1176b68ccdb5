''' <summary>
''' Two save modes; an unset value of this type equals Add.
''' </summary>
Public Enum R_ESaveMode
    Add
    Update
End Enum
