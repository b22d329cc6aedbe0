/*
 * Declares the private backing fields and internal virtual wrapper properties for the report's
 * bands, tables, cells, lines and labels, plus the plain fields count and dv. Every wrapper except
 * Detail just reads and writes its field. Detail moves the Detail_BeforePrint handler from the old
 * band to the new one whenever it is assigned. The final block of fields has no wrappers here,
 * because the lock-on-set properties declared beside the constructor expose them. The constructor
 * sets count to 0, and setupDynamicControls fills dv.
 */
namespace TorvoLor
{
    // The declarations that the other parts of this class use: the controls that
    // InitializeComponent creates, with their BeforePrint handlers wired as the designer's
    // WithEvents members wire them, and the fields the code reads.
    public partial class rptESS_DanhSachDiemThiTungMonTheoLop
    {
        /// <summary>
        /// Margin and header bands are held like any control: one field and one property with no
        /// extra logic. Replacing BottomMargin, TopMargin, PageHeader or ReportHeader through its
        /// property attaches no handlers.
        /// </summary>
        private DevExpress.XtraReports.UI.BottomMarginBand _BottomMargin;
        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin { get => _BottomMargin; set => _BottomMargin = value; }
        private DevExpress.XtraReports.UI.XRLabel _Chuyen_nganh;
        internal virtual DevExpress.XtraReports.UI.XRLabel Chuyen_nganh { get => _Chuyen_nganh; set => _Chuyen_nganh = value; }
        private DevExpress.XtraReports.UI.DetailBand _Detail;
        /// <summary>
        /// Detail is the only wrapper in this block that does work when assigned.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail
        {
            get => _Detail;
            set
            {
                // Detaching first stops the old band from calling Detail_BeforePrint once it is
                // replaced. If the same band is assigned again, the -= and += pair leaves exactly
                // one subscription rather than two.
                if (_Detail != null) _Detail.BeforePrint -= Detail_BeforePrint;
                _Detail = value;
                // A null value only detaches, so no band is subscribed afterwards. Setting bandA
                // and then bandB leaves the handler on bandB alone.
                if (_Detail != null) _Detail.BeforePrint += Detail_BeforePrint;
            }
        }
        private DevExpress.XtraReports.UI.XRTableCell _Diem_thi;
        internal virtual DevExpress.XtraReports.UI.XRTableCell Diem_thi { get => _Diem_thi; set => _Diem_thi = value; }
        private DevExpress.XtraReports.UI.XRTableCell _Ghi_chu;
        internal virtual DevExpress.XtraReports.UI.XRTableCell Ghi_chu { get => _Ghi_chu; set => _Ghi_chu = value; }
        private DevExpress.XtraReports.UI.XRLabel _Hoc_ky;
        internal virtual DevExpress.XtraReports.UI.XRLabel Hoc_ky { get => _Hoc_ky; set => _Hoc_ky = value; }
        /// <summary>
        /// This is the cell into which setupDynamicControls adds one bound label per mark row. Each
        /// call adds another full set of labels to its Controls.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _Kiem_tra_list;
        internal virtual DevExpress.XtraReports.UI.XRTableCell Kiem_tra_list { get => _Kiem_tra_list; set => _Kiem_tra_list = value; }
        private DevExpress.XtraReports.UI.XRLabel _Lan_thi;
        internal virtual DevExpress.XtraReports.UI.XRLabel Lan_thi { get => _Lan_thi; set => _Lan_thi = value; }
        private DevExpress.XtraReports.UI.XRTableCell _Ma_sinh_vien;
        internal virtual DevExpress.XtraReports.UI.XRTableCell Ma_sinh_vien { get => _Ma_sinh_vien; set => _Ma_sinh_vien = value; }
        private DevExpress.XtraReports.UI.XRLabel _Nam_hoc;
        internal virtual DevExpress.XtraReports.UI.XRLabel Nam_hoc { get => _Nam_hoc; set => _Nam_hoc = value; }
        private DevExpress.XtraReports.UI.XRTableCell _Ngay_sinh;
        internal virtual DevExpress.XtraReports.UI.XRTableCell Ngay_sinh { get => _Ngay_sinh; set => _Ngay_sinh = value; }
        private DevExpress.XtraReports.UI.PageHeaderBand _PageHeader;
        internal virtual DevExpress.XtraReports.UI.PageHeaderBand PageHeader { get => _PageHeader; set => _PageHeader = value; }
        private DevExpress.XtraReports.UI.ReportHeaderBand _ReportHeader;
        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader { get => _ReportHeader; set => _ReportHeader = value; }
        private DevExpress.XtraReports.UI.XRTableCell _STT;
        internal virtual DevExpress.XtraReports.UI.XRTableCell STT { get => _STT; set => _STT = value; }
        /// <summary>
        /// setupDynamicControls reads only TBC's width: the mark columns share whatever remains of
        /// XrTableCell6 after TBC's width is taken off.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _TBC;
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBC { get => _TBC; set => _TBC = value; }
        private DevExpress.XtraReports.UI.XRTableCell _TBCHP;
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHP { get => _TBCHP; set => _TBCHP = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_he;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_he { get => _Ten_he; set => _Ten_he = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_lop;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_lop { get => _Ten_lop; set => _Ten_lop = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ten_mon;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ten_mon { get => _Ten_mon; set => _Ten_mon = value; }
        private DevExpress.XtraReports.UI.XRTableCell _Ten_sinh_vien;
        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_sinh_vien { get => _Ten_sinh_vien; set => _Ten_sinh_vien = value; }
        /// <summary>
        /// Tieu_de1 to Tieu_de7 are filled from the constructor's optional heading arguments and
        /// are empty when those arguments are omitted.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de1;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de1 { get => _Tieu_de1; set => _Tieu_de1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de2;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de2 { get => _Tieu_de2; set => _Tieu_de2 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de3;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de3 { get => _Tieu_de3; set => _Tieu_de3 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de4;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de4 { get => _Tieu_de4; set => _Tieu_de4 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de5;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de5 { get => _Tieu_de5; set => _Tieu_de5 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de6;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de6 { get => _Tieu_de6; set => _Tieu_de6 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de7;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de7 { get => _Tieu_de7; set => _Tieu_de7 = value; }
        /// <summary>
        /// These four title labels pair by suffix with Tieu_de_nguoi_ky1 to 4 below, and all eight
        /// are required constructor arguments.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh1;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh1 { get => _Tieu_de_chuc_danh1; set => _Tieu_de_chuc_danh1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh2;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh2 { get => _Tieu_de_chuc_danh2; set => _Tieu_de_chuc_danh2 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh3;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh3 { get => _Tieu_de_chuc_danh3; set => _Tieu_de_chuc_danh3 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_chuc_danh4;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_chuc_danh4 { get => _Tieu_de_chuc_danh4; set => _Tieu_de_chuc_danh4 = value; }
        /// <summary>
        /// This is the only heading label not filled from a constructor argument. The constructor
        /// sets it from ReportModel.GetReportDate.
        /// </summary>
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
        /// <summary>
        /// Both labels take required constructor arguments of the same name.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_ten_bo;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_ten_bo { get => _Tieu_de_ten_bo; set => _Tieu_de_ten_bo = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tieu_de_ten_truong;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tieu_de_ten_truong { get => _Tieu_de_ten_truong; set => _Tieu_de_ten_truong = value; }
        /// <summary>
        /// Tong9, Tong98, Ty_le5, Ty_le9 and Ty_le98 use this plain wrapper with no lock. The
        /// similarly named Tong5, Tong50 and Ty_le50 use the synchronized form; on a single thread
        /// both forms give the same result.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _Tong9;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tong9 { get => _Tong9; set => _Tong9 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Tong98;
        internal virtual DevExpress.XtraReports.UI.XRLabel Tong98 { get => _Tong98; set => _Tong98 = value; }
        private DevExpress.XtraReports.UI.TopMarginBand _TopMargin;
        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin { get => _TopMargin; set => _TopMargin = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ty_le5;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le5 { get => _Ty_le5; set => _Ty_le5 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ty_le9;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le9 { get => _Ty_le9; set => _Ty_le9 = value; }
        private DevExpress.XtraReports.UI.XRLabel _Ty_le98;
        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le98 { get => _Ty_le98; set => _Ty_le98 = value; }
        /// <summary>
        /// The numbered XrLabel fields get the same plain wrapper. Numbers missing from this run,
        /// such as XrLabel8 and XrLabel14, belong to labels whose wrappers take the lock on set.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _XrLabel1;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1 { get => _XrLabel1; set => _XrLabel1 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel10;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 { get => _XrLabel10; set => _XrLabel10 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel11;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 { get => _XrLabel11; set => _XrLabel11 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel12;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 { get => _XrLabel12; set => _XrLabel12 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel13;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 { get => _XrLabel13; set => _XrLabel13 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel15;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel15 { get => _XrLabel15; set => _XrLabel15 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel16;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 { get => _XrLabel16; set => _XrLabel16 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel17;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 { get => _XrLabel17; set => _XrLabel17 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel18;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 { get => _XrLabel18; set => _XrLabel18 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel2;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2 { get => _XrLabel2; set => _XrLabel2 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel3;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 { get => _XrLabel3; set => _XrLabel3 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel32;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel32 { get => _XrLabel32; set => _XrLabel32 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel4;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 { get => _XrLabel4; set => _XrLabel4 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel5;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 { get => _XrLabel5; set => _XrLabel5 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel6;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 { get => _XrLabel6; set => _XrLabel6 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel7;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 { get => _XrLabel7; set => _XrLabel7 = value; }
        private DevExpress.XtraReports.UI.XRLabel _XrLabel9;
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 { get => _XrLabel9; set => _XrLabel9 = value; }
        private DevExpress.XtraReports.UI.XRLine _XrLine1;
        internal virtual DevExpress.XtraReports.UI.XRLine XrLine1 { get => _XrLine1; set => _XrLine1 = value; }
        private DevExpress.XtraReports.UI.XRLine _XrLine2;
        internal virtual DevExpress.XtraReports.UI.XRLine XrLine2 { get => _XrLine2; set => _XrLine2 = value; }
        private DevExpress.XtraReports.UI.XRTable _XrTable1;
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1 { get => _XrTable1; set => _XrTable1 = value; }
        private DevExpress.XtraReports.UI.XRTable _XrTable2;
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2 { get => _XrTable2; set => _XrTable2 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell1;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1 { get => _XrTableCell1; set => _XrTableCell1 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell2;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell2 { get => _XrTableCell2; set => _XrTableCell2 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell3;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell3 { get => _XrTableCell3; set => _XrTableCell3 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell4;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 { get => _XrTableCell4; set => _XrTableCell4 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell5;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 { get => _XrTableCell5; set => _XrTableCell5 = value; }
        /// <summary>
        /// This is the header cell that receives one label per mark row. Its WidthF, less TBC's, is
        /// split evenly among those labels, so resizing it in the layout changes every dynamic
        /// column width.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell6;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6 { get => _XrTableCell6; set => _XrTableCell6 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell7;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7 { get => _XrTableCell7; set => _XrTableCell7 = value; }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell8;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell8 { get => _XrTableCell8; set => _XrTableCell8 = value; }
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow1;
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1 { get => _XrTableRow1; set => _XrTableRow1 = value; }
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow2;
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2 { get => _XrTableRow2; set => _XrTableRow2 = value; }
        /// <summary>
        /// These are the backing fields for ReportFooter and the Tong, Ty_le and XrLabel properties
        /// whose setters are synchronized. Those properties read and write these fields directly.
        /// </summary>
        private DevExpress.XtraReports.UI.ReportFooterBand _ReportFooter;
        private DevExpress.XtraReports.UI.XRLabel _Tong5;
        private DevExpress.XtraReports.UI.XRLabel _Tong50;
        private DevExpress.XtraReports.UI.XRLabel _Tong65;
        private DevExpress.XtraReports.UI.XRLabel _Tong650;
        private DevExpress.XtraReports.UI.XRLabel _Tong76;
        private DevExpress.XtraReports.UI.XRLabel _Tong760;
        private DevExpress.XtraReports.UI.XRLabel _Tong87;
        private DevExpress.XtraReports.UI.XRLabel _Tong870;
        private DevExpress.XtraReports.UI.XRLabel _Tong90;
        private DevExpress.XtraReports.UI.XRLabel _Tong980;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le50;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le65;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le650;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le76;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le760;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le87;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le870;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le90;
        private DevExpress.XtraReports.UI.XRLabel _Ty_le980;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel14;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel19;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel20;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel21;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel22;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel23;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel24;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel25;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel26;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel27;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel28;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel30;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel31;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel34;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel36;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel38;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel40;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel42;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel44;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel46;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel48;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel50;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel8;
        /// <summary>
        /// The constructor sets count to 0, which is the same as an int field's default.
        /// </summary>
        private int count;
        /// <summary>
        /// dv is null until first assigned. setupDynamicControls assigns it the caller's DataView,
        /// holding a reference to that same object rather than a copy.
        /// </summary>
        private System.Data.DataView dv;
    }
}
