Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPRIRIZA_PhuLucVanBang
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_bac_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Loai_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngon_ngu_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thoi_gian_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_nhap_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Nam_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.TBCHT = New DevExpress.XtraReports.UI.XRLabel()
        Me.TBCHT4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_loai_HT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_de_tai = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thong_tin_QD = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblThong_tin_vb = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrLabel10, Me.XrLabel28, Me.Ho_ten, Me.XrLabel29, Me.Ngay_sinh, Me.XrLabel30, Me.Gioi_tinh, Me.XrLabel31, Me.Ma_sv, Me.XrLabel34, Me.Ten_bac_hoc, Me.XrLabel38, Me.Chuyen_nganh, Me.XrLabel32, Me.Loai_dao_tao, Me.XrLabel33, Me.Ngon_ngu_dao_tao, Me.XrLabel35, Me.Thoi_gian_dao_tao, Me.XrLabel37, Me.Ngay_nhap_hoc, Me.Khoa_hoc, Me.Ten_lop, Me.XrTable4})
        Me.ReportHeader.HeightF = 330.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(80.0!, 80.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLabel10
        '
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 20.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(568.0!, 30.0!)
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel10.Text = "PHỤ LỤC VĂN BẰNG"
        '
        'XrLabel28
        '
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel28.Text = "Họ và tên:"
        '
        'Ho_ten
        '
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 90.0!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.Ho_ten.Text = ""
        '
        'XrLabel29
        '
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 90.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel29.Text = "Ngày sinh:"
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 90.0!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(228.0!, 20.0!)
        Me.Ngay_sinh.Text = ""
        '
        'XrLabel30
        '
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel30.Text = "Giới tính:"
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 110.0!)
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.Gioi_tinh.Text = ""
        '
        'XrLabel31
        '
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 110.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel31.Text = "Mã sinh viên:"
        '
        'Ma_sv
        '
        Me.Ma_sv.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 110.0!)
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.SizeF = New System.Drawing.SizeF(228.0!, 20.0!)
        Me.Ma_sv.Text = ""
        '
        'XrLabel34
        '
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel34.Text = "Trình độ đào tạo:"
        '
        'Ten_bac_hoc
        '
        Me.Ten_bac_hoc.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 130.0!)
        Me.Ten_bac_hoc.Name = "Ten_bac_hoc"
        Me.Ten_bac_hoc.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.Ten_bac_hoc.Text = ""
        '
        'XrLabel38
        '
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 130.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel38.Text = "Chuyên ngành:"
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 130.0!)
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.SizeF = New System.Drawing.SizeF(228.0!, 20.0!)
        Me.Chuyen_nganh.Text = ""
        '
        'XrLabel32
        '
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 150.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel32.Text = "Loại hình đào tạo:"
        '
        'Loai_dao_tao
        '
        Me.Loai_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 150.0!)
        Me.Loai_dao_tao.Name = "Loai_dao_tao"
        Me.Loai_dao_tao.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.Loai_dao_tao.Text = ""
        '
        'XrLabel33
        '
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 150.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel33.Text = "Ngôn ngữ đào tạo:"
        '
        'Ngon_ngu_dao_tao
        '
        Me.Ngon_ngu_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 150.0!)
        Me.Ngon_ngu_dao_tao.Name = "Ngon_ngu_dao_tao"
        Me.Ngon_ngu_dao_tao.SizeF = New System.Drawing.SizeF(228.0!, 20.0!)
        Me.Ngon_ngu_dao_tao.Text = ""
        '
        'XrLabel35
        '
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 170.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel35.Text = "Thời gian đào tạo:"
        '
        'Thoi_gian_dao_tao
        '
        Me.Thoi_gian_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 170.0!)
        Me.Thoi_gian_dao_tao.Name = "Thoi_gian_dao_tao"
        Me.Thoi_gian_dao_tao.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.Thoi_gian_dao_tao.Text = ""
        '
        'XrLabel37
        '
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 170.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.XrLabel37.Text = "Ngày nhập học:"
        '
        'Ngay_nhap_hoc
        '
        Me.Ngay_nhap_hoc.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 170.0!)
        Me.Ngay_nhap_hoc.Name = "Ngay_nhap_hoc"
        Me.Ngay_nhap_hoc.SizeF = New System.Drawing.SizeF(228.0!, 20.0!)
        Me.Ngay_nhap_hoc.Text = ""
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 190.0!)
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.SizeF = New System.Drawing.SizeF(380.0!, 20.0!)
        Me.Khoa_hoc.Text = ""
        '
        'Ten_lop
        '
        Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 190.0!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.SizeF = New System.Drawing.SizeF(378.0!, 20.0!)
        Me.Ten_lop.Text = ""
        '
        'XrTable4
        '
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.SizeF = New System.Drawing.SizeF(768.0!, 50.0!)
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6})
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "KẾT QUẢ HỌC TẬP"
        Me.XrTableCell5.Weight = 4.0R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell10})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "TT"
        Me.XrTableCell6.Weight = 0.5R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Tên học phần"
        Me.XrTableCell7.Weight = 2.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Số tín chỉ"
        Me.XrTableCell8.Weight = 0.5R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Điểm"
        Me.XrTableCell10.Weight = 1.0R
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Nam_hoc, Me.XrSubreport1})
        Me.Detail.HeightF = 50.0!
        Me.Detail.Name = "Detail"
        '
        'Nam_hoc
        '
        Me.Nam_hoc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Nam_hoc.Name = "Nam_hoc"
        Me.Nam_hoc.SizeF = New System.Drawing.SizeF(768.0!, 25.0!)
        Me.Nam_hoc.Text = ""
        '
        'XrSubreport1
        '
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(768.0!, 25.0!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TBCHT, Me.TBCHT4, Me.Xep_loai_HT, Me.Ten_de_tai, Me.Thong_tin_QD, Me.lblThong_tin_vb, Me.Tieu_de_noi_ky, Me.Tieu_de_chuc_danh3, Me.Tieu_de_chuc_danh4, Me.Tieu_de_nguoi_ky3, Me.Tieu_de_nguoi_ky4})
        Me.ReportFooter.HeightF = 330.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'TBCHT
        '
        Me.TBCHT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.SizeF = New System.Drawing.SizeF(768.0!, 20.0!)
        Me.TBCHT.Text = ""
        '
        'TBCHT4
        '
        Me.TBCHT4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.0!)
        Me.TBCHT4.Name = "TBCHT4"
        Me.TBCHT4.SizeF = New System.Drawing.SizeF(768.0!, 20.0!)
        Me.TBCHT4.Text = ""
        '
        'Xep_loai_HT
        '
        Me.Xep_loai_HT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.Xep_loai_HT.Name = "Xep_loai_HT"
        Me.Xep_loai_HT.SizeF = New System.Drawing.SizeF(768.0!, 20.0!)
        Me.Xep_loai_HT.Text = ""
        '
        'Ten_de_tai
        '
        Me.Ten_de_tai.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 70.0!)
        Me.Ten_de_tai.Name = "Ten_de_tai"
        Me.Ten_de_tai.SizeF = New System.Drawing.SizeF(768.0!, 20.0!)
        Me.Ten_de_tai.Text = ""
        '
        'Thong_tin_QD
        '
        Me.Thong_tin_QD.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.0!)
        Me.Thong_tin_QD.Name = "Thong_tin_QD"
        Me.Thong_tin_QD.SizeF = New System.Drawing.SizeF(768.0!, 20.0!)
        Me.Thong_tin_QD.Text = ""
        '
        'lblThong_tin_vb
        '
        Me.lblThong_tin_vb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.lblThong_tin_vb.Name = "lblThong_tin_vb"
        Me.lblThong_tin_vb.SizeF = New System.Drawing.SizeF(768.0!, 20.0!)
        Me.lblThong_tin_vb.Text = ""
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 140.0!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(368.0!, 20.0!)
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_noi_ky.Text = ""
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 160.0!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(368.0!, 20.0!)
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_chuc_danh3.Text = ""
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 160.0!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(368.0!, 20.0!)
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_chuc_danh4.Text = ""
        '
        'Tieu_de_nguoi_ky3
        '
        Me.Tieu_de_nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 260.0!)
        Me.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3"
        Me.Tieu_de_nguoi_ky3.SizeF = New System.Drawing.SizeF(368.0!, 20.0!)
        Me.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_nguoi_ky3.Text = ""
        '
        'Tieu_de_nguoi_ky4
        '
        Me.Tieu_de_nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 260.0!)
        Me.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.SizeF = New System.Drawing.SizeF(368.0!, 20.0!)
        Me.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_nguoi_ky4.Text = ""
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'rptPRIRIZA_PhuLucVanBang
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.Detail, Me.ReportFooter, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Margins = New System.Drawing.Printing.Margins(30, 29, 30, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "16.1"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
End Class
End Namespace
