/*
 * Lays out a DevExpress XtraReports report. The constructor fills the header, title, signer and
 * place labels from its string arguments and sets the date label from ReportModel.GetReportDate.
 * binding() ties the detail labels and cells to columns of the report's DataSource.
 * SetupDatasource stores two DataViews. When each subreport is about to print, its handler filters
 * one of those views by the current Nam_hoc label text, gives the view to the SubI or SubII
 * report, and calls that report's binding(). The caller sets DataSource, then calls binding() and
 * SetupDatasource, all before printing; both handlers dereference the stored views with no null
 * check.
 */
namespace TorvoLor
{
    using System;
    using DevExpress.XtraReports.UI;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;

    public partial class rptMARK_BangDiemSinhVien_TotNghiep_CQ : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Stores references to the caller's two views, not copies, because DataView is a class.
        /// The RowFilter that the BeforePrint handlers set later therefore changes the same views
        /// the caller holds, and after printing each view keeps the filter from the last print.
        /// Call this before the report prints.
        /// </summary>
        public void SetupDatasource(System.Data.DataView dv1, System.Data.DataView dv2)
        {
            subdata1 = dv1;
            subdata2 = dv2;
        }
        /// <summary>
        /// Each string argument goes to the label property of the same name. Tieu_de1 through
        /// Tieu_de4 have defaults and may be left out; leaving out Tieu_de1 leaves its label empty.
        /// </summary>
        public rptMARK_BangDiemSinhVien_TotNghiep_CQ(
                                               string Tieu_de_ten_bo,
                                               string Tieu_de_ten_truong,
                                               string Tieu_de_chuc_danh1,
                                               string Tieu_de_chuc_danh2,
                                               string Tieu_de_chuc_danh3,
                                               string Tieu_de_chuc_danh4,
                                               string Tieu_de_nguoi_ky1,
                                               string Tieu_de_nguoi_ky2,
                                               string Tieu_de_nguoi_ky3,
                                               string Tieu_de_nguoi_ky4,
                                               string Tieu_de_noi_ky,
                                               string Tieu_de1 = "",
                                               string Tieu_de2 = "",
                                               string Tieu_de3 = "",
                                               string Tieu_de4 = "")
            : base()
        {
            // Adds a weak reference to each new instance to the static list shared by every
            // instance. The lock serializes additions, since List<T> is not safe for concurrent
            // writers. A weak reference does not keep the report alive.
            lock (__ENCList)
                __ENCList.Add(new WeakReference(this));
            // Must run before the assignments below. It sets up the controls those assignments
            // write to; setting Text before this would read a null property and throw
            // NullReferenceException.
            InitializeComponent();
            // The this. prefix is required here. Each parameter has the same name as a label
            // property, and without the prefix the name would mean the string parameter, which has
            // no Text member.
            this.Tieu_de_ten_bo.Text = Tieu_de_ten_bo;
            this.Tieu_de_ten_truong.Text = Tieu_de_ten_truong;
            this.Tieu_de1.Text = Tieu_de1;
            this.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1;
            this.Tieu_de_chuc_danh2.Text = Tieu_de_chuc_danh2;
            this.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3;
            this.Tieu_de_chuc_danh4.Text = Tieu_de_chuc_danh4;
            // The fourth title label is made visible while the fourth signer label below is
            // hidden. The text passed as Tieu_de_nguoi_ky4 is still stored on the label, but it
            // does not print.
            this.Tieu_de_chuc_danh4.Visible = true;

            this.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1;
            this.Tieu_de_nguoi_ky2.Text = Tieu_de_nguoi_ky2;
            this.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3;
            this.Tieu_de_nguoi_ky4.Text = Tieu_de_nguoi_ky4;
            this.Tieu_de_nguoi_ky4.Visible = false;

            this.Tieu_de_noi_ky.Text = Tieu_de_noi_ky;
            // This is the only header label not filled from an argument. Its value is read once,
            // when the report is built, so a report built now and printed later shows the value
            // from build time.
            this.Tieu_de_ngay_ky.Text = ReportModel.GetReportDate();
        }
        /// <summary>
        /// Adds one Text binding per control, naming the column that has the control's own name.
        /// DataSource is passed in at call time, so assign it first. The Nam_hoc binding matters
        /// beyond display: both subreport handlers read that label's Text to build their row
        /// filters.
        /// </summary>
        public void binding()
        {
            Nam_hoc.DataBindings.Add("Text", DataSource, "Nam_hoc");
            Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten");
            Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv");
            // This is the only binding with a format string. It prints a two-digit day, a
            // two-digit month and a four-digit year, separated by slashes; day 5 of month 3 prints
            // as 05/03/ followed by the year.
            Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}");
            Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop");
            Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh");
            Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh");
            Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa");
            Ten_tinh.DataBindings.Add("Text", DataSource, "Ten_tinh");
            Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc");
            Ten_he.DataBindings.Add("Text", DataSource, "Ten_he");
            // The three subject name and score cell pairs are bound here. The TBCHT1, TBCHT2 and
            // TBCXH cells in the Designer region get no binding in this method.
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

