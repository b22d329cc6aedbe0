Namespace TorvoLor
Partial Class rptGALRARO_BaoCaoNhanHocTheoKhoa
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
End Namespace
