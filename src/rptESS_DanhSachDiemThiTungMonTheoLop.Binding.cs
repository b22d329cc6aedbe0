/*
 * Binds the report's labels to columns of its data source and numbers the detail rows as they
 * print. binding() links each control's Text to a named column of whatever DataSource holds when
 * it runs, so the data source must be assigned before calling it. Detail_BeforePrint runs once per
 * printed detail row and writes a running count into STT, using the count field it shares across
 * rows.
 */
using DevExpress.XtraReports.UI;
namespace TorvoLor
{
    /// <summary>
    /// Summary description for rptESS_DanhSachDiemThiTungMonTheoLop.
    /// </summary>
    public partial class rptESS_DanhSachDiemThiTungMonTheoLop : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Passes this.DataSource as it is at call time, so assigning a new DataSource afterwards
        /// does not rebind these controls.
        /// </summary>
        public void binding() { 
            this.Ten_he.DataBindings.Add("Text", this.DataSource, "Ten_he");
            this.Ten_mon.DataBindings.Add("Text", this.DataSource, "Ten_mon");
            this.Chuyen_nganh.DataBindings.Add("Text", this.DataSource, "Chuyen_nganh");
            this.Ten_lop.DataBindings.Add("Text", this.DataSource, "Ten_lop");
            this.Lan_thi.DataBindings.Add("Text", this.DataSource, "Lan_thi");
            this.Hoc_ky.DataBindings.Add("Text", this.DataSource, "Hoc_ky");
            this.Nam_hoc.DataBindings.Add("Text", this.DataSource, "Nam_hoc");
            this.Tong9.DataBindings.Add("Text", this.DataSource, "Tong9");
            this.Tong98.DataBindings.Add("Text", this.DataSource, "Tong98");
            this.Tong87.DataBindings.Add("Text", this.DataSource, "Tong87");
            this.Tong76.DataBindings.Add("Text", this.DataSource, "Tong76");
            this.Tong65.DataBindings.Add("Text", this.DataSource, "Tong65");
            this.Tong5.DataBindings.Add("Text", this.DataSource, "Tong5");
            this.Ty_le9.DataBindings.Add("Text", this.DataSource, "Ty_le9");
            this.Ty_le98.DataBindings.Add("Text", this.DataSource, "Ty_le98");
            this.Ty_le87.DataBindings.Add("Text", this.DataSource, "Ty_le87");
            this.Ty_le76.DataBindings.Add("Text", this.DataSource, "Ty_le76");
            this.Ty_le65.DataBindings.Add("Text", this.DataSource, "Ty_le65");
            this.Ty_le5.DataBindings.Add("Text", this.DataSource, "Ty_le5");
            this.Tong90.DataBindings.Add("Text", this.DataSource, "Tong90");
            this.Tong980.DataBindings.Add("Text", this.DataSource, "Tong980");
            this.Tong870.DataBindings.Add("Text", this.DataSource, "Tong870");
            this.Tong760.DataBindings.Add("Text", this.DataSource, "Tong760");
            this.Tong650.DataBindings.Add("Text", this.DataSource, "Tong650");
            this.Tong50.DataBindings.Add("Text", this.DataSource, "Tong50");
            this.Ty_le90.DataBindings.Add("Text", this.DataSource, "Ty_le90");
            this.Ty_le980.DataBindings.Add("Text", this.DataSource, "Ty_le980");
            this.Ty_le870.DataBindings.Add("Text", this.DataSource, "Ty_le870");
            this.Ty_le760.DataBindings.Add("Text", this.DataSource, "Ty_le760");
            this.Ty_le650.DataBindings.Add("Text", this.DataSource, "Ty_le650");
            this.Ty_le50.DataBindings.Add("Text", this.DataSource, "Ty_le50");
            // Some control names differ from their column names: Ma_sinh_vien reads "Ma_sv" and
            // Ten_sinh_vien reads "Ho_ten".
            this.Ma_sinh_vien.DataBindings.Add("Text", this.DataSource, "Ma_sv");
            this.Ten_sinh_vien.DataBindings.Add("Text", this.DataSource, "Ho_ten");
            // The format string shows only the date part, so 5 March 2001 prints as 05/03/2001.
            this.Ngay_sinh.DataBindings.Add("Text", this.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}");
            this.Diem_thi.DataBindings.Add("Text", this.DataSource, "Diem_thi");
            this.TBCHP.DataBindings.Add("Text", this.DataSource, "TBCHP");
            // TBC shows column "TBCBP" with "n1", one decimal with group separators, so 1234.56
            // prints as 1,234.6 under en-US culture.
            this.TBC.DataBindings.Add("Text", this.DataSource, "TBCBP", "{0:n1}");
            this.Ghi_chu.DataBindings.Add("Text", this.DataSource, "Ghi_chu");
        }

        private void Detail_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            // count is never reset here, so numbering carries on from its current value; if it
            // starts at 0, the first row shows 1. The checked block throws OverflowException
            // instead of wrapping.
            this.count = checked(this.count + 1);
            this.STT.Text = this.count.ToString();
        }
    }
}