        /// <summary>
        /// Runs when the first subreport is about to print and uses whatever Nam_hoc.Text holds at
        /// that moment. The cast throws InvalidCastException if ReportSource holds any type other
        /// than rptMARK_BangDiemSinhVien_SubI.
        /// </summary>
        private void XrSubreport1_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            rptMARK_BangDiemSinhVien_SubI rptSub;
            rptSub = (rptMARK_BangDiemSinhVien_SubI)XrSubreport1.ReportSource;
            // subdata1 is the view from SetupDatasource and is reused on every print of this
            // subreport. Each time, its filter is replaced rather than combined with the previous
            // one.
            subdata1.RowFilter = "";
            // Single quotes in the text are doubled so the value stays one string literal in the
            // DataView expression. For example, text A'B gives the filter Nam_hoc = 'A''B', which
            // matches rows whose Nam_hoc is A'B. Null Text becomes '', which matches only rows
            // whose Nam_hoc is an empty string.
            subdata1.RowFilter = " Nam_hoc = '" + (Nam_hoc.Text ?? "").Replace("'", "''") + "'";
            // The subreport gets the filtered view before its own binding() runs. This happens on
            // every print of the subreport, not once.
            rptSub.DataSource = subdata1;
            rptSub.binding();
        }

        /// <summary>
        /// Same steps as XrSubreport1_BeforePrint, using subdata2 and the
        /// rptMARK_BangDiemSinhVien_SubII type. The cast fails the same way for any other
        /// ReportSource type.
        /// </summary>
        private void XrSubreport2_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            rptMARK_BangDiemSinhVien_SubII rptSub;
            rptSub = (rptMARK_BangDiemSinhVien_SubII)XrSubreport2.ReportSource;
            subdata2.RowFilter = "";
            // Same quoting as the first handler: text X'Y gives the filter Nam_hoc= 'X''Y'. The
            // missing space before = does not change how the expression is parsed.
            subdata2.RowFilter = " Nam_hoc= '" + (Nam_hoc.Text ?? "").Replace("'", "''") + "'";
            rptSub.DataSource = subdata2;
            rptSub.binding();
        }
        #region Designer
        /// <summary>
        /// Each property in this region wraps its backing field. The getter reads without a lock.
        /// MethodImplOptions.Synchronized on the setter makes it lock this report instance, so
        /// concurrent assignments through these setters on one report run one at a time.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell21
        {
            // DebuggerNonUserCode lets the debugger step over these accessors instead of stopping
            // inside them.
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell21;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell21 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell20
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell20;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell20 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableRow4;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableRow4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell22;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell22 = value;
            }
        }

        /// <summary>
        /// binding() binds this cell to the Ten_mon_TN1 column. If the property is reassigned after
        /// binding(), the new cell has no binding; the binding stays on the old cell object.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_mon_TN1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Ten_mon_TN1;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Ten_mon_TN1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Mon_TN1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Mon_TN1;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Mon_TN1 = value;
            }
        }

        /// <summary>
        /// binding() adds no data binding to this cell, unlike TBCHT10 below.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHT1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TBCHT1;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TBCHT1 = value;
            }
        }

        /// <summary>
        /// binding() binds this cell to the TBCHT10 column.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHT10
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TBCHT10;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TBCHT10 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableRow5;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableRow5 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell24;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell24 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_mon_TN2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Ten_mon_TN2;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Ten_mon_TN2 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Mon_TN2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Mon_TN2;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Mon_TN2 = value;
            }
        }

        /// <summary>
        /// binding() adds no data binding to this cell.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCXH
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TBCXH;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TBCXH = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCTK
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TBCTK;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TBCTK = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableRow3;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableRow3 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell25;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell25 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Ten_mon_TN3
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Ten_mon_TN3;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Ten_mon_TN3 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell Mon_TN3
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Mon_TN3;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Mon_TN3 = value;
            }
        }

        /// <summary>
        /// binding() adds no data binding to this cell, as with TBCHT1.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCHT2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TBCHT2;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TBCHT2 = value;
            }
        }

        /// <summary>
        /// binding() binds this cell to the Xep_hang_TN column.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell Xep_hang_TN
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Xep_hang_TN;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Xep_hang_TN = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrLabel9;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrLabel9 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableRow1;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableRow1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell1;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10
        {
            [DebuggerNonUserCode()]
            get
            {
                return _XrTableCell10;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _XrTableCell10 = value;
            }
        }

        /// <summary>
        /// binding() binds this cell to the TBCTN column.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell TBCTN
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TBCTN;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TBCTN = value;
            }
        }

        /// <summary>
        /// This is not the cell that binding() uses. The bound cell is Xep_loai_RL below; the two
        /// names differ only by the lbl prefix.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell lblXep_loai_RL
        {
            [DebuggerNonUserCode()]
            get
            {
                return _lblXep_loai_RL;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _lblXep_loai_RL = value;
            }
        }

        /// <summary>
        /// binding() binds this cell to the Xep_loai_RL column.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell Xep_loai_RL
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Xep_loai_RL;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Xep_loai_RL = value;
            }
        }
        #endregion

    }
}
