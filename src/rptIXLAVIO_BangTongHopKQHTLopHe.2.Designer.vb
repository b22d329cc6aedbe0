Namespace TorvoLor
Partial Class rptIXLAVIO_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents T1So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLYeu As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
