/*
 * Lays out a DevExpress report with a class's per-student scores in one subject, plus footer
 * labels for counts and percentages per score band.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using DevExpress.XtraReports.UI;

namespace TorvoLor
{
	public partial class rptESS_DanhSachDiemThiTungMonTheoLop : DevExpress.XtraReports.UI.XtraReport
	{
		/// <summary>
		/// Builds every band and control, sets their layout and text, then adds the bands to the
		/// report between BeginInit and EndInit.
		/// </summary>
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			DevExpress.XtraReports.UI.XRSummary xrSummary1 = new DevExpress.XtraReports.UI.XRSummary();
			this.Detail = new DevExpress.XtraReports.UI.DetailBand();
			this.XrTable2 = new DevExpress.XtraReports.UI.XRTable();
			this.XrTableRow2 = new DevExpress.XtraReports.UI.XRTableRow();
			this.STT = new DevExpress.XtraReports.UI.XRTableCell();
			this.Ma_sinh_vien = new DevExpress.XtraReports.UI.XRTableCell();
			this.Ten_sinh_vien = new DevExpress.XtraReports.UI.XRTableCell();
			this.Ngay_sinh = new DevExpress.XtraReports.UI.XRTableCell();
			this.Kiem_tra_list = new DevExpress.XtraReports.UI.XRTableCell();
			this.TBC = new DevExpress.XtraReports.UI.XRTableCell();
			this.Diem_thi = new DevExpress.XtraReports.UI.XRTableCell();
			this.TBCHP = new DevExpress.XtraReports.UI.XRTableCell();
			this.Ghi_chu = new DevExpress.XtraReports.UI.XRTableCell();
			this.TopMargin = new DevExpress.XtraReports.UI.TopMarginBand();
			this.BottomMargin = new DevExpress.XtraReports.UI.BottomMarginBand();
			this.Tieu_de_chuc_danh1 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_noi_ky = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_nguoi_ky3 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_ngay_ky = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_nguoi_ky1 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_nguoi_ky4 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_chuc_danh4 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_chuc_danh3 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_nguoi_ky2 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_chuc_danh2 = new DevExpress.XtraReports.UI.XRLabel();
			this.ReportHeader = new DevExpress.XtraReports.UI.ReportHeaderBand();
			this.XrLabel16 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ten_he = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_ten_truong = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel18 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ten_lop = new DevExpress.XtraReports.UI.XRLabel();
			this.Ten_mon = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel12 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel17 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel13 = new DevExpress.XtraReports.UI.XRLabel();
			this.Lan_thi = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel11 = new DevExpress.XtraReports.UI.XRLabel();
			this.Nam_hoc = new DevExpress.XtraReports.UI.XRLabel();
			this.Hoc_ky = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel2 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel1 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de3 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLine2 = new DevExpress.XtraReports.UI.XRLine();
			this.Tieu_de1 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLine1 = new DevExpress.XtraReports.UI.XRLine();
			this.Chuyen_nganh = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de6 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel15 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de2 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de4 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de7 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de5 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tieu_de_ten_bo = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel9 = new DevExpress.XtraReports.UI.XRLabel();
			this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
			this.XrTable1 = new DevExpress.XtraReports.UI.XRTable();
			this.XrTableRow1 = new DevExpress.XtraReports.UI.XRTableRow();
			this.XrTableCell1 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrTableCell2 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrTableCell3 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrTableCell8 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrTableCell6 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrLabel6 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel4 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrTableCell7 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrTableCell4 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrTableCell5 = new DevExpress.XtraReports.UI.XRTableCell();
			this.XrLabel42 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong650 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel44 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong760 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel40 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le760 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel48 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le50 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel50 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le650 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel46 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong50 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel38 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le90 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel27 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong980 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel19 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong90 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel23 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong870 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel36 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le870 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel31 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le980 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel34 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel8 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le5 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel32 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong5 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel30 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le65 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel28 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong65 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel26 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le76 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel24 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong76 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel22 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le87 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel20 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong87 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel14 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le98 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel10 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong98 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel7 = new DevExpress.XtraReports.UI.XRLabel();
			this.Ty_le9 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel5 = new DevExpress.XtraReports.UI.XRLabel();
			this.Tong9 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel3 = new DevExpress.XtraReports.UI.XRLabel();
			this.ReportFooter = new DevExpress.XtraReports.UI.ReportFooterBand();
			this.XrLabel25 = new DevExpress.XtraReports.UI.XRLabel();
			this.XrLabel21 = new DevExpress.XtraReports.UI.XRLabel();
			((System.ComponentModel.ISupportInitialize)(this.XrTable2)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.XrTable1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
			//
			//Detail
			//
			this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {this.XrTable2});
			this.Detail.HeightF = 16f;
			this.Detail.Name = "Detail";
			this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100f);
			this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			//
			//XrTable2
			//
			this.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Right | DevExpress.XtraPrinting.BorderSide.Bottom;
			this.XrTable2.Font = new System.Drawing.Font("Times New Roman", 8f);
			this.XrTable2.LocationFloat = new DevExpress.Utils.PointFloat(0f, 0f);
			this.XrTable2.Name = "XrTable2";
			this.XrTable2.Rows.AddRange(new DevExpress.XtraReports.UI.XRTableRow[] {this.XrTableRow2});
			this.XrTable2.SizeF = new System.Drawing.SizeF(772.9999f, 16f);
			this.XrTable2.StylePriority.UseBorders = false;
			this.XrTable2.StylePriority.UseFont = false;
			this.XrTable2.StylePriority.UseTextAlignment = false;
			this.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//XrTableRow2
			//
			this.XrTableRow2.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {this.STT, this.Ma_sinh_vien, this.Ten_sinh_vien, this.Ngay_sinh, this.Kiem_tra_list, this.TBC, this.Diem_thi, this.TBCHP, this.Ghi_chu});
			this.XrTableRow2.Name = "XrTableRow2";
			this.XrTableRow2.Weight = 1;
			//
			//STT
			//
			this.STT.Font = new System.Drawing.Font("Times New Roman", 8f);
			this.STT.Name = "STT";
			this.STT.StylePriority.UseFont = false;
			this.STT.Text = "STT";
			this.STT.Weight = 0.28124998272775876;
			//
			//Ma_sinh_vien
			//
			this.Ma_sinh_vien.Name = "Ma_sinh_vien";
			this.Ma_sinh_vien.Text = "Mã sinh viên";
			this.Ma_sinh_vien.Weight = 0.90000010521261239;
			//
			//Ten_sinh_vien
			//
			this.Ten_sinh_vien.Name = "Ten_sinh_vien";
			this.Ten_sinh_vien.StylePriority.UseTextAlignment = false;
			this.Ten_sinh_vien.Text = "Họ và tên";
			this.Ten_sinh_vien.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Ten_sinh_vien.Weight = 1.6416669396338743;
			//
			//Ngay_sinh
			//
			this.Ngay_sinh.Name = "Ngay_sinh";
			this.Ngay_sinh.Text = "Ngay_sinh";
			this.Ngay_sinh.Weight = 0.72854192195859087;
			//
			//Kiem_tra_list
			//
			this.Kiem_tra_list.Font = new System.Drawing.Font("Times New Roman", 11f);
			this.Kiem_tra_list.Name = "Kiem_tra_list";
			this.Kiem_tra_list.StylePriority.UseFont = false;
			this.Kiem_tra_list.Weight = 2.0110424046930312;
			//
			//TBC
			//
			this.TBC.Name = "TBC";
			this.TBC.Text = "TBC";
			this.TBC.Weight = 0.52500186114140846;
			//
			//Diem_thi
			//
			this.Diem_thi.Name = "Diem_thi";
			this.Diem_thi.Text = "Diem_thi";
			this.Diem_thi.Weight = 0.55228945621476339;
			//
			//TBCHP
			//
			this.TBCHP.Name = "TBCHP";
			this.TBCHP.Text = "TBCHP";
			this.TBCHP.Weight = 0.59291506977407619;
			//
			//Ghi_chu
			//
			this.Ghi_chu.Name = "Ghi_chu";
			this.Ghi_chu.Text = "Ghi chú";
			this.Ghi_chu.Weight = 0.49729164829232311;
			//
			//TopMargin
			//
			this.TopMargin.HeightF = 17f;
			this.TopMargin.Name = "TopMargin";
			this.TopMargin.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100f);
			this.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			//
			//BottomMargin
			//
			this.BottomMargin.HeightF = 22f;
			this.BottomMargin.Name = "BottomMargin";
			this.BottomMargin.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100f);
			this.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			//
			//Tieu_de_chuc_danh1
			//
			this.Tieu_de_chuc_danh1.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_chuc_danh1.LocationFloat = new DevExpress.Utils.PointFloat(32.29173f, 191.5f);
			this.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1";
			this.Tieu_de_chuc_danh1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_chuc_danh1.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_chuc_danh1.StylePriority.UseFont = false;
			this.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = false;
			this.Tieu_de_chuc_danh1.Text = "Tieu_de_chuc_danh1";
			this.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//Tieu_de_noi_ky
			//
			this.Tieu_de_noi_ky.LocationFloat = new DevExpress.Utils.PointFloat(459.7918f, 168.5f);
			this.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky";
			this.Tieu_de_noi_ky.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_noi_ky.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.Tieu_de_noi_ky.StylePriority.UseTextAlignment = false;
			this.Tieu_de_noi_ky.Text = "Tieu_de_noi_ky";
			this.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tieu_de_nguoi_ky3
			//
			this.Tieu_de_nguoi_ky3.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_nguoi_ky3.LocationFloat = new DevExpress.Utils.PointFloat(532.2916f, 266.8334f);
			this.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3";
			this.Tieu_de_nguoi_ky3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_nguoi_ky3.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_nguoi_ky3.StylePriority.UseFont = false;
			this.Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = false;
			this.Tieu_de_nguoi_ky3.Text = "Tieu_de_nguoi_ky3";
			this.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//Tieu_de_ngay_ky
			//
			this.Tieu_de_ngay_ky.LocationFloat = new DevExpress.Utils.PointFloat(584.7919f, 168.5f);
			this.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky";
			this.Tieu_de_ngay_ky.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_ngay_ky.SizeF = new System.Drawing.SizeF(182.2292f, 22.99999f);
			this.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = false;
			this.Tieu_de_ngay_ky.Text = "Tieu_de_ngay_ky";
			this.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Tieu_de_nguoi_ky1
			//
			this.Tieu_de_nguoi_ky1.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_nguoi_ky1.LocationFloat = new DevExpress.Utils.PointFloat(32.29154f, 266.8334f);
			this.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1";
			this.Tieu_de_nguoi_ky1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_nguoi_ky1.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_nguoi_ky1.StylePriority.UseFont = false;
			this.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = false;
			this.Tieu_de_nguoi_ky1.Text = "Tieu_de_nguoi_ky1";
			this.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//Tieu_de_nguoi_ky4
			//
			this.Tieu_de_nguoi_ky4.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_nguoi_ky4.LocationFloat = new DevExpress.Utils.PointFloat(532.2916f, 266.8334f);
			this.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4";
			this.Tieu_de_nguoi_ky4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_nguoi_ky4.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_nguoi_ky4.StylePriority.UseFont = false;
			this.Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = false;
			this.Tieu_de_nguoi_ky4.Text = "Tieu_de_nguoi_ky4";
			this.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.Tieu_de_nguoi_ky4.Visible = false;
			//
			//Tieu_de_chuc_danh4
			//
			this.Tieu_de_chuc_danh4.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_chuc_danh4.LocationFloat = new DevExpress.Utils.PointFloat(532.2917f, 191.5f);
			this.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4";
			this.Tieu_de_chuc_danh4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_chuc_danh4.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_chuc_danh4.StylePriority.UseFont = false;
			this.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = false;
			this.Tieu_de_chuc_danh4.Text = "Tieu_de_chuc_danh4";
			this.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.Tieu_de_chuc_danh4.Visible = false;
			//
			//Tieu_de_chuc_danh3
			//
			this.Tieu_de_chuc_danh3.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_chuc_danh3.LocationFloat = new DevExpress.Utils.PointFloat(532.2917f, 191.5f);
			this.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3";
			this.Tieu_de_chuc_danh3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_chuc_danh3.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_chuc_danh3.StylePriority.UseFont = false;
			this.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = false;
			this.Tieu_de_chuc_danh3.Text = "Tieu_de_chuc_danh3";
			this.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//Tieu_de_nguoi_ky2
			//
			this.Tieu_de_nguoi_ky2.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_nguoi_ky2.LocationFloat = new DevExpress.Utils.PointFloat(282.2915f, 266.8334f);
			this.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2";
			this.Tieu_de_nguoi_ky2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_nguoi_ky2.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_nguoi_ky2.StylePriority.UseFont = false;
			this.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = false;
			this.Tieu_de_nguoi_ky2.Text = "Tieu_de_nguoi_ky2";
			this.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.Tieu_de_nguoi_ky2.Visible = false;
			//
			//Tieu_de_chuc_danh2
			//
			this.Tieu_de_chuc_danh2.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_chuc_danh2.LocationFloat = new DevExpress.Utils.PointFloat(282.2917f, 191.5f);
			this.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2";
			this.Tieu_de_chuc_danh2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_chuc_danh2.SizeF = new System.Drawing.SizeF(208.2708f, 22.99999f);
			this.Tieu_de_chuc_danh2.StylePriority.UseFont = false;
			this.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = false;
			this.Tieu_de_chuc_danh2.Text = "Tieu_de_chuc_danh2";
			this.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.Tieu_de_chuc_danh2.Visible = false;
			//
			//ReportHeader
			//
			this.ReportHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {this.XrLabel16, this.Ten_he, this.Tieu_de_ten_truong, this.XrLabel18, this.Ten_lop, this.Ten_mon, this.XrLabel12, this.XrLabel17, this.XrLabel13, this.Lan_thi, this.XrLabel11, this.Nam_hoc, this.Hoc_ky, this.XrLabel2, this.XrLabel1, this.Tieu_de3, this.XrLine2, this.Tieu_de1, this.XrLine1, this.Chuyen_nganh, this.Tieu_de6, this.XrLabel15, this.Tieu_de2, this.Tieu_de4, this.Tieu_de7, this.Tieu_de5, this.Tieu_de_ten_bo, this.XrLabel9});
			this.ReportHeader.HeightF = 135f;
			this.ReportHeader.Name = "ReportHeader";
			//
			//XrLabel16
			//
			this.XrLabel16.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel16.LocationFloat = new DevExpress.Utils.PointFloat(346.9795f, 82.50006f);
			this.XrLabel16.Name = "XrLabel16";
			this.XrLabel16.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel16.SizeF = new System.Drawing.SizeF(37.89551f, 20f);
			this.XrLabel16.StylePriority.UseFont = false;
			this.XrLabel16.StylePriority.UseTextAlignment = false;
			this.XrLabel16.Text = "Hệ:";
			this.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Ten_he
			//
			this.Ten_he.AutoWidth = true;
			this.Ten_he.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Ten_he.LocationFloat = new DevExpress.Utils.PointFloat(384.875f, 82.50008f);
			this.Ten_he.Name = "Ten_he";
			this.Ten_he.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ten_he.SizeF = new System.Drawing.SizeF(238.0626f, 20f);
			this.Ten_he.StylePriority.UseFont = false;
			this.Ten_he.StylePriority.UseTextAlignment = false;
			this.Ten_he.Text = "Ten_he";
			this.Ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Tieu_de_ten_truong
			//
			this.Tieu_de_ten_truong.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de_ten_truong.LocationFloat = new DevExpress.Utils.PointFloat(0.7292099f, 10.00001f);
			this.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong";
			this.Tieu_de_ten_truong.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_ten_truong.SizeF = new System.Drawing.SizeF(378.2709f, 20f);
			this.Tieu_de_ten_truong.StylePriority.UseFont = false;
			this.Tieu_de_ten_truong.StylePriority.UseTextAlignment = false;
			this.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//XrLabel18
			//
			this.XrLabel18.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel18.LocationFloat = new DevExpress.Utils.PointFloat(622.9376f, 82.50008f);
			this.XrLabel18.Name = "XrLabel18";
			this.XrLabel18.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel18.SizeF = new System.Drawing.SizeF(41.04166f, 20f);
			this.XrLabel18.StylePriority.UseFont = false;
			this.XrLabel18.StylePriority.UseTextAlignment = false;
			this.XrLabel18.Text = "Lớp:";
			this.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Ten_lop
			//
			this.Ten_lop.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Ten_lop.LocationFloat = new DevExpress.Utils.PointFloat(663.9793f, 82.50008f);
			this.Ten_lop.Name = "Ten_lop";
			this.Ten_lop.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ten_lop.SizeF = new System.Drawing.SizeF(99.85337f, 20f);
			this.Ten_lop.StylePriority.UseFont = false;
			this.Ten_lop.StylePriority.UseTextAlignment = false;
			this.Ten_lop.Text = "Ten_lop";
			this.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Ten_mon
			//
			this.Ten_mon.AutoWidth = true;
			this.Ten_mon.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Ten_mon.LocationFloat = new DevExpress.Utils.PointFloat(388.7918f, 42.50005f);
			this.Ten_mon.Name = "Ten_mon";
			this.Ten_mon.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ten_mon.SizeF = new System.Drawing.SizeF(384.2081f, 20f);
			this.Ten_mon.StylePriority.UseFont = false;
			this.Ten_mon.StylePriority.UseTextAlignment = false;
			this.Ten_mon.Text = "Ten_mon";
			this.Ten_mon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel12
			//
			this.XrLabel12.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel12.LocationFloat = new DevExpress.Utils.PointFloat(346.875f, 42.50005f);
			this.XrLabel12.Name = "XrLabel12";
			this.XrLabel12.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel12.SizeF = new System.Drawing.SizeF(41.91684f, 20f);
			this.XrLabel12.StylePriority.UseFont = false;
			this.XrLabel12.StylePriority.UseTextAlignment = false;
			this.XrLabel12.Text = "Môn:";
			this.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel17
			//
			this.XrLabel17.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel17.LocationFloat = new DevExpress.Utils.PointFloat(546.4378f, 102.5001f);
			this.XrLabel17.Name = "XrLabel17";
			this.XrLabel17.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel17.SizeF = new System.Drawing.SizeF(77.08334f, 20f);
			this.XrLabel17.StylePriority.UseFont = false;
			this.XrLabel17.StylePriority.UseTextAlignment = false;
			this.XrLabel17.Text = "Năm học:";
			this.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel13
			//
			this.XrLabel13.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel13.LocationFloat = new DevExpress.Utils.PointFloat(444.4167f, 102.5001f);
			this.XrLabel13.Name = "XrLabel13";
			this.XrLabel13.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel13.SizeF = new System.Drawing.SizeF(63.54175f, 20f);
			this.XrLabel13.StylePriority.UseFont = false;
			this.XrLabel13.StylePriority.UseTextAlignment = false;
			this.XrLabel13.Text = "Học kỳ:";
			this.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Lan_thi
			//
			this.Lan_thi.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Lan_thi.LocationFloat = new DevExpress.Utils.PointFloat(410.7714f, 102.5001f);
			this.Lan_thi.Name = "Lan_thi";
			this.Lan_thi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Lan_thi.SizeF = new System.Drawing.SizeF(33.64539f, 20f);
			this.Lan_thi.StylePriority.UseFont = false;
			this.Lan_thi.StylePriority.UseTextAlignment = false;
			this.Lan_thi.Text = "Lan_thi";
			this.Lan_thi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel11
			//
			this.XrLabel11.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel11.LocationFloat = new DevExpress.Utils.PointFloat(346.9795f, 102.5001f);
			this.XrLabel11.Name = "XrLabel11";
			this.XrLabel11.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel11.SizeF = new System.Drawing.SizeF(63.79184f, 20f);
			this.XrLabel11.StylePriority.UseFont = false;
			this.XrLabel11.StylePriority.UseTextAlignment = false;
			this.XrLabel11.Text = "Lần thi:";
			this.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Nam_hoc
			//
			this.Nam_hoc.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Nam_hoc.LocationFloat = new DevExpress.Utils.PointFloat(623.5211f, 102.5001f);
			this.Nam_hoc.Name = "Nam_hoc";
			this.Nam_hoc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Nam_hoc.SizeF = new System.Drawing.SizeF(86.24933f, 20f);
			this.Nam_hoc.StylePriority.UseFont = false;
			this.Nam_hoc.StylePriority.UseTextAlignment = false;
			this.Nam_hoc.Text = "Nam_hoc";
			this.Nam_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Hoc_ky
			//
			this.Hoc_ky.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Hoc_ky.LocationFloat = new DevExpress.Utils.PointFloat(507.9585f, 102.5001f);
			this.Hoc_ky.Name = "Hoc_ky";
			this.Hoc_ky.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Hoc_ky.SizeF = new System.Drawing.SizeF(38.47931f, 20f);
			this.Hoc_ky.StylePriority.UseFont = false;
			this.Hoc_ky.StylePriority.UseTextAlignment = false;
			this.Hoc_ky.Text = "Hoc_ky";
			this.Hoc_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel2
			//
			this.XrLabel2.Font = new System.Drawing.Font("Times New Roman", 11f);
			this.XrLabel2.LocationFloat = new DevExpress.Utils.PointFloat(325f, 10.00001f);
			this.XrLabel2.Name = "XrLabel2";
			this.XrLabel2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel2.SizeF = new System.Drawing.SizeF(59.87503f, 23f);
			this.XrLabel2.StylePriority.UseFont = false;
			this.XrLabel2.StylePriority.UseTextAlignment = false;
			this.XrLabel2.Text = "ĐỘC LẬP - TỰ DO - HẠNH PHÚC";
			this.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.XrLabel2.Visible = false;
			//
			//XrLabel1
			//
			this.XrLabel1.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel1.LocationFloat = new DevExpress.Utils.PointFloat(325f, 10.00001f);
			this.XrLabel1.Name = "XrLabel1";
			this.XrLabel1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel1.SizeF = new System.Drawing.SizeF(59.87503f, 23f);
			this.XrLabel1.StylePriority.UseFont = false;
			this.XrLabel1.StylePriority.UseTextAlignment = false;
			this.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM";
			this.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.XrLabel1.Visible = false;
			//
			//Tieu_de3
			//
			this.Tieu_de3.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de3.LocationFloat = new DevExpress.Utils.PointFloat(300f, 10.00001f);
			this.Tieu_de3.Name = "Tieu_de3";
			this.Tieu_de3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de3.SizeF = new System.Drawing.SizeF(80.14581f, 22.99998f);
			this.Tieu_de3.StylePriority.UseFont = false;
			this.Tieu_de3.StylePriority.UseTextAlignment = false;
			this.Tieu_de3.Text = "Tieu_de3";
			this.Tieu_de3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Tieu_de3.Visible = false;
			//
			//XrLine2
			//
			this.XrLine2.LocationFloat = new DevExpress.Utils.PointFloat(88.54166f, 55.00004f);
			this.XrLine2.Name = "XrLine2";
			this.XrLine2.SizeF = new System.Drawing.SizeF(202.646f, 7.500031f);
			//
			//Tieu_de1
			//
			this.Tieu_de1.Font = new System.Drawing.Font("Times New Roman", 12f, System.Drawing.FontStyle.Bold);
			this.Tieu_de1.LocationFloat = new DevExpress.Utils.PointFloat(387.5f, 10.00001f);
			this.Tieu_de1.Name = "Tieu_de1";
			this.Tieu_de1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de1.SizeF = new System.Drawing.SizeF(358.6874f, 23f);
			this.Tieu_de1.StylePriority.UseFont = false;
			this.Tieu_de1.StylePriority.UseTextAlignment = false;
			this.Tieu_de1.Text = "Tieu_de1";
			this.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//XrLine1
			//
			this.XrLine1.LocationFloat = new DevExpress.Utils.PointFloat(325f, 10.00001f);
			this.XrLine1.Name = "XrLine1";
			this.XrLine1.SizeF = new System.Drawing.SizeF(59.87503f, 23f);
			this.XrLine1.Visible = false;
			//
			//Chuyen_nganh
			//
			this.Chuyen_nganh.AutoWidth = true;
			this.Chuyen_nganh.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Chuyen_nganh.LocationFloat = new DevExpress.Utils.PointFloat(459.7917f, 62.50006f);
			this.Chuyen_nganh.Name = "Chuyen_nganh";
			this.Chuyen_nganh.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Chuyen_nganh.SizeF = new System.Drawing.SizeF(313.2083f, 20f);
			this.Chuyen_nganh.StylePriority.UseFont = false;
			this.Chuyen_nganh.StylePriority.UseTextAlignment = false;
			xrSummary1.FormatString = "{0:dd/MM/yyyy}";
			xrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom;
			this.Chuyen_nganh.Summary = xrSummary1;
			this.Chuyen_nganh.Text = "Chuyen_nganh";
			this.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Chuyen_nganh.XlsxFormatString = "";
			//
			//Tieu_de6
			//
			this.Tieu_de6.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de6.LocationFloat = new DevExpress.Utils.PointFloat(300f, 10.00001f);
			this.Tieu_de6.Name = "Tieu_de6";
			this.Tieu_de6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de6.SizeF = new System.Drawing.SizeF(80.14581f, 22.99998f);
			this.Tieu_de6.StylePriority.UseFont = false;
			this.Tieu_de6.StylePriority.UseTextAlignment = false;
			this.Tieu_de6.Text = "Tieu_de6";
			this.Tieu_de6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Tieu_de6.Visible = false;
			//
			//XrLabel15
			//
			this.XrLabel15.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel15.LocationFloat = new DevExpress.Utils.PointFloat(346.875f, 62.50006f);
			this.XrLabel15.Name = "XrLabel15";
			this.XrLabel15.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel15.SizeF = new System.Drawing.SizeF(112.9167f, 20f);
			this.XrLabel15.StylePriority.UseFont = false;
			this.XrLabel15.StylePriority.UseTextAlignment = false;
			this.XrLabel15.Text = "Chuyên ngành:";
			this.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Tieu_de2
			//
			this.Tieu_de2.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de2.LocationFloat = new DevExpress.Utils.PointFloat(300f, 10.00001f);
			this.Tieu_de2.Name = "Tieu_de2";
			this.Tieu_de2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de2.SizeF = new System.Drawing.SizeF(80.14581f, 22.99998f);
			this.Tieu_de2.StylePriority.UseFont = false;
			this.Tieu_de2.StylePriority.UseTextAlignment = false;
			this.Tieu_de2.Text = "Tieu_de2";
			this.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Tieu_de2.Visible = false;
			//
			//Tieu_de4
			//
			this.Tieu_de4.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de4.LocationFloat = new DevExpress.Utils.PointFloat(300f, 10.00001f);
			this.Tieu_de4.Name = "Tieu_de4";
			this.Tieu_de4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de4.SizeF = new System.Drawing.SizeF(80.14581f, 23f);
			this.Tieu_de4.StylePriority.UseFont = false;
			this.Tieu_de4.StylePriority.UseTextAlignment = false;
			this.Tieu_de4.Text = "Tieu_de4";
			this.Tieu_de4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Tieu_de4.Visible = false;
			//
			//Tieu_de7
			//
			this.Tieu_de7.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de7.LocationFloat = new DevExpress.Utils.PointFloat(300f, 10.00001f);
			this.Tieu_de7.Name = "Tieu_de7";
			this.Tieu_de7.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de7.SizeF = new System.Drawing.SizeF(80.14581f, 22.99998f);
			this.Tieu_de7.StylePriority.UseFont = false;
			this.Tieu_de7.StylePriority.UseTextAlignment = false;
			this.Tieu_de7.Text = "Tieu_de7";
			this.Tieu_de7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Tieu_de7.Visible = false;
			//
			//Tieu_de5
			//
			this.Tieu_de5.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.Tieu_de5.LocationFloat = new DevExpress.Utils.PointFloat(300f, 10.00001f);
			this.Tieu_de5.Name = "Tieu_de5";
			this.Tieu_de5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de5.SizeF = new System.Drawing.SizeF(80.14581f, 23f);
			this.Tieu_de5.StylePriority.UseFont = false;
			this.Tieu_de5.StylePriority.UseTextAlignment = false;
			this.Tieu_de5.Text = "Tieu_de5";
			this.Tieu_de5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			this.Tieu_de5.Visible = false;
			//
			//Tieu_de_ten_bo
			//
			this.Tieu_de_ten_bo.Font = new System.Drawing.Font("Times New Roman", 11f);
			this.Tieu_de_ten_bo.LocationFloat = new DevExpress.Utils.PointFloat(0f, 10.00001f);
			this.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo";
			this.Tieu_de_ten_bo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tieu_de_ten_bo.SizeF = new System.Drawing.SizeF(378.2709f, 23f);
			this.Tieu_de_ten_bo.StylePriority.UseFont = false;
			this.Tieu_de_ten_bo.StylePriority.UseTextAlignment = false;
			this.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.Tieu_de_ten_bo.Visible = false;
			//
			//XrLabel9
			//
			this.XrLabel9.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrLabel9.LocationFloat = new DevExpress.Utils.PointFloat(59.77091f, 35.00004f);
			this.XrLabel9.Name = "XrLabel9";
			this.XrLabel9.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel9.SizeF = new System.Drawing.SizeF(260.1875f, 20f);
			this.XrLabel9.StylePriority.UseFont = false;
			this.XrLabel9.StylePriority.UseTextAlignment = false;
			this.XrLabel9.Text = "PHÒNG ĐÀO TẠO VÀ NCKH";
			this.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//PageHeader
			//
			this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {this.XrTable1});
			this.PageHeader.HeightF = 68f;
			this.PageHeader.Name = "PageHeader";
			//
			//XrTable1
			//
			this.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All;
			this.XrTable1.Font = new System.Drawing.Font("Times New Roman", 11f, System.Drawing.FontStyle.Bold);
			this.XrTable1.LocationFloat = new DevExpress.Utils.PointFloat(0f, 0f);
			this.XrTable1.Name = "XrTable1";
			this.XrTable1.Rows.AddRange(new DevExpress.XtraReports.UI.XRTableRow[] {this.XrTableRow1});
			this.XrTable1.SizeF = new System.Drawing.SizeF(772.9999f, 68f);
			this.XrTable1.StylePriority.UseBorders = false;
			this.XrTable1.StylePriority.UseFont = false;
			this.XrTable1.StylePriority.UseTextAlignment = false;
			this.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//XrTableRow1
			//
			this.XrTableRow1.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {this.XrTableCell1, this.XrTableCell2, this.XrTableCell3, this.XrTableCell8, this.XrTableCell6, this.XrTableCell7, this.XrTableCell4, this.XrTableCell5});
			this.XrTableRow1.Name = "XrTableRow1";
			this.XrTableRow1.Weight = 1;
			//
			//XrTableCell1
			//
			this.XrTableCell1.Name = "XrTableCell1";
			this.XrTableCell1.Text = "TT";
			this.XrTableCell1.Weight = 0.28124998272775876;
			//
			//XrTableCell2
			//
			this.XrTableCell2.Name = "XrTableCell2";
			this.XrTableCell2.Text = "Mã SV";
			this.XrTableCell2.Weight = 0.90000010521261234;
			//
			//XrTableCell3
			//
			this.XrTableCell3.Name = "XrTableCell3";
			this.XrTableCell3.Text = "Họ và tên";
			this.XrTableCell3.Weight = 1.6416669396338743;
			//
			//XrTableCell8
			//
			this.XrTableCell8.Name = "XrTableCell8";
			this.XrTableCell8.Text = "Ngày sinh";
			this.XrTableCell8.Weight = 0.72854163017287187;
			//
			//XrTableCell6
			//
			this.XrTableCell6.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {this.XrLabel6, this.XrLabel4});
			this.XrTableCell6.Font = new System.Drawing.Font("Times New Roman", 10f, System.Drawing.FontStyle.Bold);
			this.XrTableCell6.Name = "XrTableCell6";
			this.XrTableCell6.StylePriority.UseFont = false;
			this.XrTableCell6.Weight = 2.5360442142973769;
			//
			//XrLabel6
			//
			this.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None;
			this.XrLabel6.Font = new System.Drawing.Font("Times New Roman", 9f, System.Drawing.FontStyle.Bold);
			this.XrLabel6.LocationFloat = new DevExpress.Utils.PointFloat(201.1043f, 22.99995f);
			this.XrLabel6.Name = "XrLabel6";
			this.XrLabel6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel6.SizeF = new System.Drawing.SizeF(52.50012f, 45.00005f);
			this.XrLabel6.StylePriority.UseBorders = false;
			this.XrLabel6.StylePriority.UseFont = false;
			this.XrLabel6.Text = "TBKT(20%)";
			//
			//XrLabel4
			//
			this.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Top | DevExpress.XtraPrinting.BorderSide.Right | DevExpress.XtraPrinting.BorderSide.Bottom;
			this.XrLabel4.LocationFloat = new DevExpress.Utils.PointFloat(0f, 0f);
			this.XrLabel4.Name = "XrLabel4";
			this.XrLabel4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96f);
			this.XrLabel4.SizeF = new System.Drawing.SizeF(253.6045f, 23.00002f);
			this.XrLabel4.StylePriority.UseBorders = false;
			this.XrLabel4.Text = "Điểm thành phần";
			//
			//XrTableCell7
			//
			this.XrTableCell7.Font = new System.Drawing.Font("Times New Roman", 9f, System.Drawing.FontStyle.Bold);
			this.XrTableCell7.Name = "XrTableCell7";
			this.XrTableCell7.StylePriority.UseFont = false;
			this.XrTableCell7.Text = "Điểm thi(60%)";
			this.XrTableCell7.Weight = 0.55229010471334972;
			//
			//XrTableCell4
			//
			this.XrTableCell4.Name = "XrTableCell4";
			this.XrTableCell4.Text = "Điểm \r\nTBCHP\r\n";
			this.XrTableCell4.Weight = 0.59291506977407619;
			//
			//XrTableCell5
			//
			this.XrTableCell5.Name = "XrTableCell5";
			this.XrTableCell5.Text = "Ghi chú";
			this.XrTableCell5.Weight = 0.49729134311651784;
			//
			//XrLabel42
			//
			this.XrLabel42.LocationFloat = new DevExpress.Utils.PointFloat(415.7715f, 115f);
			this.XrLabel42.Name = "XrLabel42";
			this.XrLabel42.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel42.SizeF = new System.Drawing.SizeF(163.7494f, 22.99999f);
			this.XrLabel42.StylePriority.UseTextAlignment = false;
			this.XrLabel42.Text = "6.0 > Điểm TB   >=5.0:";
			this.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong650
			//
			this.Tong650.LocationFloat = new DevExpress.Utils.PointFloat(584.7917f, 114.9999f);
			this.Tong650.Name = "Tong650";
			this.Tong650.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong650.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong650.StylePriority.UseTextAlignment = false;
			this.Tong650.Text = "Tong650";
			this.Tong650.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel44
			//
			this.XrLabel44.LocationFloat = new DevExpress.Utils.PointFloat(647.2917f, 114.9999f);
			this.XrLabel44.Name = "XrLabel44";
			this.XrLabel44.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel44.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel44.StylePriority.UseTextAlignment = false;
			this.XrLabel44.Text = "Tỷ lệ %:";
			this.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong760
			//
			this.Tong760.LocationFloat = new DevExpress.Utils.PointFloat(584.7917f, 91.99995f);
			this.Tong760.Name = "Tong760";
			this.Tong760.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong760.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong760.StylePriority.UseTextAlignment = false;
			this.Tong760.Text = "Tong760";
			this.Tong760.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel40
			//
			this.XrLabel40.LocationFloat = new DevExpress.Utils.PointFloat(647.2917f, 91.99995f);
			this.XrLabel40.Name = "XrLabel40";
			this.XrLabel40.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel40.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel40.StylePriority.UseTextAlignment = false;
			this.XrLabel40.Text = "Tỷ lệ %:";
			this.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le760
			//
			this.Ty_le760.LocationFloat = new DevExpress.Utils.PointFloat(702.4374f, 91.99995f);
			this.Ty_le760.Name = "Ty_le760";
			this.Ty_le760.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le760.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le760.StylePriority.UseTextAlignment = false;
			this.Ty_le760.Text = "Ty_le760";
			this.Ty_le760.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel48
			//
			this.XrLabel48.LocationFloat = new DevExpress.Utils.PointFloat(647.2917f, 137.9999f);
			this.XrLabel48.Name = "XrLabel48";
			this.XrLabel48.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel48.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel48.StylePriority.UseTextAlignment = false;
			this.XrLabel48.Text = "Tỷ lệ %:";
			this.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le50
			//
			this.Ty_le50.LocationFloat = new DevExpress.Utils.PointFloat(702.4374f, 137.9999f);
			this.Ty_le50.Name = "Ty_le50";
			this.Ty_le50.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le50.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le50.StylePriority.UseTextAlignment = false;
			this.Ty_le50.Text = "Ty_le50";
			this.Ty_le50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel50
			//
			this.XrLabel50.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.XrLabel50.LocationFloat = new DevExpress.Utils.PointFloat(459.7917f, 0f);
			this.XrLabel50.Name = "XrLabel50";
			this.XrLabel50.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel50.SizeF = new System.Drawing.SizeF(254.9788f, 22.99999f);
			this.XrLabel50.StylePriority.UseFont = false;
			this.XrLabel50.StylePriority.UseTextAlignment = false;
			this.XrLabel50.Text = "Thống kê theo điểm TBCHP lần 1";
			this.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Ty_le650
			//
			this.Ty_le650.LocationFloat = new DevExpress.Utils.PointFloat(702.4374f, 114.9999f);
			this.Ty_le650.Name = "Ty_le650";
			this.Ty_le650.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le650.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le650.StylePriority.UseTextAlignment = false;
			this.Ty_le650.Text = "Ty_le650";
			this.Ty_le650.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel46
			//
			this.XrLabel46.LocationFloat = new DevExpress.Utils.PointFloat(415.7715f, 137.9999f);
			this.XrLabel46.Name = "XrLabel46";
			this.XrLabel46.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel46.SizeF = new System.Drawing.SizeF(163.7494f, 22.99999f);
			this.XrLabel46.StylePriority.UseTextAlignment = false;
			this.XrLabel46.Text = "Điểm TBCP        < 5:  ";
			this.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong50
			//
			this.Tong50.LocationFloat = new DevExpress.Utils.PointFloat(584.7917f, 137.9999f);
			this.Tong50.Name = "Tong50";
			this.Tong50.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong50.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong50.StylePriority.UseTextAlignment = false;
			this.Tong50.Text = "Tong50";
			this.Tong50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel38
			//
			this.XrLabel38.LocationFloat = new DevExpress.Utils.PointFloat(415.7715f, 91.99995f);
			this.XrLabel38.Name = "XrLabel38";
			this.XrLabel38.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel38.SizeF = new System.Drawing.SizeF(163.7494f, 22.99999f);
			this.XrLabel38.StylePriority.UseTextAlignment = false;
			this.XrLabel38.Text = "7.0 > Điểm TBK>=6.0:";
			this.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le90
			//
			this.Ty_le90.LocationFloat = new DevExpress.Utils.PointFloat(702.4374f, 22.99999f);
			this.Ty_le90.Name = "Ty_le90";
			this.Ty_le90.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le90.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le90.StylePriority.UseTextAlignment = false;
			this.Ty_le90.Text = "Ty_le90";
			this.Ty_le90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel27
			//
			this.XrLabel27.LocationFloat = new DevExpress.Utils.PointFloat(415.7715f, 45.99997f);
			this.XrLabel27.Name = "XrLabel27";
			this.XrLabel27.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel27.SizeF = new System.Drawing.SizeF(163.7494f, 22.99999f);
			this.XrLabel27.StylePriority.UseTextAlignment = false;
			this.XrLabel27.Text = "9.0 > Điểm giỏi  >=8.0:";
			this.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong980
			//
			this.Tong980.LocationFloat = new DevExpress.Utils.PointFloat(584.7917f, 45.99997f);
			this.Tong980.Name = "Tong980";
			this.Tong980.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong980.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong980.StylePriority.UseTextAlignment = false;
			this.Tong980.Text = "Tong980";
			this.Tong980.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel19
			//
			this.XrLabel19.LocationFloat = new DevExpress.Utils.PointFloat(415.7715f, 22.99999f);
			this.XrLabel19.Name = "XrLabel19";
			this.XrLabel19.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel19.SizeF = new System.Drawing.SizeF(163.7494f, 22.99999f);
			this.XrLabel19.StylePriority.UseTextAlignment = false;
			this.XrLabel19.Text = "Điểm xuất sắc     >=9.0:";
			this.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong90
			//
			this.Tong90.LocationFloat = new DevExpress.Utils.PointFloat(584.7917f, 22.99999f);
			this.Tong90.Name = "Tong90";
			this.Tong90.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong90.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong90.StylePriority.UseTextAlignment = false;
			this.Tong90.Text = "Tong90";
			this.Tong90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel23
			//
			this.XrLabel23.LocationFloat = new DevExpress.Utils.PointFloat(647.2917f, 22.99999f);
			this.XrLabel23.Name = "XrLabel23";
			this.XrLabel23.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel23.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel23.StylePriority.UseTextAlignment = false;
			this.XrLabel23.Text = "Tỷ lệ %:";
			this.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong870
			//
			this.Tong870.LocationFloat = new DevExpress.Utils.PointFloat(584.7917f, 68.99995f);
			this.Tong870.Name = "Tong870";
			this.Tong870.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong870.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong870.StylePriority.UseTextAlignment = false;
			this.Tong870.Text = "Tong870";
			this.Tong870.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel36
			//
			this.XrLabel36.LocationFloat = new DevExpress.Utils.PointFloat(647.2917f, 68.99995f);
			this.XrLabel36.Name = "XrLabel36";
			this.XrLabel36.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel36.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel36.StylePriority.UseTextAlignment = false;
			this.XrLabel36.Text = "Tỷ lệ %:";
			this.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le870
			//
			this.Ty_le870.LocationFloat = new DevExpress.Utils.PointFloat(702.4374f, 68.99995f);
			this.Ty_le870.Name = "Ty_le870";
			this.Ty_le870.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le870.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le870.StylePriority.UseTextAlignment = false;
			this.Ty_le870.Text = "Ty_le870";
			this.Ty_le870.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel31
			//
			this.XrLabel31.LocationFloat = new DevExpress.Utils.PointFloat(647.2917f, 45.99997f);
			this.XrLabel31.Name = "XrLabel31";
			this.XrLabel31.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel31.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel31.StylePriority.UseTextAlignment = false;
			this.XrLabel31.Text = "Tỷ lệ %:";
			this.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le980
			//
			this.Ty_le980.LocationFloat = new DevExpress.Utils.PointFloat(702.4374f, 45.99997f);
			this.Ty_le980.Name = "Ty_le980";
			this.Ty_le980.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le980.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le980.StylePriority.UseTextAlignment = false;
			this.Ty_le980.Text = "Ty_le980";
			this.Ty_le980.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel34
			//
			this.XrLabel34.LocationFloat = new DevExpress.Utils.PointFloat(415.7715f, 68.99995f);
			this.XrLabel34.Name = "XrLabel34";
			this.XrLabel34.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel34.SizeF = new System.Drawing.SizeF(163.7494f, 22.99999f);
			this.XrLabel34.StylePriority.UseTextAlignment = false;
			this.XrLabel34.Text = "8.0 > Điểm khá  >=7.0:";
			this.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//XrLabel8
			//
			this.XrLabel8.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Bold);
			this.XrLabel8.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 0f);
			this.XrLabel8.Name = "XrLabel8";
			this.XrLabel8.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel8.SizeF = new System.Drawing.SizeF(184.1037f, 22.99999f);
			this.XrLabel8.StylePriority.UseFont = false;
			this.XrLabel8.StylePriority.UseTextAlignment = false;
			this.XrLabel8.Text = "Thống kê theo điểm thi lần 1";
			this.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//Ty_le5
			//
			this.Ty_le5.LocationFloat = new DevExpress.Utils.PointFloat(260.562f, 137.9999f);
			this.Ty_le5.Name = "Ty_le5";
			this.Ty_le5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le5.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le5.StylePriority.UseTextAlignment = false;
			this.Ty_le5.Text = "Ty_le5";
			this.Ty_le5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel32
			//
			this.XrLabel32.LocationFloat = new DevExpress.Utils.PointFloat(199.1037f, 137.9999f);
			this.XrLabel32.Name = "XrLabel32";
			this.XrLabel32.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel32.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel32.StylePriority.UseTextAlignment = false;
			this.XrLabel32.Text = "Tỷ lệ %:";
			this.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong5
			//
			this.Tong5.LocationFloat = new DevExpress.Utils.PointFloat(140.0001f, 137.9999f);
			this.Tong5.Name = "Tong5";
			this.Tong5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong5.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong5.StylePriority.UseTextAlignment = false;
			this.Tong5.Text = "Tong5";
			this.Tong5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel30
			//
			this.XrLabel30.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 137.9999f);
			this.XrLabel30.Name = "XrLabel30";
			this.XrLabel30.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel30.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.XrLabel30.StylePriority.UseTextAlignment = false;
			this.XrLabel30.Text = "Điểm thi         < 5:  ";
			this.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le65
			//
			this.Ty_le65.LocationFloat = new DevExpress.Utils.PointFloat(260.562f, 114.9999f);
			this.Ty_le65.Name = "Ty_le65";
			this.Ty_le65.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le65.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le65.StylePriority.UseTextAlignment = false;
			this.Ty_le65.Text = "Ty_le65";
			this.Ty_le65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel28
			//
			this.XrLabel28.LocationFloat = new DevExpress.Utils.PointFloat(199.1037f, 114.9999f);
			this.XrLabel28.Name = "XrLabel28";
			this.XrLabel28.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel28.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel28.StylePriority.UseTextAlignment = false;
			this.XrLabel28.Text = "Tỷ lệ %:";
			this.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong65
			//
			this.Tong65.LocationFloat = new DevExpress.Utils.PointFloat(140.0001f, 114.9999f);
			this.Tong65.Name = "Tong65";
			this.Tong65.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong65.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong65.StylePriority.UseTextAlignment = false;
			this.Tong65.Text = "Tong65";
			this.Tong65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel26
			//
			this.XrLabel26.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 115f);
			this.XrLabel26.Name = "XrLabel26";
			this.XrLabel26.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel26.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.XrLabel26.StylePriority.UseTextAlignment = false;
			this.XrLabel26.Text = "6 > Điểm TB   >=5:";
			this.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le76
			//
			this.Ty_le76.LocationFloat = new DevExpress.Utils.PointFloat(260.562f, 91.99995f);
			this.Ty_le76.Name = "Ty_le76";
			this.Ty_le76.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le76.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le76.StylePriority.UseTextAlignment = false;
			this.Ty_le76.Text = "Ty_le76";
			this.Ty_le76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel24
			//
			this.XrLabel24.LocationFloat = new DevExpress.Utils.PointFloat(199.1037f, 91.99995f);
			this.XrLabel24.Name = "XrLabel24";
			this.XrLabel24.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel24.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel24.StylePriority.UseTextAlignment = false;
			this.XrLabel24.Text = "Tỷ lệ %:";
			this.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong76
			//
			this.Tong76.LocationFloat = new DevExpress.Utils.PointFloat(140.0001f, 91.99995f);
			this.Tong76.Name = "Tong76";
			this.Tong76.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong76.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong76.StylePriority.UseTextAlignment = false;
			this.Tong76.Text = "Tong76";
			this.Tong76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel22
			//
			this.XrLabel22.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 91.99995f);
			this.XrLabel22.Name = "XrLabel22";
			this.XrLabel22.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel22.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.XrLabel22.StylePriority.UseTextAlignment = false;
			this.XrLabel22.Text = "7 > Điểm TBK>=6:";
			this.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le87
			//
			this.Ty_le87.LocationFloat = new DevExpress.Utils.PointFloat(260.562f, 68.99995f);
			this.Ty_le87.Name = "Ty_le87";
			this.Ty_le87.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le87.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le87.StylePriority.UseTextAlignment = false;
			this.Ty_le87.Text = "Ty_le87";
			this.Ty_le87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel20
			//
			this.XrLabel20.LocationFloat = new DevExpress.Utils.PointFloat(199.1037f, 68.99995f);
			this.XrLabel20.Name = "XrLabel20";
			this.XrLabel20.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel20.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel20.StylePriority.UseTextAlignment = false;
			this.XrLabel20.Text = "Tỷ lệ %:";
			this.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong87
			//
			this.Tong87.LocationFloat = new DevExpress.Utils.PointFloat(140.0001f, 68.99995f);
			this.Tong87.Name = "Tong87";
			this.Tong87.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong87.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong87.StylePriority.UseTextAlignment = false;
			this.Tong87.Text = "Tong87";
			this.Tong87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel14
			//
			this.XrLabel14.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 68.99995f);
			this.XrLabel14.Name = "XrLabel14";
			this.XrLabel14.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel14.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.XrLabel14.StylePriority.UseTextAlignment = false;
			this.XrLabel14.Text = "8 > Điểm khá  >=7:";
			this.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le98
			//
			this.Ty_le98.LocationFloat = new DevExpress.Utils.PointFloat(260.562f, 45.99997f);
			this.Ty_le98.Name = "Ty_le98";
			this.Ty_le98.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le98.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le98.StylePriority.UseTextAlignment = false;
			this.Ty_le98.Text = "Ty_le98";
			this.Ty_le98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel10
			//
			this.XrLabel10.LocationFloat = new DevExpress.Utils.PointFloat(199.1037f, 45.99997f);
			this.XrLabel10.Name = "XrLabel10";
			this.XrLabel10.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel10.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel10.StylePriority.UseTextAlignment = false;
			this.XrLabel10.Text = "Tỷ lệ %:";
			this.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong98
			//
			this.Tong98.LocationFloat = new DevExpress.Utils.PointFloat(140.0001f, 45.99997f);
			this.Tong98.Name = "Tong98";
			this.Tong98.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong98.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong98.StylePriority.UseTextAlignment = false;
			this.Tong98.Text = "Tong98";
			this.Tong98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel7
			//
			this.XrLabel7.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 45.99997f);
			this.XrLabel7.Name = "XrLabel7";
			this.XrLabel7.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel7.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.XrLabel7.StylePriority.UseTextAlignment = false;
			this.XrLabel7.Text = "9 > Điểm giỏi  >=8:";
			this.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Ty_le9
			//
			this.Ty_le9.LocationFloat = new DevExpress.Utils.PointFloat(260.562f, 22.99999f);
			this.Ty_le9.Name = "Ty_le9";
			this.Ty_le9.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Ty_le9.SizeF = new System.Drawing.SizeF(58.27087f, 22.99999f);
			this.Ty_le9.StylePriority.UseTextAlignment = false;
			this.Ty_le9.Text = "Ty_le9";
			this.Ty_le9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel5
			//
			this.XrLabel5.LocationFloat = new DevExpress.Utils.PointFloat(199.1037f, 22.99999f);
			this.XrLabel5.Name = "XrLabel5";
			this.XrLabel5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel5.SizeF = new System.Drawing.SizeF(55.14577f, 22.99999f);
			this.XrLabel5.StylePriority.UseTextAlignment = false;
			this.XrLabel5.Text = "Tỷ lệ %:";
			this.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//Tong9
			//
			this.Tong9.LocationFloat = new DevExpress.Utils.PointFloat(140.0001f, 22.99999f);
			this.Tong9.Name = "Tong9";
			this.Tong9.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.Tong9.SizeF = new System.Drawing.SizeF(59.10365f, 22.99999f);
			this.Tong9.StylePriority.UseTextAlignment = false;
			this.Tong9.Text = "Tong9";
			this.Tong9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
			//
			//XrLabel3
			//
			this.XrLabel3.LocationFloat = new DevExpress.Utils.PointFloat(15.00006f, 22.99999f);
			this.XrLabel3.Name = "XrLabel3";
			this.XrLabel3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel3.SizeF = new System.Drawing.SizeF(119.7291f, 22.99999f);
			this.XrLabel3.StylePriority.UseTextAlignment = false;
			this.XrLabel3.Text = "Điểm xuất sắc  >=9:";
			this.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
			//
			//ReportFooter
			//
			this.ReportFooter.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {this.XrLabel25, this.XrLabel21, this.XrLabel50, this.Tieu_de_noi_ky, this.Tieu_de_nguoi_ky3, this.Tieu_de_ngay_ky, this.Tieu_de_nguoi_ky1, this.Tieu_de_nguoi_ky4, this.Tieu_de_chuc_danh4, this.Tieu_de_chuc_danh3, this.Tieu_de_nguoi_ky2, this.Tieu_de_chuc_danh2, this.XrLabel3, this.Tong9, this.XrLabel5, this.Ty_le9, this.XrLabel7, this.Tong98, this.XrLabel10, this.Ty_le98, this.XrLabel14, this.Tong87, this.XrLabel20, this.Ty_le87, this.XrLabel22, this.Tong76, this.XrLabel24, this.Ty_le76, this.XrLabel26, this.Tong65, this.XrLabel28, this.Ty_le65, this.XrLabel30, this.Tong5, this.XrLabel32, this.Ty_le5, this.XrLabel8, this.XrLabel34, this.Ty_le980, this.XrLabel31, this.Ty_le870, this.XrLabel36, this.Tong870, this.XrLabel23, this.Tong90, this.XrLabel19, this.Tong980, this.XrLabel27, this.Ty_le90, this.XrLabel38, this.Tong50, this.XrLabel46, this.Ty_le650, this.Tieu_de_chuc_danh1, this.Ty_le50, this.XrLabel48, this.Ty_le760, this.XrLabel40, this.Tong760, this.XrLabel44, this.Tong650, this.XrLabel42});
			this.ReportFooter.HeightF = 300f;
			this.ReportFooter.Name = "ReportFooter";
			//
			//XrLabel25
			//
			this.XrLabel25.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Italic);
			this.XrLabel25.LocationFloat = new DevExpress.Utils.PointFloat(546.4379f, 214.5f);
			this.XrLabel25.Name = "XrLabel25";
			this.XrLabel25.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel25.SizeF = new System.Drawing.SizeF(182.2292f, 22.99999f);
			this.XrLabel25.StylePriority.UseFont = false;
			this.XrLabel25.StylePriority.UseTextAlignment = false;
			this.XrLabel25.Text = "(Ký và ghi rõ họ tên)";
			this.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//XrLabel21
			//
			this.XrLabel21.Font = new System.Drawing.Font("Times New Roman", 9.75f, System.Drawing.FontStyle.Italic);
			this.XrLabel21.LocationFloat = new DevExpress.Utils.PointFloat(46.25022f, 214.5f);
			this.XrLabel21.Name = "XrLabel21";
			this.XrLabel21.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100f);
			this.XrLabel21.SizeF = new System.Drawing.SizeF(182.2292f, 22.99999f);
			this.XrLabel21.StylePriority.UseFont = false;
			this.XrLabel21.StylePriority.UseTextAlignment = false;
			this.XrLabel21.Text = "(Ký và ghi rõ họ tên)";
			this.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			//
			//rptESS_DanhSachDiemThiTungMonTheoLop
			//
			this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {this.Detail, this.TopMargin, this.BottomMargin, this.ReportHeader, this.PageHeader, this.ReportFooter});
			this.Margins = new System.Drawing.Printing.Margins(38, 38, 17, 22);
			this.Version = "10.1";
			((System.ComponentModel.ISupportInitialize)(this.XrTable2)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.XrTable1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this)).EndInit();
		}
	}
}
