Namespace TorvoLor
Partial Class rptPriteLix_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Friend WithEvents lets methods in other parts of this partial class handle these controls'
    ''' events with Handles clauses; assigning a new control to a field moves those handlers from
    ''' the old control to the new one.
    ''' </summary>
    Friend WithEvents T1TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Each T1 suffix shown here, from Gioi through Kem, has a plain cell followed by a TL-prefixed
    ''' cell, so renaming or removing one side of a pair should be matched on the other.
    ''' </summary>
    Friend WithEvents T1Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Trung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLTrung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Group footer bands print after the rows of their group, so controls placed in GroupFooter2
    ''' or GroupFooter3 are rendered once per group instance.
    ''' </summary>
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The T2 cells repeat the T1 suffixes in the same order, Xuat_sac through Kem, each plain cell
    ''' followed by its TL cell.
    ''' </summary>
    Friend WithEvents T2So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Trung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLTrung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' A report footer band prints once, after all detail and group footer output.
    ''' </summary>
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' T3So_luong carries the same So_luong suffix as T2So_luong.
    ''' </summary>
    Friend WithEvents T3So_luong As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
