' Declares a module-level Integer enumeration with a single member holding one fixed explicit
' value.
Namespace TorvoLor
Module EnumNConst
    Public Enum ChucNang As Integer
        XetTotNghiep = 123526
    End Enum
End Module

End Namespace
