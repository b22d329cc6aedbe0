/*
 * Declares the graduation transcript report's controls, each with a private backing field: bands,
 * labels, lines, tables with their rows and cells, a control style and two subreport containers,
 * plus two DataView fields. The group through XrTableRow9 is also exposed as internal virtual
 * properties that read and write their field. On each assignment, the two subreport properties
 * also move the BeforePrint handler from the old control to the new one. The later fields have no
 * property and are reached only by name inside the class. Handlers are attached only in those two
 * setters, so a container stored straight into its field prints without its handler.
 */
namespace TorvoLor
{
    // The declarations that the other parts of this class use: the controls that
    // InitializeComponent creates, with their BeforePrint handlers wired as the designer's
    // WithEvents members wire them, and the fields the code reads.
    public partial class rptMARK_BangDiemSinhVien_TotNghiep_CQ
    {
        /// <summary>
        /// Each band property only stores and returns its field. Assigning a different band through
        /// it does not by itself add that band to the report's Bands collection or remove the old
        /// one, so the layout stays as it was.
        /// </summary>
        private DevExpress.XtraReports.UI.BottomMarginBand _BottomMargin;
        /// <summary>
        /// Internal virtual lets a subclass in the same assembly override the accessor; this
        /// version attaches no event handlers, unlike the two subreport properties further down.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin { get => _BottomMargin; set => _BottomMargin = value; }
        private DevExpress.XtraReports.UI.XRLabel _Chuyen_nganh;
        internal virtual DevExpress.XtraReports.UI.XRLabel Chuyen_nganh { get => _Chuyen_nganh; set => _Chuyen_nganh = value; }
        private DevExpress.XtraReports.UI.DetailBand _Detail;
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail { get => _Detail; set => _Detail = value; }
        /// <summary>
        /// Label properties are plain pass-throughs: reading one before its field is assigned
        /// returns null, and assigning a new label swaps only the reference, leaving the old label
        /// wherever it was placed.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _Ho_ten;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ho_ten { get => _Ho_ten; set => _Ho_ten = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ma_sv;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ma_sv { get => _Ma_sv; set => _Ma_sv = value; }
        private DevExpress.XtraReports.UI.XRLabel _Nam_hoc;
        internal virtual DevExpress.XtraReports.UI.XRLabel Nam_hoc { get => _Nam_hoc; set => _Nam_hoc = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ngay_sinh;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ngay_sinh { get => _Ngay_sinh; set => _Ngay_sinh = value; }
        private DevExpress.XtraReports.UI.XRLabel _Nien_khoa;
        internal virtual DevExpress.XtraReports.UI.XRLabel Nien_khoa { get => _Nien_khoa; set => _Nien_khoa = value; }
        private DevExpress.XtraReports.UI.PageHeaderBand _PageHeader;
        internal virtual DevExpress.XtraReports.UI.PageHeaderBand PageHeader { get => _PageHeader; set => _PageHeader = value; }
        private DevExpress.XtraReports.UI.ReportFooterBand _ReportFooter;
        internal virtual DevExpress.XtraReports.UI.ReportFooterBand ReportFooter { get => _ReportFooter; set => _ReportFooter = value; }
        private DevExpress.XtraReports.UI.ReportHeaderBand _ReportHeader;
        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader { get => _ReportHeader; set => _ReportHeader = value; }
        /// <summary>
        /// Typed as the concrete subreport class rather than as XtraReport, so its public binding()
        /// method can be called through this property directly, without a cast.
        /// </summary>
        private TorvoLor.rptMARK_BangDiemSinhVien_SubI _RptMARK_BangDiemSinhVien_SubI1;
        internal virtual TorvoLor.rptMARK_BangDiemSinhVien_SubI RptMARK_BangDiemSinhVien_SubI1 { get => _RptMARK_BangDiemSinhVien_SubI1; set => _RptMARK_BangDiemSinhVien_SubI1 = value; }
        /// <summary>
        /// SubII derives from SubI with nothing added, so this instance has the same five cells and
        /// binding() and reads the same columns: Ten_mon, So_hoc_trinh, TBCMH_Lan1 and TBCMH_Lan2.
        /// </summary>
        private TorvoLor.rptMARK_BangDiemSinhVien_SubII _RptMARK_BangDiemSinhVien_SubII1;
        internal virtual TorvoLor.rptMARK_BangDiemSinhVien_SubII RptMARK_BangDiemSinhVien_SubII1 { get => _RptMARK_BangDiemSinhVien_SubII1; set => _RptMARK_BangDiemSinhVien_SubII1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_bac_hoc;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_bac_hoc { get => _Ten_bac_hoc; set => _Ten_bac_hoc = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_he;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_he { get => _Ten_he; set => _Ten_he = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_lop;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_lop { get => _Ten_lop; set => _Ten_lop = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_nganh;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_nganh { get => _Ten_nganh; set => _Ten_nganh = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_tinh;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_tinh { get => _Ten_tinh; set => _Ten_tinh = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de1;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de1 { get => _Tieu_de1; set => _Tieu_de1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh1;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh1 { get => _Tieu_de_chuc_danh1; set => _Tieu_de_chuc_danh1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh2;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh2 { get => _Tieu_de_chuc_danh2; set => _Tieu_de_chuc_danh2 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh3;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh3 { get => _Tieu_de_chuc_danh3; set => _Tieu_de_chuc_danh3 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh4;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh4 { get => _Tieu_de_chuc_danh4; set => _Tieu_de_chuc_danh4 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_ngay_ky;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_ngay_ky { get => _Tieu_de_ngay_ky; set => _Tieu_de_ngay_ky = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_nguoi_ky1;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_nguoi_ky1 { get => _Tieu_de_nguoi_ky1; set => _Tieu_de_nguoi_ky1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_nguoi_ky2;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_nguoi_ky2 { get => _Tieu_de_nguoi_ky2; set => _Tieu_de_nguoi_ky2 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_nguoi_ky3;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_nguoi_ky3 { get => _Tieu_de_nguoi_ky3; set => _Tieu_de_nguoi_ky3 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_nguoi_ky4;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_nguoi_ky4 { get => _Tieu_de_nguoi_ky4; set => _Tieu_de_nguoi_ky4 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_noi_ky;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_noi_ky { get => _Tieu_de_noi_ky; set => _Tieu_de_noi_ky = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_ten_bo;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_ten_bo { get => _Tieu_de_ten_bo; set => _Tieu_de_ten_bo = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_ten_truong;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_ten_truong { get => _Tieu_de_ten_truong; set => _Tieu_de_ten_truong = value; }
        private DevExpress.XtraReports.UI.TopMarginBand _TopMargin;
        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin { get => _TopMargin; set => _TopMargin = value; }
        /// <summary>
        /// An XRControlStyle stores font, colour and border settings; controls take them by naming
        /// the style in their StyleName property.
        /// </summary>
        private DevExpress.XtraReports.UI.XRControlStyle _XrControlStyle1;
        internal virtual DevExpress.XtraReports.UI.XRControlStyle XrControlStyle1 { get => _XrControlStyle1; set => _XrControlStyle1 = value; }
        /// <summary>
        /// Declarations run in ordinal name order, so XrLabel10 sits before XrLabel2. The numbered
        /// labels skip 11, 21 and 23, and XrLabel9 is declared further down without a property. The
        /// numbers are only names and say nothing about placement.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _XrLabel1;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1 { get => _XrLabel1; set => _XrLabel1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel10;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 { get => _XrLabel10; set => _XrLabel10 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel12;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 { get => _XrLabel12; set => _XrLabel12 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel13;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 { get => _XrLabel13; set => _XrLabel13 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel14;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 { get => _XrLabel14; set => _XrLabel14 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel15;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel15 { get => _XrLabel15; set => _XrLabel15 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel16;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 { get => _XrLabel16; set => _XrLabel16 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel17;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 { get => _XrLabel17; set => _XrLabel17 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel18;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 { get => _XrLabel18; set => _XrLabel18 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel19;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 { get => _XrLabel19; set => _XrLabel19 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel2;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2 { get => _XrLabel2; set => _XrLabel2 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel20;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 { get => _XrLabel20; set => _XrLabel20 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel22;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 { get => _XrLabel22; set => _XrLabel22 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel24;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 { get => _XrLabel24; set => _XrLabel24 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel3;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 { get => _XrLabel3; set => _XrLabel3 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel4;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 { get => _XrLabel4; set => _XrLabel4 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel5;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 { get => _XrLabel5; set => _XrLabel5 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel6;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 { get => _XrLabel6; set => _XrLabel6 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel7;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 { get => _XrLabel7; set => _XrLabel7 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel8;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 { get => _XrLabel8; set => _XrLabel8 = value; }
        /// <summary>
        /// Two line controls; each XRLine draws one straight stroke within its own bounds.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLine _XrLine1;
        internal virtual DevExpress.XtraReports.UI.XRLine XrLine1 { get => _XrLine1; set => _XrLine1 = value; }
        private DevExpress.XtraReports.UI.XRLine _XrLine2;
        internal virtual DevExpress.XtraReports.UI.XRLine XrLine2 { get => _XrLine2; set => _XrLine2 = value; }
        /// <summary>
        /// BeforePrint here is raised by the container control, not by the report it shows. The
        /// handler therefore runs each time the container is about to print, and can still change
        /// the nested report or cancel printing before it renders.
        /// </summary>
        private DevExpress.XtraReports.UI.XRSubreport _XrSubreport1;
        internal virtual DevExpress.XtraReports.UI.XRSubreport XrSubreport1
        {
            // The getter returns the field directly, so reading the property never changes
            // subscriptions; only assignment does.
            get => _XrSubreport1;
            set
            {
                // Detaching from the previous control first stops a replaced container from still
                // calling this report's handler. When the same control is assigned twice, the pair
                // of steps leaves exactly one subscription, not two that would run the handler
                // twice per print.
                if (_XrSubreport1 != null) _XrSubreport1.BeforePrint -= XrSubreport1_BeforePrint;
                _XrSubreport1 = value;
                // The null checks let the property be cleared with null without a
                // NullReferenceException; once it is cleared, no container raises the handler
                // until another control is assigned.
                if (_XrSubreport1 != null) _XrSubreport1.BeforePrint += XrSubreport1_BeforePrint;
            }
        }
        /// <summary>
        /// Same pattern as XrSubreport1 but wired to XrSubreport2_BeforePrint, so each container
        /// raises only its own handler and either can be replaced alone.
        /// </summary>
        private DevExpress.XtraReports.UI.XRSubreport _XrSubreport2;
        internal virtual DevExpress.XtraReports.UI.XRSubreport XrSubreport2
        {
            get => _XrSubreport2;
            set
            {
                // If the += on the new value ran before the -= on the old one, assigning the same
                // control again would remove the only subscription.
                if (_XrSubreport2 != null) _XrSubreport2.BeforePrint -= XrSubreport2_BeforePrint;
                _XrSubreport2 = value;
                if (_XrSubreport2 != null) _XrSubreport2.BeforePrint += XrSubreport2_BeforePrint;
            }
        }
        /// <summary>
        /// Table, row and cell properties store references only. A cell shows in a table only once
        /// it sits in a row's Cells collection and that row sits in the table's Rows collection,
        /// and these setters touch neither.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTable _XrTable1;
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1 { get => _XrTable1; set => _XrTable1 = value; }
        private DevExpress.XtraReports.UI.XRTable _XrTable2;
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2 { get => _XrTable2; set => _XrTable2 = value; }
        /// <summary>
        /// Cells with properties are 2 to 9 and 11 to 14; cells 1, 10, 20, 21, 22, 24 and 25 are
        /// plain fields further down.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell11;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11 { get => _XrTableCell11; set => _XrTableCell11 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell12;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12 { get => _XrTableCell12; set => _XrTableCell12 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell13;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13 { get => _XrTableCell13; set => _XrTableCell13 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell14;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell14 { get => _XrTableCell14; set => _XrTableCell14 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell2;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell2 { get => _XrTableCell2; set => _XrTableCell2 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell3;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell3 { get => _XrTableCell3; set => _XrTableCell3 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell4;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 { get => _XrTableCell4; set => _XrTableCell4 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell5;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 { get => _XrTableCell5; set => _XrTableCell5 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell6;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6 { get => _XrTableCell6; set => _XrTableCell6 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell7;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7 { get => _XrTableCell7; set => _XrTableCell7 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell8;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell8 { get => _XrTableCell8; set => _XrTableCell8 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell9;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell9 { get => _XrTableCell9; set => _XrTableCell9 = value; }
        /// <summary>
        /// Rows 2, 6 and 9 get properties; rows 1, 3, 4 and 5 are plain fields below.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow2;
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2 { get => _XrTableRow2; set => _XrTableRow2 = value; }
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow6;
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6 { get => _XrTableRow6; set => _XrTableRow6 = value; }
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow9;
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9 { get => _XrTableRow9; set => _XrTableRow9 = value; }
        /// <summary>
        /// From here on each control has only a private field. Code outside the class cannot reach
        /// it, a subclass cannot override access to it, and assigning it never goes through a
        /// setter, so nothing is wired on assignment.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _Mon_TN1;
        private DevExpress.XtraReports.UI.XRTableCell _Mon_TN2;
        private DevExpress.XtraReports.UI.XRTableCell _Mon_TN3;
        /// <summary>
        /// As with the labels, name order puts TBCHT10 between TBCHT1 and TBCHT2; the digits alone
        /// say nothing about column order.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _TBCHT1;
        private DevExpress.XtraReports.UI.XRTableCell _TBCHT10;
        private DevExpress.XtraReports.UI.XRTableCell _TBCHT2;
        private DevExpress.XtraReports.UI.XRTableCell _TBCTK;
        private DevExpress.XtraReports.UI.XRTableCell _TBCTN;
        private DevExpress.XtraReports.UI.XRTableCell _TBCXH;
        private DevExpress.XtraReports.UI.XRTableCell _Ten_mon_TN1;
        private DevExpress.XtraReports.UI.XRTableCell _Ten_mon_TN2;
        private DevExpress.XtraReports.UI.XRTableCell _Ten_mon_TN3;
        private DevExpress.XtraReports.UI.XRTableCell _Xep_hang_TN;
        /// <summary>
        /// _Xep_loai_RL here and _lblXep_loai_RL further down are two distinct cells; text set on
        /// one does not reach the other.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _Xep_loai_RL;
        /// <summary>
        /// _XrLabel9 is the only numbered label without a property, so only code inside this class
        /// can reach it.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _XrLabel9;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell1;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell10;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell20;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell21;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell22;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell24;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell25;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow1;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow3;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow4;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow5;
        private static readonly System.Collections.Generic.List<System.WeakReference> __ENCList = new System.Collections.Generic.List<System.WeakReference>();
        private DevExpress.XtraReports.UI.XRTableCell _lblXep_loai_RL;
        /// <summary>
        /// A DataView presents the rows of one DataTable through its own filter and sort without
        /// copying them, so later edits to the table still show through subdata1 and subdata2.
        /// </summary>
        private System.Data.DataView subdata1;
        private System.Data.DataView subdata2;
    }
}
