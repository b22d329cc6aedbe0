' Declares an empty class with no fields, properties or methods.
Namespace TorvoLor
Public Class rptIXLAVIO_GiayChungNhanTotNghiep_sub

End Class
End Namespace
