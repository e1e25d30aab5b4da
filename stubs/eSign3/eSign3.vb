' Stand-in for the signature pad's type library: only the enumerations that the forms use.
Namespace eSign3

    Public Enum FILETYPE
        FILETYPE_BMP
    End Enum

    Public Enum ButtonStyle
        BUTTON_OK
    End Enum

End Namespace
