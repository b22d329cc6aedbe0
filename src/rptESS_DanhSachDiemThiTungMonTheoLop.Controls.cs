/*
 * Builds a DevExpress report whose constructor fills the fixed heading and signature labels from
 * its arguments, and whose setupDynamicControls method then adds one mark column for each row of a
 * DataView. Each row yields a header label inside XrTableCell6 and a data label inside
 * Kiem_tra_list. Both labels get the same width and X offset, so header j sits above data column
 * j. Each data label binds its Text to a field named "TP" plus that row's ID_thanh_phan, in
 * whatever DataSource the report holds when setupDynamicControls runs. The label properties here
 * wrap private fields declared with the rest of the class and lock the report instance while being
 * set.
 */
using System;

namespace TorvoLor
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using DevExpress.XtraReports.UI;

    /// <summary>
    /// Report listing the exam scores of one subject by class.
    /// </summary>
    public partial class rptESS_DanhSachDiemThiTungMonTheoLop : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Tong5 and every property after it share one shape: the getter returns the matching
        /// private field and the setter assigns it. DebuggerNonUserCode marks both accessors as
        /// non-user code, so the debugger steps over them rather than into them.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel Tong5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong5;
            }

            // MethodImplOptions.Synchronized makes this setter hold the lock on the report
            // instance while it runs. Every setter here carries it, so concurrent assignments to
            // any of these properties on one report run one at a time. The getters take no lock.
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong5 = value;
            }
        }

        /// <summary>
        /// Like Tong5, this wraps a single private field and does nothing else on get or set.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel30;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel30 = value;
            }
        }

        /// <summary>
        /// None of these setters checks for null or for an unchanged value. Assigning null simply
        /// clears the field, and the getter then returns null.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le65
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le65;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le65 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel28;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel28 = value;
            }
        }

        /// <summary>
        /// Being internal virtual, the property can be overridden by a derived class in the same
        /// assembly, and such an override would decide what the getter returns instead of _Tong65.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel Tong65
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong65;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong65 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel26;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel26 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le76
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le76;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le76 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel24;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel24 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong76
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong76;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong76 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel22;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel22 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le87
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le87;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le87 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel20;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel20 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong87
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong87;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong87 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel14;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel14 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel8;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel8 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel42
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel42;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel42 = value;
            }
        }

        /// <summary>
        /// Tong650 wraps its own field _Tong650, which is separate from _Tong65. The two labels are
        /// independent despite the similar names.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel Tong650
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong650;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong650 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel44
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel44;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel44 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong760
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong760;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong760 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel40
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel40;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel40 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le760
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le760;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le760 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel48
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel48;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel48 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le50
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le50;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le50 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel50
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel50;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel50 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le650
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le650;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le650 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel46
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel46;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel46 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong50
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong50;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong50 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel38
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel38;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel38 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le90
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le90;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le90 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel27;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel27 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong980
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong980;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong980 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel19;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel19 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong90
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong90;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong90 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel23;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel23 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Tong870
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Tong870;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Tong870 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel36
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel36;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel36 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le870
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le870;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le870 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel31;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel31 = value;
            }
        }

        /// <summary>
        /// The lock applies to setters only. A read of Ty_le980 running alongside a set on another
        /// thread takes no lock and may see either the old or the new label.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel Ty_le980
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Ty_le980;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Ty_le980 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel34
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel34;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel34 = value;
            }
        }

        /// <summary>
        /// Unlike the XRLabel wrappers around it, this holds the ReportFooterBand itself. Replacing
        /// it through the setter only swaps the field and attaches no event handlers, unlike the
        /// Detail property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.ReportFooterBand ReportFooter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._ReportFooter;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._ReportFooter = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel25;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel25 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel21;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel21 = value;
            }
        }

        /// <summary>
        /// Requires the ministry and school headings, four signer titles, four signer names and the
        /// signing place. It also takes up to seven extra heading lines that default to an empty
        /// string. Each parameter shadows the label property of the same name, so the assignments
        /// below use "this." for the label and the bare name for the argument.
        /// </summary>
        public rptESS_DanhSachDiemThiTungMonTheoLop(string Tieu_de_ten_bo, string Tieu_de_ten_truong, string Tieu_de_chuc_danh1, string Tieu_de_chuc_danh2, string Tieu_de_chuc_danh3, string Tieu_de_chuc_danh4, string Tieu_de_nguoi_ky1, string Tieu_de_nguoi_ky2, string Tieu_de_nguoi_ky3, string Tieu_de_nguoi_ky4, string Tieu_de_noi_ky, string Tieu_de1 = "", string Tieu_de2 = "", string Tieu_de3 = "", string Tieu_de4 = "", string Tieu_de5 = "", string Tieu_de6 = "", string Tieu_de7 = "")
        {
            // Every new report starts with count at 0, before any control exists.
            count = 0;

            //
            //Required for Windows Form Designer support
            //
            InitializeComponent();

            //Fill the value for titles

            this.Tieu_de_ten_bo.Text = Tieu_de_ten_bo;
            this.Tieu_de_ten_truong.Text = Tieu_de_ten_truong;
            // When the caller omits any of Tieu_de1 to Tieu_de7, the empty default still
            // overwrites that label's text, so unused heading lines print blank.
            this.Tieu_de1.Text = Tieu_de1;
            this.Tieu_de2.Text = Tieu_de2;
            this.Tieu_de3.Text = Tieu_de3;
            this.Tieu_de4.Text = Tieu_de4;
            this.Tieu_de5.Text = Tieu_de5;
            this.Tieu_de6.Text = Tieu_de6;
            this.Tieu_de7.Text = Tieu_de7;

            // The four signature positions are filled by matching suffix: Tieu_de_chuc_danh1 with
            // Tieu_de_nguoi_ky1, and so on up to 4.
            this.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1;
            this.Tieu_de_chuc_danh2.Text = Tieu_de_chuc_danh2;
            this.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3;
            this.Tieu_de_chuc_danh4.Text = Tieu_de_chuc_danh4;
            this.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1;
            this.Tieu_de_nguoi_ky2.Text = Tieu_de_nguoi_ky2;
            this.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3;
            this.Tieu_de_nguoi_ky4.Text = Tieu_de_nguoi_ky4;
            this.Tieu_de_noi_ky.Text = Tieu_de_noi_ky;
            // No parameter is named Tieu_de_ngay_ky, so the bare name here means the label
            // property. Its text comes from ReportModel.GetReportDate rather than from the caller.
            Tieu_de_ngay_ky.Text = ReportModel.GetReportDate();
        }
        /// <summary>
        /// Create the control object dynamicaly and setup the control value.
        /// </summary>
        /// <param name="mdv">The DataView of mark</param>
        public void setupDynamicControls(System.Data.DataView mdv)
        {
            // The field now refers to the caller's DataView object, not a copy. Other members of
            // the report that read dv therefore see the same rows, and any later changes the
            // caller makes to that view.
            dv = mdv;
            // n is the last row index, so each loop below runs dv.Count times. With an empty view
            // n is -1, neither loop runs, and no mark columns are added.
            int n = dv.Count - 1;
            // Width is the room in XrTableCell6 left after subtracting TBC's width, split evenly
            // over the rows. For example, a 400-wide cell with a 100-wide TBC and 3 rows gives 300
            // / 3 = 100. With an empty view the division is by zero and yields an infinite or NaN
            // double, but the loops are skipped so it is never used.
            double width;
            //Create the dynamic values for mark titles:

            width = (XrTableCell6.WidthF - TBC.WidthF) / (n + 1);

            //Create the dynamic values for mark columns:
            for (int j = 0, loopTo = n; j <= loopTo; j++)
            {
                // A new header label is created for row j on each pass. Once added, it belongs to
                // XrTableCell6's Controls.
                DevExpress.XtraReports.UI.XRLabel XrLabelValue = new DevExpress.XtraReports.UI.XRLabel();
                // The comparison uppercases Ky_hieu, so "cc" also matches, but the printed text
                // keeps the original case: Ky_hieu "cc" with Ty_le 10 prints "cc(10%)". Every
                // other code prints Ky_hieu alone. A DBNull Ky_hieu becomes an empty string and
                // takes the else branch.
                if (dv[j].Row["Ky_hieu"].ToString().ToUpper() == "CC")
                    XrLabelValue.Text = dv[j].Row["Ky_hieu"] + "(" + dv[j]["Ty_le"] + "%)";

                else
                {
                    XrLabelValue.Text = dv[j].Row["Ky_hieu"].ToString();
                }

                //'Set the layout for labe value
                XrLabelValue.WidthF = ((float)width);
                // Header labels are 50 high and placed at Y 23 within the cell. The data labels
                // below are 16 high at Y 0; the two sets share only width and X.
                XrLabelValue.HeightF = 50f;
                // Only the right edge is drawn, giving one vertical divider after each column.
                XrLabelValue.Borders = DevExpress.XtraPrinting.BorderSide.Right;

                // X is j times width, rounded to a whole number: with width 33.33, j = 2 gives
                // 66.67, which rounds to 67. Math.Round rounds halves to even, so 2.5 becomes 2.
                // The System.Drawing.Point converts implicitly to the PointF that LocationF
                // expects.
                XrLabelValue.LocationF = new Point((int)(Math.Round(j * width)), 23);

                //Add the dynamic control to the table:============
                XrTableCell6.Controls.Add(XrLabelValue);

            }
            //End for
            //

            // Create the dynamic values for Kiem tra:


            for (int j = 0, loopTo1 = n; j <= loopTo1; j++)
            {
                // A new data label is created for row j. It gets no text here; its Text comes from
                // the binding added at the end of the pass.
                DevExpress.XtraReports.UI.XRLabel XrLabelValue = new DevExpress.XtraReports.UI.XRLabel();

                XrLabelValue.WidthF = ((float)width);
                XrLabelValue.HeightF = 16f;
                XrLabelValue.Borders = DevExpress.XtraPrinting.BorderSide.Right;
                // Only the data labels set a font (8-point Times New Roman); the header labels
                // above set none.
                XrLabelValue.Font = new System.Drawing.Font("Times New Roman", 8f);

                // This uses the same X formula as the header loop, and both loops walk dv in the
                // same order, so data column j lines up under header j.
                XrLabelValue.LocationF = new Point((int)(Math.Round(j * width)), 0);

                //Add the dynamic control to the table:============
                Kiem_tra_list.Controls.Add(XrLabelValue);
                // Binds Text to the member "TP" plus ID_thanh_phan in the report's DataSource; an
                // ID_thanh_phan of 7 gives "TP7". The source argument is whatever DataSource holds
                // at the moment this line runs, so the data source should be set before
                // setupDynamicControls is called.
                XrLabelValue.DataBindings.Add("Text", DataSource, "TP" + dv[j].Row["ID_thanh_phan"]);

            }
            //End for

        }
    }

}
