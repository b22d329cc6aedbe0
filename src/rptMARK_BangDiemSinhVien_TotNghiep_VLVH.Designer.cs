using Microsoft.VisualBasic;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;

namespace TorvoLor
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class rptMARK_BangDiemSinhVien_TotNghiep_VLVH : DevExpress.XtraReports.UI.XtraReport
	{

		//NOTE: The following procedure is required by the DevExpress Designer
		//It can be modified using the DevExpress Designer.
		//Do not modify it using the code editor.

		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
            DevExpress.XtraReports.UI.XRSummary xrSummary1 = new DevExpress.XtraReports.UI.XRSummary();
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.XrLabel9 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrSubreport2 = new DevExpress.XtraReports.UI.XRSubreport();
            this.RptMARK_BangDiemSinhVien_SubII1 = new TorvoLor.rptMARK_BangDiemSinhVien_SubII();
            this.XrSubreport1 = new DevExpress.XtraReports.UI.XRSubreport();
            this.RptMARK_BangDiemSinhVien_SubI1 = new TorvoLor.rptMARK_BangDiemSinhVien_SubI();
            this.Nam_hoc = new DevExpress.XtraReports.UI.XRLabel();
            this.TopMargin = new DevExpress.XtraReports.UI.TopMarginBand();
            this.Tieu_de1 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLine2 = new DevExpress.XtraReports.UI.XRLine();
            this.Tieu_de_ten_truong = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_ten_bo = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLine1 = new DevExpress.XtraReports.UI.XRLine();
            this.XrLabel2 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel1 = new DevExpress.XtraReports.UI.XRLabel();
            this.BottomMargin = new DevExpress.XtraReports.UI.BottomMarginBand();
            this.XrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            this.ReportHeader = new DevExpress.XtraReports.UI.ReportHeaderBand();
            this.XrLabel24 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel19 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel17 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel13 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel20 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel22 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel3 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel15 = new DevExpress.XtraReports.UI.XRLabel();
            this.Chuyen_nganh = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel18 = new DevExpress.XtraReports.UI.XRLabel();
            this.Nien_khoa = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel16 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ten_nganh = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel14 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ten_lop = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel12 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ten_tinh = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel5 = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel7 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ngay_sinh = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel4 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ho_ten = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel6 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ma_sv = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel8 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ten_bac_hoc = new DevExpress.XtraReports.UI.XRLabel();
            this.XrLabel10 = new DevExpress.XtraReports.UI.XRLabel();
            this.Ten_he = new DevExpress.XtraReports.UI.XRLabel();
            this.XrTable2 = new DevExpress.XtraReports.UI.XRTable();
            this.XrTableRow2 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell2 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell3 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell4 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell9 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell6 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell8 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell11 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell5 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell12 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell13 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell7 = new DevExpress.XtraReports.UI.XRTableCell();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.ReportFooter = new DevExpress.XtraReports.UI.ReportFooterBand();
            this.XrTable1 = new DevExpress.XtraReports.UI.XRTable();
            this.XrTableRow6 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell14 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableRow9 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell21 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell20 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableRow4 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell22 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Ten_mon_TN1 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Mon_TN1 = new DevExpress.XtraReports.UI.XRTableCell();
            this.TBCHT1 = new DevExpress.XtraReports.UI.XRTableCell();
            this.TBCHT10 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableRow5 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell24 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Ten_mon_TN2 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Mon_TN2 = new DevExpress.XtraReports.UI.XRTableCell();
            this.TBCXH = new DevExpress.XtraReports.UI.XRTableCell();
            this.TBCTK = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableRow3 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell25 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Ten_mon_TN3 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Mon_TN3 = new DevExpress.XtraReports.UI.XRTableCell();
            this.TBCHT2 = new DevExpress.XtraReports.UI.XRTableCell();
            this.Xep_hang_TN = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableRow1 = new DevExpress.XtraReports.UI.XRTableRow();
            this.XrTableCell1 = new DevExpress.XtraReports.UI.XRTableCell();
            this.XrTableCell10 = new DevExpress.XtraReports.UI.XRTableCell();
            this.TBCTN = new DevExpress.XtraReports.UI.XRTableCell();
            this.lblXep_loai_RL = new DevExpress.XtraReports.UI.XRTableCell();
            this.Xep_loai_RL = new DevExpress.XtraReports.UI.XRTableCell();
            this.Tieu_de_chuc_danh4 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_nguoi_ky4 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_chuc_danh3 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_nguoi_ky2 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_chuc_danh2 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_nguoi_ky1 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_chuc_danh1 = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_noi_ky = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_ngay_ky = new DevExpress.XtraReports.UI.XRLabel();
            this.Tieu_de_nguoi_ky3 = new DevExpress.XtraReports.UI.XRLabel();
            ((System.ComponentModel.ISupportInitialize)(this.RptMARK_BangDiemSinhVien_SubII1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.RptMARK_BangDiemSinhVien_SubI1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.XrTable2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.XrTable1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.XrLabel9,
            this.XrSubreport2,
            this.XrSubreport1,
            this.Nam_hoc});
            this.Detail.HeightF = 20.00001F;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // XrLabel9
            // 
            this.XrLabel9.BackColor = System.Drawing.Color.LightCyan;
            this.XrLabel9.Borders = ((DevExpress.XtraPrinting.BorderSide)((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrLabel9.Font = new System.Drawing.Font("Times New Roman", 12F, System.Drawing.FontStyle.Bold);
            this.XrLabel9.LocationFloat = new DevExpress.Utils.PointFloat(6.792482F, 10F);
            this.XrLabel9.Name = "XrLabel9";
            this.XrLabel9.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 5, 0, 0, 100F);
            this.XrLabel9.SizeF = new System.Drawing.SizeF(375F, 2F);
            this.XrLabel9.StylePriority.UseBackColor = false;
            this.XrLabel9.StylePriority.UseBorders = false;
            this.XrLabel9.StylePriority.UseFont = false;
            this.XrLabel9.StylePriority.UsePadding = false;
            this.XrLabel9.StylePriority.UseTextAlignment = false;
            this.XrLabel9.Text = "Năm học: ";
            this.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.XrLabel9.Visible = false;
            // 
            // XrSubreport2
            // 
            this.XrSubreport2.LocationFloat = new DevExpress.Utils.PointFloat(386F, 0F);
            this.XrSubreport2.Name = "XrSubreport2";
            this.XrSubreport2.ReportSource = this.RptMARK_BangDiemSinhVien_SubII1;
            this.XrSubreport2.SizeF = new System.Drawing.SizeF(375F, 20.00001F);
            // 
            // XrSubreport1
            // 
            this.XrSubreport1.LocationFloat = new DevExpress.Utils.PointFloat(7.212225F, 0F);
            this.XrSubreport1.Name = "XrSubreport1";
            this.XrSubreport1.ReportSource = this.RptMARK_BangDiemSinhVien_SubI1;
            this.XrSubreport1.SizeF = new System.Drawing.SizeF(375F, 20.00001F);
            // 
            // Nam_hoc
            // 
            this.Nam_hoc.BackColor = System.Drawing.Color.LightCyan;
            this.Nam_hoc.Borders = ((DevExpress.XtraPrinting.BorderSide)(((DevExpress.XtraPrinting.BorderSide.Top | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.Nam_hoc.Font = new System.Drawing.Font("Times New Roman", 12F, System.Drawing.FontStyle.Bold);
            this.Nam_hoc.LocationFloat = new DevExpress.Utils.PointFloat(381.7924F, 10F);
            this.Nam_hoc.Name = "Nam_hoc";
            this.Nam_hoc.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Nam_hoc.SizeF = new System.Drawing.SizeF(380.1596F, 2F);
            this.Nam_hoc.StylePriority.UseBackColor = false;
            this.Nam_hoc.StylePriority.UseBorders = false;
            this.Nam_hoc.StylePriority.UseFont = false;
            this.Nam_hoc.StylePriority.UsePadding = false;
            this.Nam_hoc.StylePriority.UseTextAlignment = false;
            this.Nam_hoc.Text = "Nam_hoc";
            this.Nam_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Nam_hoc.Visible = false;
            // 
            // TopMargin
            // 
            this.TopMargin.HeightF = 47F;
            this.TopMargin.Name = "TopMargin";
            this.TopMargin.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // Tieu_de1
            // 
            this.Tieu_de1.Font = new System.Drawing.Font("Times New Roman", 15F, System.Drawing.FontStyle.Bold);
            this.Tieu_de1.LocationFloat = new DevExpress.Utils.PointFloat(9.999998F, 87.5F);
            this.Tieu_de1.Name = "Tieu_de1";
            this.Tieu_de1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de1.SizeF = new System.Drawing.SizeF(744.7383F, 22.99999F);
            this.Tieu_de1.StylePriority.UseFont = false;
            this.Tieu_de1.StylePriority.UseTextAlignment = false;
            this.Tieu_de1.Text = "BẢNG ĐIỂM TOÀN KHÓA";
            this.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLine2
            // 
            this.XrLine2.LocationFloat = new DevExpress.Utils.PointFloat(110.722F, 41.95831F);
            this.XrLine2.Name = "XrLine2";
            this.XrLine2.SizeF = new System.Drawing.SizeF(190.625F, 5.708351F);
            // 
            // Tieu_de_ten_truong
            // 
            this.Tieu_de_ten_truong.Font = new System.Drawing.Font("Times New Roman", 11F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_ten_truong.LocationFloat = new DevExpress.Utils.PointFloat(46.12141F, 24.66666F);
            this.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong";
            this.Tieu_de_ten_truong.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_ten_truong.SizeF = new System.Drawing.SizeF(319.8261F, 23F);
            this.Tieu_de_ten_truong.StylePriority.UseFont = false;
            this.Tieu_de_ten_truong.StylePriority.UseTextAlignment = false;
            this.Tieu_de_ten_truong.Text = "TRƯỜNG CAO ĐẲNG MẪU";
            this.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            // 
            // Tieu_de_ten_bo
            // 
            this.Tieu_de_ten_bo.Font = new System.Drawing.Font("Times New Roman", 11F);
            this.Tieu_de_ten_bo.LocationFloat = new DevExpress.Utils.PointFloat(12.84466F, 1.666657F);
            this.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo";
            this.Tieu_de_ten_bo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_ten_bo.SizeF = new System.Drawing.SizeF(386.3796F, 23F);
            this.Tieu_de_ten_bo.StylePriority.UseFont = false;
            this.Tieu_de_ten_bo.StylePriority.UseTextAlignment = false;
            this.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            // 
            // XrLine1
            // 
            this.XrLine1.LocationFloat = new DevExpress.Utils.PointFloat(484.4878F, 35.16668F);
            this.XrLine1.Name = "XrLine1";
            this.XrLine1.SizeF = new System.Drawing.SizeF(185F, 23F);
            // 
            // XrLabel2
            // 
            this.XrLabel2.Font = new System.Drawing.Font("Times New Roman", 11F, System.Drawing.FontStyle.Bold);
            this.XrLabel2.LocationFloat = new DevExpress.Utils.PointFloat(410.071F, 24.66666F);
            this.XrLabel2.Name = "XrLabel2";
            this.XrLabel2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel2.SizeF = new System.Drawing.SizeF(333.8335F, 23F);
            this.XrLabel2.StylePriority.UseFont = false;
            this.XrLabel2.StylePriority.UseTextAlignment = false;
            this.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc";
            this.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            // 
            // XrLabel1
            // 
            this.XrLabel1.Font = new System.Drawing.Font("Times New Roman", 11F, System.Drawing.FontStyle.Bold);
            this.XrLabel1.LocationFloat = new DevExpress.Utils.PointFloat(410.0711F, 1.666657F);
            this.XrLabel1.Name = "XrLabel1";
            this.XrLabel1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel1.SizeF = new System.Drawing.SizeF(333.8334F, 23F);
            this.XrLabel1.StylePriority.UseFont = false;
            this.XrLabel1.StylePriority.UseTextAlignment = false;
            this.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM";
            this.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            // 
            // BottomMargin
            // 
            this.BottomMargin.HeightF = 32F;
            this.BottomMargin.Name = "BottomMargin";
            this.BottomMargin.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // XrControlStyle1
            // 
            this.XrControlStyle1.Name = "XrControlStyle1";
            this.XrControlStyle1.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            // 
            // ReportHeader
            // 
            this.ReportHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.XrLabel24,
            this.XrLabel19,
            this.XrLabel17,
            this.XrLabel13,
            this.XrLabel20,
            this.XrLabel22,
            this.XrLabel3,
            this.XrLabel15,
            this.Chuyen_nganh,
            this.XrLabel18,
            this.Nien_khoa,
            this.XrLabel16,
            this.Ten_nganh,
            this.XrLabel14,
            this.Ten_lop,
            this.XrLabel12,
            this.Ten_tinh,
            this.XrLabel5,
            this.XrLabel7,
            this.Ngay_sinh,
            this.XrLabel4,
            this.Ho_ten,
            this.XrLabel6,
            this.Ma_sv,
            this.XrLabel2,
            this.XrLabel1,
            this.XrLine1,
            this.Tieu_de_ten_bo,
            this.XrLine2,
            this.Tieu_de_ten_truong,
            this.Tieu_de1,
            this.XrLabel8,
            this.Ten_bac_hoc,
            this.XrLabel10,
            this.Ten_he});
            this.ReportHeader.HeightF = 224F;
            this.ReportHeader.Name = "ReportHeader";
            // 
            // XrLabel24
            // 
            this.XrLabel24.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel24.LocationFloat = new DevExpress.Utils.PointFloat(530.2082F, 194.0832F);
            this.XrLabel24.Name = "XrLabel24";
            this.XrLabel24.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel24.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel24.StylePriority.UseFont = false;
            this.XrLabel24.StylePriority.UseTextAlignment = false;
            this.XrLabel24.Text = ":";
            this.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel19
            // 
            this.XrLabel19.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel19.LocationFloat = new DevExpress.Utils.PointFloat(530.2082F, 171.0832F);
            this.XrLabel19.Name = "XrLabel19";
            this.XrLabel19.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel19.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel19.StylePriority.UseFont = false;
            this.XrLabel19.StylePriority.UseTextAlignment = false;
            this.XrLabel19.Text = ":";
            this.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel17
            // 
            this.XrLabel17.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel17.LocationFloat = new DevExpress.Utils.PointFloat(530.2082F, 148.0832F);
            this.XrLabel17.Name = "XrLabel17";
            this.XrLabel17.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel17.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel17.StylePriority.UseFont = false;
            this.XrLabel17.StylePriority.UseTextAlignment = false;
            this.XrLabel17.Text = ":";
            this.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel13
            // 
            this.XrLabel13.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel13.LocationFloat = new DevExpress.Utils.PointFloat(530.2082F, 125.0833F);
            this.XrLabel13.Name = "XrLabel13";
            this.XrLabel13.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel13.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel13.StylePriority.UseFont = false;
            this.XrLabel13.StylePriority.UseTextAlignment = false;
            this.XrLabel13.Text = ":";
            this.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel20
            // 
            this.XrLabel20.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel20.LocationFloat = new DevExpress.Utils.PointFloat(131.2888F, 171.0833F);
            this.XrLabel20.Name = "XrLabel20";
            this.XrLabel20.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel20.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel20.StylePriority.UseFont = false;
            this.XrLabel20.StylePriority.UseTextAlignment = false;
            this.XrLabel20.Text = ":";
            this.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel22
            // 
            this.XrLabel22.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel22.LocationFloat = new DevExpress.Utils.PointFloat(131.2888F, 194.0833F);
            this.XrLabel22.Name = "XrLabel22";
            this.XrLabel22.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel22.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel22.StylePriority.UseFont = false;
            this.XrLabel22.StylePriority.UseTextAlignment = false;
            this.XrLabel22.Text = ":";
            this.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel3
            // 
            this.XrLabel3.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel3.LocationFloat = new DevExpress.Utils.PointFloat(131.2888F, 125.0834F);
            this.XrLabel3.Name = "XrLabel3";
            this.XrLabel3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel3.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel3.StylePriority.UseFont = false;
            this.XrLabel3.StylePriority.UseTextAlignment = false;
            this.XrLabel3.Text = ":";
            this.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrLabel15
            // 
            this.XrLabel15.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel15.LocationFloat = new DevExpress.Utils.PointFloat(131.2888F, 148.0833F);
            this.XrLabel15.Name = "XrLabel15";
            this.XrLabel15.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel15.SizeF = new System.Drawing.SizeF(12.50002F, 22.99998F);
            this.XrLabel15.StylePriority.UseFont = false;
            this.XrLabel15.StylePriority.UseTextAlignment = false;
            this.XrLabel15.Text = ":";
            this.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Chuyen_nganh
            // 
            this.Chuyen_nganh.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Chuyen_nganh.LocationFloat = new DevExpress.Utils.PointFloat(542.7081F, 194.0833F);
            this.Chuyen_nganh.Name = "Chuyen_nganh";
            this.Chuyen_nganh.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Chuyen_nganh.SizeF = new System.Drawing.SizeF(216.5201F, 23.00003F);
            this.Chuyen_nganh.StylePriority.UseFont = false;
            this.Chuyen_nganh.StylePriority.UseTextAlignment = false;
            this.Chuyen_nganh.Text = "Chuyen_nganh";
            this.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel18
            // 
            this.XrLabel18.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel18.LocationFloat = new DevExpress.Utils.PointFloat(430.2082F, 194.0833F);
            this.XrLabel18.Name = "XrLabel18";
            this.XrLabel18.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel18.SizeF = new System.Drawing.SizeF(100F, 23.00002F);
            this.XrLabel18.StylePriority.UseFont = false;
            this.XrLabel18.StylePriority.UseTextAlignment = false;
            this.XrLabel18.Text = "Chuyên ngành";
            this.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Nien_khoa
            // 
            this.Nien_khoa.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Nien_khoa.LocationFloat = new DevExpress.Utils.PointFloat(219.4584F, 194.0833F);
            this.Nien_khoa.Name = "Nien_khoa";
            this.Nien_khoa.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Nien_khoa.SizeF = new System.Drawing.SizeF(200.7499F, 23.00002F);
            this.Nien_khoa.StylePriority.UseFont = false;
            this.Nien_khoa.StylePriority.UseTextAlignment = false;
            this.Nien_khoa.Text = "Nien_khoa";
            this.Nien_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Nien_khoa.Visible = false;
            // 
            // XrLabel16
            // 
            this.XrLabel16.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.XrLabel16.LocationFloat = new DevExpress.Utils.PointFloat(280.01F, 194.0833F);
            this.XrLabel16.Name = "XrLabel16";
            this.XrLabel16.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel16.SizeF = new System.Drawing.SizeF(71.875F, 23.00002F);
            this.XrLabel16.StylePriority.UseFont = false;
            this.XrLabel16.StylePriority.UseTextAlignment = false;
            this.XrLabel16.Text = "Niên khóa:";
            this.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.XrLabel16.Visible = false;
            // 
            // Ten_nganh
            // 
            this.Ten_nganh.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ten_nganh.LocationFloat = new DevExpress.Utils.PointFloat(219.4584F, 194.0833F);
            this.Ten_nganh.Name = "Ten_nganh";
            this.Ten_nganh.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ten_nganh.SizeF = new System.Drawing.SizeF(200.7499F, 23.00002F);
            this.Ten_nganh.StylePriority.UseFont = false;
            this.Ten_nganh.StylePriority.UseTextAlignment = false;
            this.Ten_nganh.Text = "Ten_nganh";
            this.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Ten_nganh.Visible = false;
            // 
            // XrLabel14
            // 
            this.XrLabel14.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.XrLabel14.LocationFloat = new DevExpress.Utils.PointFloat(265.9475F, 194.0833F);
            this.XrLabel14.Name = "XrLabel14";
            this.XrLabel14.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel14.SizeF = new System.Drawing.SizeF(100F, 23.00002F);
            this.XrLabel14.StylePriority.UseFont = false;
            this.XrLabel14.StylePriority.UseTextAlignment = false;
            this.XrLabel14.Text = "Ngành              :";
            this.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.XrLabel14.Visible = false;
            // 
            // Ten_lop
            // 
            this.Ten_lop.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ten_lop.LocationFloat = new DevExpress.Utils.PointFloat(145.9682F, 194.0833F);
            this.Ten_lop.Name = "Ten_lop";
            this.Ten_lop.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ten_lop.SizeF = new System.Drawing.SizeF(200.7499F, 23.00002F);
            this.Ten_lop.StylePriority.UseFont = false;
            this.Ten_lop.StylePriority.UseTextAlignment = false;
            this.Ten_lop.Text = "Ten_lop";
            this.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel12
            // 
            this.XrLabel12.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel12.LocationFloat = new DevExpress.Utils.PointFloat(62.53878F, 194.0833F);
            this.XrLabel12.Name = "XrLabel12";
            this.XrLabel12.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel12.SizeF = new System.Drawing.SizeF(68.75F, 23.00002F);
            this.XrLabel12.StylePriority.UseFont = false;
            this.XrLabel12.StylePriority.UseTextAlignment = false;
            this.XrLabel12.Text = "Lớp           ";
            this.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Ten_tinh
            // 
            this.Ten_tinh.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ten_tinh.LocationFloat = new DevExpress.Utils.PointFloat(145.9682F, 171.0833F);
            this.Ten_tinh.Name = "Ten_tinh";
            this.Ten_tinh.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ten_tinh.SizeF = new System.Drawing.SizeF(200.7499F, 23.00002F);
            this.Ten_tinh.StylePriority.UseFont = false;
            this.Ten_tinh.StylePriority.UseTextAlignment = false;
            this.Ten_tinh.Text = "Ten_tinh";
            this.Ten_tinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel5
            // 
            this.XrLabel5.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel5.LocationFloat = new DevExpress.Utils.PointFloat(62.53878F, 171.0833F);
            this.XrLabel5.Name = "XrLabel5";
            this.XrLabel5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel5.SizeF = new System.Drawing.SizeF(68.75F, 23.00002F);
            this.XrLabel5.StylePriority.UseFont = false;
            this.XrLabel5.StylePriority.UseTextAlignment = false;
            this.XrLabel5.Text = "Nơi sinh   ";
            this.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel7
            // 
            this.XrLabel7.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel7.LocationFloat = new DevExpress.Utils.PointFloat(62.53878F, 148.0833F);
            this.XrLabel7.Name = "XrLabel7";
            this.XrLabel7.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel7.SizeF = new System.Drawing.SizeF(68.75F, 23.00002F);
            this.XrLabel7.StylePriority.UseFont = false;
            this.XrLabel7.StylePriority.UseTextAlignment = false;
            this.XrLabel7.Text = "Ngày sinh";
            this.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Ngay_sinh
            // 
            this.Ngay_sinh.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ngay_sinh.LocationFloat = new DevExpress.Utils.PointFloat(145.9682F, 148.0833F);
            this.Ngay_sinh.Name = "Ngay_sinh";
            this.Ngay_sinh.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ngay_sinh.SizeF = new System.Drawing.SizeF(200.7499F, 23.00002F);
            this.Ngay_sinh.StylePriority.UseFont = false;
            this.Ngay_sinh.StylePriority.UseTextAlignment = false;
            xrSummary1.FormatString = "{0:dd/MM/yyyy}";
            xrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom;
            this.Ngay_sinh.Summary = xrSummary1;
            this.Ngay_sinh.Text = "Ngay_sinh";
            this.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Ngay_sinh.XlsxFormatString = "";
            // 
            // XrLabel4
            // 
            this.XrLabel4.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel4.LocationFloat = new DevExpress.Utils.PointFloat(62.53878F, 125.0833F);
            this.XrLabel4.Name = "XrLabel4";
            this.XrLabel4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel4.SizeF = new System.Drawing.SizeF(68.75F, 22.99998F);
            this.XrLabel4.StylePriority.UseFont = false;
            this.XrLabel4.StylePriority.UseTextAlignment = false;
            this.XrLabel4.Text = "Họ và tên";
            this.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Ho_ten
            // 
            this.Ho_ten.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ho_ten.LocationFloat = new DevExpress.Utils.PointFloat(145.9682F, 125.0833F);
            this.Ho_ten.Name = "Ho_ten";
            this.Ho_ten.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ho_ten.SizeF = new System.Drawing.SizeF(261.2087F, 22.99998F);
            this.Ho_ten.StylePriority.UseFont = false;
            this.Ho_ten.StylePriority.UseTextAlignment = false;
            this.Ho_ten.Text = "Ho_ten";
            this.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel6
            // 
            this.XrLabel6.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel6.LocationFloat = new DevExpress.Utils.PointFloat(430.2082F, 125.0833F);
            this.XrLabel6.Name = "XrLabel6";
            this.XrLabel6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel6.SizeF = new System.Drawing.SizeF(100F, 22.99998F);
            this.XrLabel6.StylePriority.UseFont = false;
            this.XrLabel6.StylePriority.UseTextAlignment = false;
            this.XrLabel6.Text = "Mã sinh viên ";
            this.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Ma_sv
            // 
            this.Ma_sv.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ma_sv.LocationFloat = new DevExpress.Utils.PointFloat(542.7081F, 125.0833F);
            this.Ma_sv.Name = "Ma_sv";
            this.Ma_sv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ma_sv.SizeF = new System.Drawing.SizeF(200.7499F, 23F);
            this.Ma_sv.StylePriority.UseFont = false;
            this.Ma_sv.StylePriority.UseTextAlignment = false;
            this.Ma_sv.Text = "Ma_sv";
            this.Ma_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel8
            // 
            this.XrLabel8.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel8.LocationFloat = new DevExpress.Utils.PointFloat(430.2082F, 171.0833F);
            this.XrLabel8.Name = "XrLabel8";
            this.XrLabel8.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel8.SizeF = new System.Drawing.SizeF(100F, 23.00002F);
            this.XrLabel8.StylePriority.UseFont = false;
            this.XrLabel8.StylePriority.UseTextAlignment = false;
            this.XrLabel8.Text = "Hệ                     ";
            this.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Ten_bac_hoc
            // 
            this.Ten_bac_hoc.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ten_bac_hoc.LocationFloat = new DevExpress.Utils.PointFloat(542.7081F, 148.0833F);
            this.Ten_bac_hoc.Name = "Ten_bac_hoc";
            this.Ten_bac_hoc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ten_bac_hoc.SizeF = new System.Drawing.SizeF(216.5201F, 23.00002F);
            this.Ten_bac_hoc.StylePriority.UseFont = false;
            this.Ten_bac_hoc.StylePriority.UseTextAlignment = false;
            this.Ten_bac_hoc.Text = "Ten_bac_hoc";
            this.Ten_bac_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrLabel10
            // 
            this.XrLabel10.Font = new System.Drawing.Font("Times New Roman", 10F);
            this.XrLabel10.LocationFloat = new DevExpress.Utils.PointFloat(430.2082F, 148.0833F);
            this.XrLabel10.Name = "XrLabel10";
            this.XrLabel10.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.XrLabel10.SizeF = new System.Drawing.SizeF(100F, 23.00002F);
            this.XrLabel10.StylePriority.UseFont = false;
            this.XrLabel10.StylePriority.UseTextAlignment = false;
            this.XrLabel10.Text = "Trình độ đào tạo           ";
            this.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Ten_he
            // 
            this.Ten_he.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.Ten_he.LocationFloat = new DevExpress.Utils.PointFloat(542.7081F, 171.0834F);
            this.Ten_he.Name = "Ten_he";
            this.Ten_he.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Ten_he.SizeF = new System.Drawing.SizeF(216.5201F, 23F);
            this.Ten_he.StylePriority.UseFont = false;
            this.Ten_he.StylePriority.UseTextAlignment = false;
            this.Ten_he.Text = "Ten_he";
            this.Ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // XrTable2
            // 
            this.XrTable2.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTable2.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold);
            this.XrTable2.LocationFloat = new DevExpress.Utils.PointFloat(6.792482F, 0F);
            this.XrTable2.Name = "XrTable2";
            this.XrTable2.Rows.AddRange(new DevExpress.XtraReports.UI.XRTableRow[] {
            this.XrTableRow2});
            this.XrTable2.SizeF = new System.Drawing.SizeF(754F, 36F);
            this.XrTable2.StylePriority.UseBorders = false;
            this.XrTable2.StylePriority.UseFont = false;
            this.XrTable2.StylePriority.UseTextAlignment = false;
            this.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // XrTableRow2
            // 
            this.XrTableRow2.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell2,
            this.XrTableCell3,
            this.XrTableCell4,
            this.XrTableCell9,
            this.XrTableCell6,
            this.XrTableCell8,
            this.XrTableCell11,
            this.XrTableCell5,
            this.XrTableCell12,
            this.XrTableCell13,
            this.XrTableCell7});
            this.XrTableRow2.Name = "XrTableRow2";
            this.XrTableRow2.Weight = 1D;
            // 
            // XrTableCell2
            // 
            this.XrTableCell2.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell2.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell2.Name = "XrTableCell2";
            this.XrTableCell2.StylePriority.UseBorders = false;
            this.XrTableCell2.StylePriority.UseFont = false;
            this.XrTableCell2.Text = "TT";
            this.XrTableCell2.Weight = 0.10254104317376553D;
            // 
            // XrTableCell3
            // 
            this.XrTableCell3.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell3.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell3.Name = "XrTableCell3";
            this.XrTableCell3.StylePriority.UseBorders = false;
            this.XrTableCell3.StylePriority.UseFont = false;
            this.XrTableCell3.Text = "Tên học phần";
            this.XrTableCell3.Weight = 0.9836964237668491D;
            // 
            // XrTableCell4
            // 
            this.XrTableCell4.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell4.Font = new System.Drawing.Font("Times New Roman", 7F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell4.Name = "XrTableCell4";
            this.XrTableCell4.StylePriority.UseBorders = false;
            this.XrTableCell4.StylePriority.UseFont = false;
            this.XrTableCell4.Text = "Số ĐVHT";
            this.XrTableCell4.Weight = 0.12209854090415809D;
            // 
            // XrTableCell9
            // 
            this.XrTableCell9.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell9.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell9.Name = "XrTableCell9";
            this.XrTableCell9.StylePriority.UseBorders = false;
            this.XrTableCell9.StylePriority.UseFont = false;
            this.XrTableCell9.Text = "Điểm lần 1";
            this.XrTableCell9.Weight = 0.13552939067795572D;
            // 
            // XrTableCell6
            // 
            this.XrTableCell6.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell6.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell6.Name = "XrTableCell6";
            this.XrTableCell6.StylePriority.UseBorders = false;
            this.XrTableCell6.StylePriority.UseFont = false;
            this.XrTableCell6.Text = "Điểm lần 2";
            this.XrTableCell6.Weight = 0.13200073618672936D;
            // 
            // XrTableCell8
            // 
            this.XrTableCell8.Borders = ((DevExpress.XtraPrinting.BorderSide)(((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right)));
            this.XrTableCell8.Name = "XrTableCell8";
            this.XrTableCell8.StylePriority.UseBorders = false;
            this.XrTableCell8.Weight = 0.023631976345536435D;
            // 
            // XrTableCell11
            // 
            this.XrTableCell11.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell11.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold);
            this.XrTableCell11.Name = "XrTableCell11";
            this.XrTableCell11.StylePriority.UseBorders = false;
            this.XrTableCell11.StylePriority.UseFont = false;
            this.XrTableCell11.Text = "TT";
            this.XrTableCell11.Weight = 0.10254104476335159D;
            // 
            // XrTableCell5
            // 
            this.XrTableCell5.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell5.Font = new System.Drawing.Font("Times New Roman", 10F, System.Drawing.FontStyle.Bold);
            this.XrTableCell5.Name = "XrTableCell5";
            this.XrTableCell5.StylePriority.UseBorders = false;
            this.XrTableCell5.StylePriority.UseFont = false;
            this.XrTableCell5.Text = "Tên học phần";
            this.XrTableCell5.Weight = 0.9833292155510999D;
            // 
            // XrTableCell12
            // 
            this.XrTableCell12.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell12.Font = new System.Drawing.Font("Times New Roman", 7F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell12.Name = "XrTableCell12";
            this.XrTableCell12.StylePriority.UseBorders = false;
            this.XrTableCell12.StylePriority.UseFont = false;
            this.XrTableCell12.Text = "Số ĐVHT";
            this.XrTableCell12.Weight = 0.11800108285615182D;
            // 
            // XrTableCell13
            // 
            this.XrTableCell13.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell13.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold);
            this.XrTableCell13.Name = "XrTableCell13";
            this.XrTableCell13.StylePriority.UseBorders = false;
            this.XrTableCell13.StylePriority.UseFont = false;
            this.XrTableCell13.Text = "Điểm lần 1";
            this.XrTableCell13.Weight = 0.13570912682268416D;
            // 
            // XrTableCell7
            // 
            this.XrTableCell7.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTableCell7.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Bold);
            this.XrTableCell7.Name = "XrTableCell7";
            this.XrTableCell7.StylePriority.UseBorders = false;
            this.XrTableCell7.StylePriority.UseFont = false;
            this.XrTableCell7.Text = "Điểm lần 2";
            this.XrTableCell7.Weight = 0.13461177784673134D;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.XrTable2});
            this.PageHeader.HeightF = 36F;
            this.PageHeader.Name = "PageHeader";
            // 
            // ReportFooter
            // 
            this.ReportFooter.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.XrTable1,
            this.Tieu_de_chuc_danh4,
            this.Tieu_de_nguoi_ky4,
            this.Tieu_de_chuc_danh3,
            this.Tieu_de_nguoi_ky2,
            this.Tieu_de_chuc_danh2,
            this.Tieu_de_nguoi_ky1,
            this.Tieu_de_chuc_danh1,
            this.Tieu_de_noi_ky,
            this.Tieu_de_ngay_ky,
            this.Tieu_de_nguoi_ky3});
            this.ReportFooter.HeightF = 411F;
            this.ReportFooter.Name = "ReportFooter";
            // 
            // XrTable1
            // 
            this.XrTable1.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.XrTable1.Font = new System.Drawing.Font("Times New Roman", 11F);
            this.XrTable1.LocationFloat = new DevExpress.Utils.PointFloat(6.792482F, 0F);
            this.XrTable1.Name = "XrTable1";
            this.XrTable1.Rows.AddRange(new DevExpress.XtraReports.UI.XRTableRow[] {
            this.XrTableRow6,
            this.XrTableRow9,
            this.XrTableRow4,
            this.XrTableRow5,
            this.XrTableRow3,
            this.XrTableRow1});
            this.XrTable1.SizeF = new System.Drawing.SizeF(755.5793F, 150F);
            this.XrTable1.StylePriority.UseBorders = false;
            this.XrTable1.StylePriority.UseFont = false;
            // 
            // XrTableRow6
            // 
            this.XrTableRow6.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell14});
            this.XrTableRow6.Name = "XrTableRow6";
            this.XrTableRow6.Weight = 1D;
            // 
            // XrTableCell14
            // 
            this.XrTableCell14.Borders = ((DevExpress.XtraPrinting.BorderSide)(DevExpress.XtraPrinting.BorderSide.Bottom));
            this.XrTableCell14.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.XrTableCell14.Name = "XrTableCell14";
            this.XrTableCell14.StylePriority.UseBorders = false;
            this.XrTableCell14.StylePriority.UseFont = false;
            this.XrTableCell14.StylePriority.UseTextAlignment = false;
            this.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.XrTableCell14.Weight = 3D;
            // 
            // XrTableRow9
            // 
            this.XrTableRow9.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell21,
            this.XrTableCell20});
            this.XrTableRow9.Name = "XrTableRow9";
            this.XrTableRow9.Weight = 1D;
            // 
            // XrTableCell21
            // 
            this.XrTableCell21.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.XrTableCell21.Name = "XrTableCell21";
            this.XrTableCell21.StylePriority.UseFont = false;
            this.XrTableCell21.StylePriority.UseTextAlignment = false;
            this.XrTableCell21.Text = "MÔN THI TỐT NGHIỆP";
            this.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.XrTableCell21.Weight = 1.500835197979331D;
            // 
            // XrTableCell20
            // 
            this.XrTableCell20.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.XrTableCell20.Name = "XrTableCell20";
            this.XrTableCell20.StylePriority.UseFont = false;
            this.XrTableCell20.StylePriority.UseTextAlignment = false;
            this.XrTableCell20.Text = "KẾT QUẢ TỐT NGHIỆP";
            this.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.XrTableCell20.Weight = 1.499164802020669D;
            // 
            // XrTableRow4
            // 
            this.XrTableRow4.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell22,
            this.Ten_mon_TN1,
            this.Mon_TN1,
            this.TBCHT1,
            this.TBCHT10});
            this.XrTableRow4.Name = "XrTableRow4";
            this.XrTableRow4.Weight = 1D;
            // 
            // XrTableCell22
            // 
            this.XrTableCell22.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell22.Name = "XrTableCell22";
            this.XrTableCell22.StylePriority.UseFont = false;
            this.XrTableCell22.StylePriority.UseTextAlignment = false;
            this.XrTableCell22.Text = "1";
            this.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.XrTableCell22.Weight = 0.15615393736990235D;
            // 
            // Ten_mon_TN1
            // 
            this.Ten_mon_TN1.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Ten_mon_TN1.Name = "Ten_mon_TN1";
            this.Ten_mon_TN1.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.Ten_mon_TN1.StylePriority.UseFont = false;
            this.Ten_mon_TN1.StylePriority.UsePadding = false;
            this.Ten_mon_TN1.StylePriority.UseTextAlignment = false;
            this.Ten_mon_TN1.Text = "Ten_mon_TN1";
            this.Ten_mon_TN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Ten_mon_TN1.Weight = 0.9396941817202894D;
            // 
            // Mon_TN1
            // 
            this.Mon_TN1.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Mon_TN1.Name = "Mon_TN1";
            this.Mon_TN1.StylePriority.UseFont = false;
            this.Mon_TN1.StylePriority.UseTextAlignment = false;
            this.Mon_TN1.Text = "Mon_TN1";
            this.Mon_TN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.Mon_TN1.Weight = 0.40498692380472634D;
            // 
            // TBCHT1
            // 
            this.TBCHT1.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.TBCHT1.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TBCHT1.Name = "TBCHT1";
            this.TBCHT1.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.TBCHT1.StylePriority.UseBorders = false;
            this.TBCHT1.StylePriority.UseFont = false;
            this.TBCHT1.StylePriority.UsePadding = false;
            this.TBCHT1.StylePriority.UseTextAlignment = false;
            this.TBCHT1.Text = "Điểm trung bình chung toàn khóa";
            this.TBCHT1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.TBCHT1.Weight = 1.104104073426972D;
            // 
            // TBCHT10
            // 
            this.TBCHT10.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.TBCHT10.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TBCHT10.Name = "TBCHT10";
            this.TBCHT10.StylePriority.UseBorders = false;
            this.TBCHT10.StylePriority.UseFont = false;
            this.TBCHT10.StylePriority.UseTextAlignment = false;
            this.TBCHT10.Text = "TBCTN";
            this.TBCHT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.TBCHT10.Weight = 0.39506088367810976D;
            // 
            // XrTableRow5
            // 
            this.XrTableRow5.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell24,
            this.Ten_mon_TN2,
            this.Mon_TN2,
            this.TBCXH,
            this.TBCTK});
            this.XrTableRow5.Name = "XrTableRow5";
            this.XrTableRow5.Weight = 1D;
            // 
            // XrTableCell24
            // 
            this.XrTableCell24.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell24.Name = "XrTableCell24";
            this.XrTableCell24.StylePriority.UseFont = false;
            this.XrTableCell24.StylePriority.UseTextAlignment = false;
            this.XrTableCell24.Text = "2";
            this.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.XrTableCell24.Weight = 0.15615396299822187D;
            // 
            // Ten_mon_TN2
            // 
            this.Ten_mon_TN2.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Ten_mon_TN2.Name = "Ten_mon_TN2";
            this.Ten_mon_TN2.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.Ten_mon_TN2.StylePriority.UseFont = false;
            this.Ten_mon_TN2.StylePriority.UsePadding = false;
            this.Ten_mon_TN2.StylePriority.UseTextAlignment = false;
            this.Ten_mon_TN2.Text = "Ten_mon_TN2";
            this.Ten_mon_TN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Ten_mon_TN2.Weight = 0.939693998167061D;
            // 
            // Mon_TN2
            // 
            this.Mon_TN2.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Mon_TN2.Name = "Mon_TN2";
            this.Mon_TN2.StylePriority.UseFont = false;
            this.Mon_TN2.StylePriority.UseTextAlignment = false;
            this.Mon_TN2.Text = "Mon_TN2";
            this.Mon_TN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.Mon_TN2.Weight = 0.4049872853282184D;
            // 
            // TBCXH
            // 
            this.TBCXH.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.TBCXH.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TBCXH.Name = "TBCXH";
            this.TBCXH.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.TBCXH.StylePriority.UseBorders = false;
            this.TBCXH.StylePriority.UseFont = false;
            this.TBCXH.StylePriority.UsePadding = false;
            this.TBCXH.StylePriority.UseTextAlignment = false;
            this.TBCXH.Text = "Điểm xếp loại tốt nghiệp";
            this.TBCXH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.TBCXH.Weight = 1.1041041121662512D;
            // 
            // TBCTK
            // 
            this.TBCTK.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.TBCTK.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TBCTK.Name = "TBCTK";
            this.TBCTK.StylePriority.UseBorders = false;
            this.TBCTK.StylePriority.UseFont = false;
            this.TBCTK.StylePriority.UseTextAlignment = false;
            this.TBCTK.Text = "TBCTK";
            this.TBCTK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.TBCTK.Weight = 0.3950606413402473D;
            // 
            // XrTableRow3
            // 
            this.XrTableRow3.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell25,
            this.Ten_mon_TN3,
            this.Mon_TN3,
            this.TBCHT2,
            this.Xep_hang_TN});
            this.XrTableRow3.Name = "XrTableRow3";
            this.XrTableRow3.Weight = 1D;
            // 
            // XrTableCell25
            // 
            this.XrTableCell25.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell25.Name = "XrTableCell25";
            this.XrTableCell25.StylePriority.UseFont = false;
            this.XrTableCell25.StylePriority.UseTextAlignment = false;
            this.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.XrTableCell25.Weight = 0.15615393792581647D;
            // 
            // Ten_mon_TN3
            // 
            this.Ten_mon_TN3.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Ten_mon_TN3.Name = "Ten_mon_TN3";
            this.Ten_mon_TN3.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.Ten_mon_TN3.StylePriority.UseFont = false;
            this.Ten_mon_TN3.StylePriority.UsePadding = false;
            this.Ten_mon_TN3.StylePriority.UseTextAlignment = false;
            this.Ten_mon_TN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.Ten_mon_TN3.Weight = 0.9396938818088025D;
            // 
            // Mon_TN3
            // 
            this.Mon_TN3.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Mon_TN3.Name = "Mon_TN3";
            this.Mon_TN3.StylePriority.UseFont = false;
            this.Mon_TN3.StylePriority.UseTextAlignment = false;
            this.Mon_TN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.Mon_TN3.Weight = 0.4049872833687804D;
            // 
            // TBCHT2
            // 
            this.TBCHT2.Borders = ((DevExpress.XtraPrinting.BorderSide)(((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.TBCHT2.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TBCHT2.Name = "TBCHT2";
            this.TBCHT2.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.TBCHT2.StylePriority.UseBorders = false;
            this.TBCHT2.StylePriority.UseFont = false;
            this.TBCHT2.StylePriority.UsePadding = false;
            this.TBCHT2.StylePriority.UseTextAlignment = false;
            this.TBCHT2.Text = "Xếp loại tốt nghiệp";
            this.TBCHT2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.TBCHT2.Weight = 1.1041040132184905D;
            // 
            // Xep_hang_TN
            // 
            this.Xep_hang_TN.Borders = ((DevExpress.XtraPrinting.BorderSide)((((DevExpress.XtraPrinting.BorderSide.Left | DevExpress.XtraPrinting.BorderSide.Top) 
            | DevExpress.XtraPrinting.BorderSide.Right) 
            | DevExpress.XtraPrinting.BorderSide.Bottom)));
            this.Xep_hang_TN.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Xep_hang_TN.Name = "Xep_hang_TN";
            this.Xep_hang_TN.StylePriority.UseBorders = false;
            this.Xep_hang_TN.StylePriority.UseFont = false;
            this.Xep_hang_TN.StylePriority.UseTextAlignment = false;
            this.Xep_hang_TN.Text = "Xep_hang_TN";
            this.Xep_hang_TN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.Xep_hang_TN.Weight = 0.39506088367810976D;
            // 
            // XrTableRow1
            // 
            this.XrTableRow1.Cells.AddRange(new DevExpress.XtraReports.UI.XRTableCell[] {
            this.XrTableCell1,
            this.XrTableCell10,
            this.TBCTN,
            this.lblXep_loai_RL,
            this.Xep_loai_RL});
            this.XrTableRow1.Name = "XrTableRow1";
            this.XrTableRow1.Weight = 1D;
            // 
            // XrTableCell1
            // 
            this.XrTableCell1.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell1.Name = "XrTableCell1";
            this.XrTableCell1.StylePriority.UseFont = false;
            this.XrTableCell1.Weight = 0.15615393792581647D;
            // 
            // XrTableCell10
            // 
            this.XrTableCell10.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.XrTableCell10.Name = "XrTableCell10";
            this.XrTableCell10.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.XrTableCell10.StylePriority.UseFont = false;
            this.XrTableCell10.StylePriority.UsePadding = false;
            this.XrTableCell10.StylePriority.UseTextAlignment = false;
            this.XrTableCell10.Text = "Điểm trung bình tốt nghiệp";
            this.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.XrTableCell10.Weight = 0.9396938818088025D;
            // 
            // TBCTN
            // 
            this.TBCTN.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TBCTN.Name = "TBCTN";
            this.TBCTN.StylePriority.UseFont = false;
            this.TBCTN.StylePriority.UseTextAlignment = false;
            this.TBCTN.Text = "TBCTN";
            this.TBCTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.TBCTN.Weight = 0.4049872833687804D;
            // 
            // lblXep_loai_RL
            // 
            this.lblXep_loai_RL.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblXep_loai_RL.Name = "lblXep_loai_RL";
            this.lblXep_loai_RL.Padding = new DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100F);
            this.lblXep_loai_RL.StylePriority.UseFont = false;
            this.lblXep_loai_RL.StylePriority.UsePadding = false;
            this.lblXep_loai_RL.StylePriority.UseTextAlignment = false;
            this.lblXep_loai_RL.Text = "Xếp loại Rèn luyện";
            this.lblXep_loai_RL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.lblXep_loai_RL.Weight = 1.1041040132184905D;
            // 
            // Xep_loai_RL
            // 
            this.Xep_loai_RL.Font = new System.Drawing.Font("Times New Roman", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Xep_loai_RL.Name = "Xep_loai_RL";
            this.Xep_loai_RL.StylePriority.UseFont = false;
            this.Xep_loai_RL.StylePriority.UseTextAlignment = false;
            this.Xep_loai_RL.Text = "Xep_loai_RL";
            this.Xep_loai_RL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.Xep_loai_RL.Weight = 0.39506088367810976D;
            // 
            // Tieu_de_chuc_danh4
            // 
            this.Tieu_de_chuc_danh4.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_chuc_danh4.LocationFloat = new DevExpress.Utils.PointFloat(433.9828F, 233.4999F);
            this.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4";
            this.Tieu_de_chuc_danh4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_chuc_danh4.SizeF = new System.Drawing.SizeF(285.5636F, 22.99997F);
            this.Tieu_de_chuc_danh4.StylePriority.UseFont = false;
            this.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = false;
            this.Tieu_de_chuc_danh4.Text = "Tieu_de_chuc_danh4";
            this.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Tieu_de_nguoi_ky4
            // 
            this.Tieu_de_nguoi_ky4.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_nguoi_ky4.LocationFloat = new DevExpress.Utils.PointFloat(9.999998F, 334.2914F);
            this.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4";
            this.Tieu_de_nguoi_ky4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_nguoi_ky4.SizeF = new System.Drawing.SizeF(285.5636F, 22.99997F);
            this.Tieu_de_nguoi_ky4.StylePriority.UseFont = false;
            this.Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = false;
            this.Tieu_de_nguoi_ky4.Text = "Tieu_de_nguoi_ky4";
            this.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.Tieu_de_nguoi_ky4.Visible = false;
            // 
            // Tieu_de_chuc_danh3
            // 
            this.Tieu_de_chuc_danh3.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_chuc_danh3.LocationFloat = new DevExpress.Utils.PointFloat(433.9828F, 256.5F);
            this.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3";
            this.Tieu_de_chuc_danh3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_chuc_danh3.SizeF = new System.Drawing.SizeF(285.5636F, 23F);
            this.Tieu_de_chuc_danh3.StylePriority.UseFont = false;
            this.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = false;
            this.Tieu_de_chuc_danh3.Text = "Tieu_de_chuc_danh3";
            this.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Tieu_de_nguoi_ky2
            // 
            this.Tieu_de_nguoi_ky2.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_nguoi_ky2.LocationFloat = new DevExpress.Utils.PointFloat(433.9827F, 279.5F);
            this.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2";
            this.Tieu_de_nguoi_ky2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_nguoi_ky2.SizeF = new System.Drawing.SizeF(285.5637F, 22.99997F);
            this.Tieu_de_nguoi_ky2.StylePriority.UseFont = false;
            this.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = false;
            this.Tieu_de_nguoi_ky2.Text = "Tieu_de_nguoi_ky2";
            this.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Tieu_de_chuc_danh2
            // 
            this.Tieu_de_chuc_danh2.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_chuc_danh2.LocationFloat = new DevExpress.Utils.PointFloat(411.3127F, 380.2914F);
            this.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2";
            this.Tieu_de_chuc_danh2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_chuc_danh2.SizeF = new System.Drawing.SizeF(330.9038F, 22.99997F);
            this.Tieu_de_chuc_danh2.StylePriority.UseFont = false;
            this.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = false;
            this.Tieu_de_chuc_danh2.Text = "Tieu_de_chuc_danh2";
            this.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Tieu_de_nguoi_ky1
            // 
            this.Tieu_de_nguoi_ky1.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_nguoi_ky1.LocationFloat = new DevExpress.Utils.PointFloat(8.880846F, 357.2914F);
            this.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1";
            this.Tieu_de_nguoi_ky1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_nguoi_ky1.SizeF = new System.Drawing.SizeF(293.893F, 22.99997F);
            this.Tieu_de_nguoi_ky1.StylePriority.UseFont = false;
            this.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = false;
            this.Tieu_de_nguoi_ky1.Text = "Tieu_de_nguoi_ky1";
            this.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Tieu_de_chuc_danh1
            // 
            this.Tieu_de_chuc_danh1.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_chuc_danh1.LocationFloat = new DevExpress.Utils.PointFloat(32.79247F, 256.5F);
            this.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1";
            this.Tieu_de_chuc_danh1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_chuc_danh1.SizeF = new System.Drawing.SizeF(246.0696F, 23F);
            this.Tieu_de_chuc_danh1.StylePriority.UseFont = false;
            this.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = false;
            this.Tieu_de_chuc_danh1.Text = "Tieu_de_chuc_danh1";
            this.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // Tieu_de_noi_ky
            // 
            this.Tieu_de_noi_ky.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Italic);
            this.Tieu_de_noi_ky.LocationFloat = new DevExpress.Utils.PointFloat(347.5389F, 210.5F);
            this.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky";
            this.Tieu_de_noi_ky.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Tieu_de_noi_ky.SizeF = new System.Drawing.SizeF(195.1692F, 23.00002F);
            this.Tieu_de_noi_ky.StylePriority.UseFont = false;
            this.Tieu_de_noi_ky.StylePriority.UsePadding = false;
            this.Tieu_de_noi_ky.StylePriority.UseTextAlignment = false;
            this.Tieu_de_noi_ky.Text = "Tieu_de_noi_ky";
            this.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            // 
            // Tieu_de_ngay_ky
            // 
            this.Tieu_de_ngay_ky.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Italic);
            this.Tieu_de_ngay_ky.LocationFloat = new DevExpress.Utils.PointFloat(542.7081F, 210.5F);
            this.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky";
            this.Tieu_de_ngay_ky.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Tieu_de_ngay_ky.SizeF = new System.Drawing.SizeF(185.4589F, 23.00002F);
            this.Tieu_de_ngay_ky.StylePriority.UseFont = false;
            this.Tieu_de_ngay_ky.StylePriority.UsePadding = false;
            this.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = false;
            this.Tieu_de_ngay_ky.Text = "Tieu_de_ngay_ky";
            this.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            // 
            // Tieu_de_nguoi_ky3
            // 
            this.Tieu_de_nguoi_ky3.Font = new System.Drawing.Font("Times New Roman", 9.75F, System.Drawing.FontStyle.Bold);
            this.Tieu_de_nguoi_ky3.LocationFloat = new DevExpress.Utils.PointFloat(410.071F, 357.2914F);
            this.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3";
            this.Tieu_de_nguoi_ky3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.Tieu_de_nguoi_ky3.SizeF = new System.Drawing.SizeF(333.3871F, 22.99997F);
            this.Tieu_de_nguoi_ky3.StylePriority.UseFont = false;
            this.Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = false;
            this.Tieu_de_nguoi_ky3.Text = "Tieu_de_nguoi_ky3";
            this.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // rptMARK_BangDiemSinhVien_TotNghiep_VLVH
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.TopMargin,
            this.BottomMargin,
            this.ReportHeader,
            this.PageHeader,
            this.ReportFooter});
            this.Margins = new System.Drawing.Printing.Margins(35, 24, 47, 32);
            this.PageHeight = 1169;
            this.PageWidth = 827;
            this.PaperKind = System.Drawing.Printing.PaperKind.A4;
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.XrControlStyle1});
            this.Version = "10.1";
            ((System.ComponentModel.ISupportInitialize)(this.RptMARK_BangDiemSinhVien_SubII1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.RptMARK_BangDiemSinhVien_SubI1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.XrTable2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.XrTable1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

		}
	}
}
