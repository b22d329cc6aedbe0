' Declares an empty class with no members, fields or behavior of its own.
Namespace TorvoLor
Public Class rptThongKeKetQuaHocTap
End Class
End Namespace
