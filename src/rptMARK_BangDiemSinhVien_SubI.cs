/*
 * Prints one table row per record of whatever DataSource holds: a running record number, then four
 * bound cells. binding() must run after DataSource is set, because each binding takes the
 * DataSource value current at that call.
 */
using DevExpress.XtraReports.UI;

namespace TorvoLor
{
    /// <summary>
    /// The marks of one year's semester in the graduation transcripts
    /// (rptMARK_BangDiemSinhVien_TotNghiep_CQ, _VLVH): one row a course, with its number,
    /// name, units and the marks of the first and second attempts. The parent sets DataSource
    /// to the semester's rows of the year it prints, then calls binding().
    /// </summary>
    public class rptMARK_BangDiemSinhVien_SubI : DevExpress.XtraReports.UI.XtraReport
    {
        private DetailBand Detail;
        private XRTable XrTable1;
        private XRTableRow XrTableRow1;
        private XRTableCell STT;
        private XRTableCell Ten_mon;
        private XRTableCell So_hoc_trinh;
        private XRTableCell TBCMH_Lan1;
        private XRTableCell TBCMH_Lan2;

        public rptMARK_BangDiemSinhVien_SubI()
        {
            InitializeComponent();
        }

        public void binding()
        {
            // Clearing first keeps a second call from stacking another Text binding on each cell.
            Ten_mon.DataBindings.Clear();
            So_hoc_trinh.DataBindings.Clear();
            TBCMH_Lan1.DataBindings.Clear();
            TBCMH_Lan2.DataBindings.Clear();
            Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon");
            So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh");
            // The n1 format gives one decimal place, so a mark of 8 prints as 8.0.
            TBCMH_Lan1.DataBindings.Add("Text", DataSource, "TBCMH_Lan1", "{0:n1}");
            TBCMH_Lan2.DataBindings.Add("Text", DataSource, "TBCMH_Lan2", "{0:n1}");
        }

        private void InitializeComponent()
        {
            XRSummary xrSummary1 = new XRSummary();
            this.Detail = new DetailBand();
            this.XrTable1 = new XRTable();
            this.XrTableRow1 = new XRTableRow();
            this.STT = new XRTableCell();
            this.Ten_mon = new XRTableCell();
            this.So_hoc_trinh = new XRTableCell();
            this.TBCMH_Lan1 = new XRTableCell();
            this.TBCMH_Lan2 = new XRTableCell();
            ((System.ComponentModel.ISupportInitialize)(this.XrTable1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            this.Detail.Controls.AddRange(new XRControl[] { this.XrTable1 });
            this.Detail.HeightF = 20F;
            this.Detail.Name = "Detail";
            this.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Right | DevExpress.XtraPrinting.BorderSide.Bottom;
            this.XrTable1.Font = new System.Drawing.Font("Times New Roman", 9F);
            this.XrTable1.Name = "XrTable1";
            this.XrTable1.Rows.AddRange(new XRTableRow[] { this.XrTableRow1 });
            this.XrTable1.SizeF = new System.Drawing.SizeF(375F, 20F);
            this.XrTableRow1.Cells.AddRange(new XRTableCell[] { this.STT, this.Ten_mon, this.So_hoc_trinh, this.TBCMH_Lan1, this.TBCMH_Lan2 });
            this.XrTableRow1.Name = "XrTableRow1";
            this.STT.Name = "STT";
            xrSummary1.Func = SummaryFunc.RecordNumber;
            xrSummary1.Running = SummaryRunning.Report;
            this.STT.Summary = xrSummary1;
            this.STT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.STT.Weight = 0.3D;
            this.Ten_mon.Name = "Ten_mon";
            this.Ten_mon.Weight = 1.7D;
            this.So_hoc_trinh.Name = "So_hoc_trinh";
            this.So_hoc_trinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.So_hoc_trinh.Weight = 0.5D;
            this.TBCMH_Lan1.Name = "TBCMH_Lan1";
            this.TBCMH_Lan1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.TBCMH_Lan1.Weight = 0.5D;
            this.TBCMH_Lan2.Name = "TBCMH_Lan2";
            this.TBCMH_Lan2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.TBCMH_Lan2.Weight = 0.5D;
            this.Bands.AddRange(new Band[] { this.Detail });
            this.Margins = new System.Drawing.Printing.Margins(0, 0, 0, 0);
            ((System.ComponentModel.ISupportInitialize)(this.XrTable1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }
    }
}
