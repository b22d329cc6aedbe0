namespace TorvoLor
{
    public partial class rptMARK_BangDiemSinhVien_TotNghiep_VLVH : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Exposes a designer control through its backing field with no added logic; every property
        /// down to Xep_loai_RL follows the same pattern.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell21 { get => _XrTableCell21; set => _XrTableCell21 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell20 { get => _XrTableCell20; set => _XrTableCell20 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4 { get => _XrTableRow4; set => _XrTableRow4 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22 { get => _XrTableCell22; set => _XrTableCell22 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_mon_TN1 { get => _Ten_mon_TN1; set => _Ten_mon_TN1 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Mon_TN1 { get => _Mon_TN1; set => _Mon_TN1 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHT1 { get => _TBCHT1; set => _TBCHT1 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHT10 { get => _TBCHT10; set => _TBCHT10 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5 { get => _XrTableRow5; set => _XrTableRow5 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24 { get => _XrTableCell24; set => _XrTableCell24 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_mon_TN2 { get => _Ten_mon_TN2; set => _Ten_mon_TN2 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Mon_TN2 { get => _Mon_TN2; set => _Mon_TN2 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCXH { get => _TBCXH; set => _TBCXH = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCTK { get => _TBCTK; set => _TBCTK = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3 { get => _XrTableRow3; set => _XrTableRow3 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25 { get => _XrTableCell25; set => _XrTableCell25 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_mon_TN3 { get => _Ten_mon_TN3; set => _Ten_mon_TN3 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Mon_TN3 { get => _Mon_TN3; set => _Mon_TN3 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHT2 { get => _TBCHT2; set => _TBCHT2 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Xep_hang_TN { get => _Xep_hang_TN; set => _Xep_hang_TN = value; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 { get => _XrLabel9; set => _XrLabel9 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1 { get => _XrTableRow1; set => _XrTableRow1 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1 { get => _XrTableCell1; set => _XrTableCell1 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10 { get => _XrTableCell10; set => _XrTableCell10 = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCTN { get => _TBCTN; set => _TBCTN = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell lblXep_loai_RL { get => _lblXep_loai_RL; set => _lblXep_loai_RL = value; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Xep_loai_RL { get => _Xep_loai_RL; set => _Xep_loai_RL = value; }

        /// <summary>
        /// Only stores the two views; nothing is filtered or bound here. The BeforePrint handlers
        /// read subdata1 and subdata2, so this must run before printing. Each view should hold the
        /// courses of every year, because each year filters the same view again.
        /// </summary>
        public void SetupDatasource(System.Data.DataView dv1, System.Data.DataView dv2)
        {
            subdata1 = dv1;
            subdata2 = dv2;
        }

        public rptMARK_BangDiemSinhVien_TotNghiep_VLVH(string Tieu_de_ten_bo, string Tieu_de_ten_truong, string Tieu_de_chuc_danh1, string Tieu_de_chuc_danh2, string Tieu_de_chuc_danh3, string Tieu_de_chuc_danh4, string Tieu_de_nguoi_ky1, string Tieu_de_nguoi_ky2, string Tieu_de_nguoi_ky3, string Tieu_de_nguoi_ky4, string Tieu_de_noi_ky, string Tieu_de1 = "", string Tieu_de2 = "", string Tieu_de3 = "", string Tieu_de4 = "")
        {
            {
                // Each new instance is recorded in the shared list as a weak reference, under a
                // lock, so the list itself does not keep the report alive.
                lock (__ENCList)
                    __ENCList.Add(new System.WeakReference(this));

                // This call is required by the Component Designer.
                InitializeComponent();
                // Runs after InitializeComponent has built the labels that these texts are written
                // into.
                this.Tieu_de_ten_bo.Text = Tieu_de_ten_bo;
                this.Tieu_de_ten_truong.Text = Tieu_de_ten_truong;
                this.Tieu_de1.Text = Tieu_de1;

                this.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1;
                this.Tieu_de_chuc_danh2.Text = Tieu_de_chuc_danh2;
                this.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3;
                this.Tieu_de_chuc_danh4.Text = Tieu_de_chuc_danh4;
                // The fourth signing title is forced visible while the fourth signer's name is
                // hidden, whatever text was passed for it.
                this.Tieu_de_chuc_danh4.Visible = true;
                this.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1;
                this.Tieu_de_nguoi_ky2.Text = Tieu_de_nguoi_ky2;
                this.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3;
                this.Tieu_de_nguoi_ky4.Text = Tieu_de_nguoi_ky4;
                this.Tieu_de_nguoi_ky4.Visible = false;
                this.Tieu_de_noi_ky.Text = Tieu_de_noi_ky;
                // The signing date comes from ReportModel.GetReportDate() at construction time,
                // not from the data.
                Tieu_de_ngay_ky.Text = ReportModel.GetReportDate();
            }
        }

        /// <summary>
        /// Binds each control's Text to the same-named column of whatever DataSource is set at call
        /// time, so DataSource must be assigned first. The report then prints once per source row,
        /// for example twice for the two years in the tests.
        /// </summary>
        public void binding()
        {
            // Nam_hoc also drives both subreport filters, so this binding decides which year's
            // courses each subreport shows.
            Nam_hoc.DataBindings.Add("Text", DataSource, "Nam_hoc");
            Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten");
            Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv");
            // The format string writes the day first, so 4 February 2001 becomes 04/02/2001.
            Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}");
            Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop");
            Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh");
            Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh");
            Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa");
            Ten_tinh.DataBindings.Add("Text", DataSource, "Ten_tinh");
            Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc");
            Ten_he.DataBindings.Add("Text", DataSource, "Ten_he");
            Ten_mon_TN1.DataBindings.Add("Text", DataSource, "Ten_mon_TN1");
            Mon_TN1.DataBindings.Add("Text", DataSource, "Mon_TN1");
            Ten_mon_TN2.DataBindings.Add("Text", DataSource, "Ten_mon_TN2");
            Mon_TN2.DataBindings.Add("Text", DataSource, "Mon_TN2");
            Ten_mon_TN3.DataBindings.Add("Text", DataSource, "Ten_mon_TN3");
            Mon_TN3.DataBindings.Add("Text", DataSource, "Mon_TN3");
            TBCTN.DataBindings.Add("Text", DataSource, "TBCTN");
            TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10");
            TBCTK.DataBindings.Add("Text", DataSource, "TBCTK");
            Xep_hang_TN.DataBindings.Add("Text", DataSource, "Xep_hang_TN");
            Xep_loai_RL.DataBindings.Add("Text", DataSource, "Xep_loai_RL");
        }

        private void XrSubreport1_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            // The cast expects this subreport's source to be a rptMARK_BangDiemSinhVien_SubI; any
            // other type throws InvalidCastException.
            rptMARK_BangDiemSinhVien_SubI obj = (rptMARK_BangDiemSinhVien_SubI)XrSubreport1.ReportSource;
            subdata1.RowFilter = "";
            subdata1.RowFilter = " Nam_hoc = '" + (Nam_hoc.Text ?? "").Replace("'", "''") + "'";
            // Each print hands the subreport the re-filtered shared view and reruns its binding,
            // so the subreport follows the current year's rows.
            obj.DataSource = subdata1;
            obj.binding();
        }

        private void XrSubreport2_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            rptMARK_BangDiemSinhVien_SubII obj = (rptMARK_BangDiemSinhVien_SubII)XrSubreport2.ReportSource;
            subdata2.RowFilter = "";
            subdata2.RowFilter = " Nam_hoc= '" + (Nam_hoc.Text ?? "").Replace("'", "''") + "'";
            obj.DataSource = subdata2;
            obj.binding();
        }
    }
}
