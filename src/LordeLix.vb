Namespace TorvoLor
''' <summary>The print settings stored for one function code (ChucNang): signing titles and the
''' row height of the marks table. An empty title or a height of 0 means "not set".</summary>
Public Class LordeLix
    Public Property Tieu_de_chuc_danh3 As String = ""
    Public Property Tieu_de_chuc_danh4 As String = ""
    Public Property Tieu_de_nguoi_ki4 As String = ""
    Public Property Chieu_cao_dong As Single
End Class
End Namespace
