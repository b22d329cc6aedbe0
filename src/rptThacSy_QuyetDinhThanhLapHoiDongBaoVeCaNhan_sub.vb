Namespace TorvoLor
''' <summary>The council members named by the decision: the same table as the defence minutes'
''' (rptThacSy_BienBanHoiDongChamLuanVan_sub), one row each, numbered in order.</summary>
Public Class rptThacSy_QuyetDinhThanhLapHoiDongBaoVeCaNhan_sub
    Inherits rptThacSy_BienBanHoiDongChamLuanVan_sub
    Public Sub New(ByVal dt As DataTable)
        MyBase.New(dt)
    End Sub
End Class
End Namespace
