' Sets up a DevExpress report that groups its rows by the Khoa_hoc column and fills its header and
' signature labels. The constructor builds the designer components first, then adds the grouping
' and puts the two caller-supplied titles into their labels. Next it loads the remaining header
' text through ReportModel for the current user and copies it into the labels. The date label is
' filled last, from GetReportDate.
Namespace TorvoLor
Partial Public Class rptMark_ThongKeXetLenLop_TheoKhoaHoc_Lop
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Cells come in So/Tyle pairs for each suffix (XS, Gioi, Kha, TB, Yeu, HT, CB, TH), and the
    ''' Z-prefixed, K-prefixed and unprefixed sets repeat the same suffixes, so a new category needs
    ''' a cell added in each set.
    ''' </summary>
    Friend WithEvents ZSo_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_Yeu As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' GroupHeader1 is the band that receives the Khoa_hoc group field in the constructor, and
    ''' GroupFooter1 closes each group it opens.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_khoa1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_TH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_TH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_TH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_HT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_CB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_HT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_CB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_HT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KTyle_CB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_HT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_CB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_HT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_CB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_TH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_HT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_CB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KSo_TH As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Private counter that the constructor resets to zero before any component is created, so each
    ''' new report instance starts from zero.
    ''' </summary>
    Private count As Integer

    ''' <summary>
    ''' Tieu_de1 and Tieu_de2 go straight into the two title labels unchanged, while all other
    ''' header text comes from ReportModel and GetReportDate.
    ''' </summary>
    Public Sub New(Tieu_de1 As String, Tieu_de2 As String)
        ' InitializeComponent must run before the group-field and label assignments below, because
        ' those WithEvents fields stay Nothing until the designer code creates them, and touching
        ' them earlier would throw a NullReferenceException.
        count = 0
        InitializeComponent()
        ' Groups rows by the Khoa_hoc column, which is also the column bound to the Khoa_hoc cell. The
        ' string here must match that column name exactly; the field is set once, before the document is built.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        Tieu_de_bao_cao1.Text = Tieu_de1
        Tieu_de_bao_cao2.Text = Tieu_de2

        ' Passes the logged-in user's ID_dv and UserID to GetReportHeader. The ReportModel
        ' properties are read only after this call, so the labels below show whatever it loaded.
        ReportModel.GetReportHeader(gobjUser.ID_dv, gobjUser.UserID)
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        ' The source properties are spelled with "ki" (Tieu_de_nguoi_ki1, Tieu_de_noi_ki) while
        ' the labels use "ky", so searches for either must cover both spellings.
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_nguoi_ky3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_nguoi_ky4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki
        ' The signing date is the only header value not taken from ReportModel, so it does not
        ' depend on the user's unit or ID.
        Tieu_de_ngay_ky.Text = GetReportDate()
    End Sub
End Class
End Namespace
