Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptThongKeKetQuaHocTap
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_phong_ban = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Hoc_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nam_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_he = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_du_thi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_Xuatsac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_phantram_xuatsac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_phantram_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_phantram_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_trungbinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_phantram_trungbinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_phantram_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_du_thi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_Xuatsac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_phantram_xuatsac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_phantram_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_phantram_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_trungbinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_phantram_trungbinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.g_phantram_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Du_thi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XuatSac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PhanTram_XuatSac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PhanTram_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PhanTram_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TrungBinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PhanTram_Trungbinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PhanTram_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_in = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 26.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.Tieu_de_phong_ban, Me.Tieu_de_ten_truong})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 48.68055!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(103.7224!, 46.68055!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(86.45836!, 2.0!)
        '
        'Tieu_de_phong_ban
        '
        Me.Tieu_de_phong_ban.Dpi = 100.0!
        Me.Tieu_de_phong_ban.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_phong_ban.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.Tieu_de_phong_ban.Name = "Tieu_de_phong_ban"
        Me.Tieu_de_phong_ban.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_phong_ban.SizeF = New System.Drawing.SizeF(294.1518!, 23.0!)
        Me.Tieu_de_phong_ban.StylePriority.UseFont = False
        Me.Tieu_de_phong_ban.StylePriority.UseTextAlignment = False
        Me.Tieu_de_phong_ban.Text = "PHÒNG ĐÀO TẠO"
        Me.Tieu_de_phong_ban.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(294.1518!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG ĐẠI HỌC KHOA HỌC"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de
        '
        Me.Tieu_de.Dpi = 100.0!
        Me.Tieu_de.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.4583677!, 0.0!)
        Me.Tieu_de.Name = "Tieu_de"
        Me.Tieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de.SizeF = New System.Drawing.SizeF(751.5417!, 24.12498!)
        Me.Tieu_de.StylePriority.UseFont = False
        Me.Tieu_de.StylePriority.UseTextAlignment = False
        Me.Tieu_de.Text = "THỐNG KÊ KẾT QUẢ HỌC TẬP THEO KHỐI LỚP"
        Me.Tieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrLabel2.ForeColor = System.Drawing.Color.Blue
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(278.0885!, 51.65284!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(45.0!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.Text = "Học kỳ"
        '
        'Hoc_ky
        '
        Me.Hoc_ky.Dpi = 100.0!
        Me.Hoc_ky.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Hoc_ky.ForeColor = System.Drawing.Color.Blue
        Me.Hoc_ky.LocationFloat = New DevExpress.Utils.PointFloat(323.0887!, 51.65291!)
        Me.Hoc_ky.Name = "Hoc_ky"
        Me.Hoc_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Hoc_ky.SizeF = New System.Drawing.SizeF(18.0!, 23.0!)
        Me.Hoc_ky.StylePriority.UseFont = False
        Me.Hoc_ky.StylePriority.UseForeColor = False
        Me.Hoc_ky.StylePriority.UseTextAlignment = False
        Me.Hoc_ky.Text = "2"
        Me.Hoc_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrLabel3.ForeColor = System.Drawing.Color.Blue
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(341.0887!, 51.65297!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(64.0!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.Text = "- Năm học"
        '
        'Nam_hoc
        '
        Me.Nam_hoc.Dpi = 100.0!
        Me.Nam_hoc.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Nam_hoc.ForeColor = System.Drawing.Color.Blue
        Me.Nam_hoc.LocationFloat = New DevExpress.Utils.PointFloat(405.5886!, 51.65291!)
        Me.Nam_hoc.Name = "Nam_hoc"
        Me.Nam_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam_hoc.SizeF = New System.Drawing.SizeF(64.58331!, 23.0!)
        Me.Nam_hoc.StylePriority.UseFont = False
        Me.Nam_hoc.StylePriority.UseForeColor = False
        Me.Nam_hoc.StylePriority.UseTextAlignment = False
        Me.Nam_hoc.Text = "2019-2020"
        Me.Nam_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Ten_he
        '
        Me.Ten_he.Dpi = 100.0!
        Me.Ten_he.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Ten_he.ForeColor = System.Drawing.Color.Blue
        Me.Ten_he.LocationFloat = New DevExpress.Utils.PointFloat(0.4583677!, 24.12497!)
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_he.SizeF = New System.Drawing.SizeF(751.5417!, 23.0!)
        Me.Ten_he.StylePriority.UseFont = False
        Me.Ten_he.StylePriority.UseForeColor = False
        Me.Ten_he.StylePriority.UseTextAlignment = False
        Me.Ten_he.Text = "Ten_he"
        Me.Ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de, Me.Nam_hoc, Me.XrLabel3, Me.Ten_he, Me.Hoc_ky, Me.XrLabel2, Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 149.653!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.ForeColor = System.Drawing.Color.Blue
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.4583994!, 74.65295!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(751.5417!, 75.0!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseForeColor = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 2
        Me.XrTableCell1.Text = "Khoa/Khối lớp"
        Me.XrTableCell1.Weight = 3.196597342750607R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 2
        Me.XrTableCell2.Text = "SL Dự Thi"
        Me.XrTableCell2.Weight = 0.7930914147099482R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Xuất sắc"
        Me.XrTableCell3.Weight = 0.8066186214388892R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Giỏi"
        Me.XrTableCell4.Weight = 0.7893217384609552R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Khá"
        Me.XrTableCell5.Weight = 0.8004106792523409R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Trung bình"
        Me.XrTableCell6.Weight = 0.8004113289584831R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Kém"
        Me.XrTableCell7.Weight = 0.8135488744287762R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell19, Me.XrTableCell10, Me.XrTableCell18, Me.XrTableCell11, Me.XrTableCell17, Me.XrTableCell12, Me.XrTableCell16, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell14})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 3.196597342750607R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "%"
        Me.XrTableCell10.Weight = 0.4033093107194446R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "%"
        Me.XrTableCell11.Weight = 0.3946608692304776R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "%"
        Me.XrTableCell12.Weight = 0.40020533962617044R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "%"
        Me.XrTableCell13.Weight = 0.40020566447924155R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "%"
        Me.XrTableCell14.Weight = 0.4067744372143881R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "SL"
        Me.XrTableCell15.Weight = 0.4067744372143881R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "SL"
        Me.XrTableCell16.Weight = 0.40020566447924155R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "SL"
        Me.XrTableCell17.Weight = 0.40020533962617044R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "SL"
        Me.XrTableCell18.Weight = 0.3946608692304776R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "SL"
        Me.XrTableCell19.Weight = 0.4033093107194446R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.7930914147099482R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.Tong_du_thi, Me.Tong_Xuatsac, Me.Tong_phantram_xuatsac, Me.Tong_gioi, Me.Tong_phantram_gioi, Me.Tong_kha, Me.Tong_phantram_kha, Me.Tong_trungbinh, Me.Tong_phantram_trungbinh, Me.Tong_kem, Me.Tong_phantram_kem})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.ForeColor = System.Drawing.Color.Black
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseForeColor = False
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Toàn Hệ Đào Tạo"
        Me.XrTableCell20.Weight = 3.196597342750607R
        '
        'Tong_du_thi
        '
        Me.Tong_du_thi.Dpi = 100.0!
        Me.Tong_du_thi.Name = "Tong_du_thi"
        Me.Tong_du_thi.Text = "Tong_du_thi"
        Me.Tong_du_thi.Weight = 0.7930914147099482R
        '
        'Tong_Xuatsac
        '
        Me.Tong_Xuatsac.Dpi = 100.0!
        Me.Tong_Xuatsac.Name = "Tong_Xuatsac"
        Me.Tong_Xuatsac.Text = "Tong_Xuatsac"
        Me.Tong_Xuatsac.Weight = 0.4033093107194446R
        '
        'Tong_phantram_xuatsac
        '
        Me.Tong_phantram_xuatsac.Dpi = 100.0!
        Me.Tong_phantram_xuatsac.Name = "Tong_phantram_xuatsac"
        Me.Tong_phantram_xuatsac.Text = "Tong_phantram_xuatsac"
        Me.Tong_phantram_xuatsac.Weight = 0.4033093107194446R
        '
        'Tong_gioi
        '
        Me.Tong_gioi.Dpi = 100.0!
        Me.Tong_gioi.Name = "Tong_gioi"
        Me.Tong_gioi.Text = "Tong_gioi"
        Me.Tong_gioi.Weight = 0.3946608692304776R
        '
        'Tong_phantram_gioi
        '
        Me.Tong_phantram_gioi.Dpi = 100.0!
        Me.Tong_phantram_gioi.Name = "Tong_phantram_gioi"
        Me.Tong_phantram_gioi.Text = "Tong_phantram_gioi"
        Me.Tong_phantram_gioi.Weight = 0.3946608692304776R
        '
        'Tong_kha
        '
        Me.Tong_kha.Dpi = 100.0!
        Me.Tong_kha.Name = "Tong_kha"
        Me.Tong_kha.Text = "Tong_kha"
        Me.Tong_kha.Weight = 0.40020533962617044R
        '
        'Tong_phantram_kha
        '
        Me.Tong_phantram_kha.Dpi = 100.0!
        Me.Tong_phantram_kha.Name = "Tong_phantram_kha"
        Me.Tong_phantram_kha.Text = "Tong_phantram_kha"
        Me.Tong_phantram_kha.Weight = 0.40020533962617044R
        '
        'Tong_trungbinh
        '
        Me.Tong_trungbinh.Dpi = 100.0!
        Me.Tong_trungbinh.Name = "Tong_trungbinh"
        Me.Tong_trungbinh.Text = "Tong_trungbinh"
        Me.Tong_trungbinh.Weight = 0.40020566447924155R
        '
        'Tong_phantram_trungbinh
        '
        Me.Tong_phantram_trungbinh.Dpi = 100.0!
        Me.Tong_phantram_trungbinh.Name = "Tong_phantram_trungbinh"
        Me.Tong_phantram_trungbinh.Text = "Tong_phantram_trungbinh"
        Me.Tong_phantram_trungbinh.Weight = 0.40020566447924155R
        '
        'Tong_kem
        '
        Me.Tong_kem.Dpi = 100.0!
        Me.Tong_kem.Name = "Tong_kem"
        Me.Tong_kem.Text = "Tong_kem"
        Me.Tong_kem.Weight = 0.4067744372143881R
        '
        'Tong_phantram_kem
        '
        Me.Tong_phantram_kem.Dpi = 100.0!
        Me.Tong_phantram_kem.Name = "Tong_phantram_kem"
        Me.Tong_phantram_kem.Text = "Tong_phantram_kem"
        Me.Tong_phantram_kem.Weight = 0.4067744372143881R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable2
        '
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.ForeColor = System.Drawing.Color.Blue
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.4583677!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(751.5417!, 25.0!)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseForeColor = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_khoa, Me.g_du_thi, Me.g_Xuatsac, Me.g_phantram_xuatsac, Me.g_gioi, Me.g_phantram_gioi, Me.g_kha, Me.g_phantram_kha, Me.g_trungbinh, Me.g_phantram_trungbinh, Me.g_kem, Me.g_phantram_kem})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.ForeColor = System.Drawing.Color.Black
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.StylePriority.UseForeColor = False
        Me.XrTableRow6.Weight = 1.0R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Dpi = 100.0!
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.Text = "Toàn Hệ Đào Tạo"
        Me.Ten_khoa.Weight = 3.196597342750607R
        '
        'g_du_thi
        '
        Me.g_du_thi.Dpi = 100.0!
        Me.g_du_thi.Name = "g_du_thi"
        Me.g_du_thi.Text = "Tong_du_thi"
        Me.g_du_thi.Weight = 0.7930914147099482R
        '
        'g_Xuatsac
        '
        Me.g_Xuatsac.Dpi = 100.0!
        Me.g_Xuatsac.Name = "g_Xuatsac"
        Me.g_Xuatsac.Text = "Tong_Xuatsac"
        Me.g_Xuatsac.Weight = 0.4033093107194446R
        '
        'g_phantram_xuatsac
        '
        Me.g_phantram_xuatsac.Dpi = 100.0!
        Me.g_phantram_xuatsac.Name = "g_phantram_xuatsac"
        Me.g_phantram_xuatsac.Text = "Tong_phantram_xuatsac"
        Me.g_phantram_xuatsac.Weight = 0.4033093107194446R
        '
        'g_gioi
        '
        Me.g_gioi.Dpi = 100.0!
        Me.g_gioi.Name = "g_gioi"
        Me.g_gioi.Text = "Tong_gioi"
        Me.g_gioi.Weight = 0.3946608692304776R
        '
        'g_phantram_gioi
        '
        Me.g_phantram_gioi.Dpi = 100.0!
        Me.g_phantram_gioi.Name = "g_phantram_gioi"
        Me.g_phantram_gioi.Text = "Tong_phantram_gioi"
        Me.g_phantram_gioi.Weight = 0.3946608692304776R
        '
        'g_kha
        '
        Me.g_kha.Dpi = 100.0!
        Me.g_kha.Name = "g_kha"
        Me.g_kha.Text = "Tong_kha"
        Me.g_kha.Weight = 0.40020533962617044R
        '
        'g_phantram_kha
        '
        Me.g_phantram_kha.Dpi = 100.0!
        Me.g_phantram_kha.Name = "g_phantram_kha"
        Me.g_phantram_kha.Text = "Tong_phantram_kha"
        Me.g_phantram_kha.Weight = 0.40020533962617044R
        '
        'g_trungbinh
        '
        Me.g_trungbinh.Dpi = 100.0!
        Me.g_trungbinh.Name = "g_trungbinh"
        Me.g_trungbinh.Text = "Tong_trungbinh"
        Me.g_trungbinh.Weight = 0.40020566447924155R
        '
        'g_phantram_trungbinh
        '
        Me.g_phantram_trungbinh.Dpi = 100.0!
        Me.g_phantram_trungbinh.Name = "g_phantram_trungbinh"
        Me.g_phantram_trungbinh.Text = "Tong_phantram_trungbinh"
        Me.g_phantram_trungbinh.Weight = 0.40020566447924155R
        '
        'g_kem
        '
        Me.g_kem.Dpi = 100.0!
        Me.g_kem.Name = "g_kem"
        Me.g_kem.Text = "Tong_kem"
        Me.g_kem.Weight = 0.4067744372143881R
        '
        'g_phantram_kem
        '
        Me.g_phantram_kem.Dpi = 100.0!
        Me.g_phantram_kem.Name = "g_phantram_kem"
        Me.g_phantram_kem.Text = "Tong_phantram_kem"
        Me.g_phantram_kem.Weight = 0.4067744372143881R
        '
        'XrTable3
        '
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.ForeColor = System.Drawing.Color.Blue
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.4583677!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(751.5417!, 25.0!)
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseForeColor = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_lop, Me.Du_thi, Me.XuatSac, Me.PhanTram_XuatSac, Me.Gioi, Me.PhanTram_Gioi, Me.Kha, Me.PhanTram_Kha, Me.TrungBinh, Me.PhanTram_Trungbinh, Me.Kem, Me.PhanTram_kem})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.ForeColor = System.Drawing.Color.Black
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseForeColor = False
        Me.XrTableRow4.Weight = 1.0R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Text = "Toàn Hệ Đào Tạo"
        Me.Ten_lop.Weight = 3.196597342750607R
        '
        'Du_thi
        '
        Me.Du_thi.Dpi = 100.0!
        Me.Du_thi.Name = "Du_thi"
        Me.Du_thi.Text = "Tong_du_thi"
        Me.Du_thi.Weight = 0.7930914147099482R
        '
        'XuatSac
        '
        Me.XuatSac.Dpi = 100.0!
        Me.XuatSac.Name = "XuatSac"
        Me.XuatSac.Text = "Tong_Xuatsac"
        Me.XuatSac.Weight = 0.4033093107194446R
        '
        'PhanTram_XuatSac
        '
        Me.PhanTram_XuatSac.Dpi = 100.0!
        Me.PhanTram_XuatSac.Name = "PhanTram_XuatSac"
        Me.PhanTram_XuatSac.Text = "Tong_phantram_xuatsac"
        Me.PhanTram_XuatSac.Weight = 0.4033093107194446R
        '
        'Gioi
        '
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.Text = "Tong_gioi"
        Me.Gioi.Weight = 0.3946608692304776R
        '
        'PhanTram_Gioi
        '
        Me.PhanTram_Gioi.Dpi = 100.0!
        Me.PhanTram_Gioi.Name = "PhanTram_Gioi"
        Me.PhanTram_Gioi.Text = "Tong_phantram_gioi"
        Me.PhanTram_Gioi.Weight = 0.3946608692304776R
        '
        'Kha
        '
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.Text = "Tong_kha"
        Me.Kha.Weight = 0.40020533962617044R
        '
        'PhanTram_Kha
        '
        Me.PhanTram_Kha.Dpi = 100.0!
        Me.PhanTram_Kha.Name = "PhanTram_Kha"
        Me.PhanTram_Kha.Text = "Tong_phantram_kha"
        Me.PhanTram_Kha.Weight = 0.40020533962617044R
        '
        'TrungBinh
        '
        Me.TrungBinh.Dpi = 100.0!
        Me.TrungBinh.Name = "TrungBinh"
        Me.TrungBinh.Text = "Tong_trungbinh"
        Me.TrungBinh.Weight = 0.40020566447924155R
        '
        'PhanTram_Trungbinh
        '
        Me.PhanTram_Trungbinh.Dpi = 100.0!
        Me.PhanTram_Trungbinh.Name = "PhanTram_Trungbinh"
        Me.PhanTram_Trungbinh.Text = "Tong_phantram_trungbinh"
        Me.PhanTram_Trungbinh.Weight = 0.40508422668604643R
        '
        'Kem
        '
        Me.Kem.Dpi = 100.0!
        Me.Kem.Name = "Kem"
        Me.Kem.Text = "Tong_kem"
        Me.Kem.Weight = 0.4018958750075832R
        '
        'PhanTram_kem
        '
        Me.PhanTram_kem.Dpi = 100.0!
        Me.PhanTram_kem.Name = "PhanTram_kem"
        Me.PhanTram_kem.Text = "Tong_phantram_kem"
        Me.PhanTram_kem.Weight = 0.4067744372143881R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Ngay_in, Me.Tieu_de_nguoi_ky2, Me.Tieu_de_chuc_danh2, Me.Tieu_de_nguoi_ky1, Me.Tieu_de_chuc_danh1, Me.Tieu_de_noi_ky, Me.Tieu_de_ngay_ky})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 151.4166!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ky2
        '
        Me.Tieu_de_nguoi_ky2.Dpi = 100.0!
        Me.Tieu_de_nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(448.2292!, 128.4166!)
        Me.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky2.SizeF = New System.Drawing.SizeF(257.4661!, 22.99995!)
        Me.Tieu_de_nguoi_ky2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky2.Text = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2
        '
        Me.Tieu_de_chuc_danh2.Dpi = 100.0!
        Me.Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(448.2292!, 23.00002!)
        Me.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(257.4661!, 22.99999!)
        Me.Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2.Text = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky1
        '
        Me.Tieu_de_nguoi_ky1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ky1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky1.LocationFloat = New DevExpress.Utils.PointFloat(38.09034!, 128.4166!)
        Me.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky1.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_nguoi_ky1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky1.Text = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ky1.Visible = False
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Dpi = 100.0!
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(38.09035!, 22.99995!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_chuc_danh1.Visible = False
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Dpi = 100.0!
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(423.305!, 0.0!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(105.1458!, 22.99998!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Dpi = 100.0!
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(528.4508!, 0.0!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(185.4589!, 23.00002!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_in
        '
        Me.Ngay_in.Dpi = 100.0!
        Me.Ngay_in.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ngay_in.LocationFloat = New DevExpress.Utils.PointFloat(38.54869!, 0.0!)
        Me.Ngay_in.Name = "Ngay_in"
        Me.Ngay_in.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_in.SizeF = New System.Drawing.SizeF(207.8125!, 23.00002!)
        Me.Ngay_in.StylePriority.UseFont = False
        Me.Ngay_in.StylePriority.UseTextAlignment = False
        Me.Ngay_in.Text = "Tieu_de_ngay_ky"
        Me.Ngay_in.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rptThongKeKetQuaHocTap
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(36, 39, 25, 26)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_phong_ban As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Hoc_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_he As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Du_thi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XuatSac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PhanTram_XuatSac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PhanTram_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PhanTram_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TrungBinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PhanTram_Trungbinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PhanTram_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_du_thi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_Xuatsac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_phantram_xuatsac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_phantram_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_phantram_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_trungbinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_phantram_trungbinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_phantram_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_du_thi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_Xuatsac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_phantram_xuatsac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_phantram_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_phantram_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_trungbinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_phantram_trungbinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents g_phantram_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Ngay_in As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
