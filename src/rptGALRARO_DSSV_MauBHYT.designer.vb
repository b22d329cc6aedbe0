Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGALRARO_DSSV_MauBHYT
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

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Phuong_an = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_so_BHXH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_the_BHYT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_so_BHXH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Da_co_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chi_co_nam_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dan_toc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Quoc_tich = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Noi_cap_giay_KS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dia_chi_lien_he = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tinh_KCB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Benh_vien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le_dong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Thoi_han_the_BHYT_tu_ngay = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_thang = New DevExpress.XtraReports.UI.XRTableCell()
        Me.He_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_tien_dong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Muc_tien_dong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_bien_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_bien_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lop_ma_SV = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_CMT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Muc_huong_BHYT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_dien_thoai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 29.79174!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.Transparent
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2329.0!, 29.79174!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Phuong_an, Me.Ho_ten, Me.Ma_so_BHXH, Me.Ma_the_BHYT, Me.So_so_BHXH, Me.Da_co_so, Me.Ngay_sinh, Me.Chi_co_nam_sinh, Me.Gioi_tinh, Me.Dan_toc, Me.Quoc_tich, Me.Noi_cap_giay_KS, Me.Dia_chi_lien_he, Me.Tinh_KCB, Me.Benh_vien, Me.Ty_le_dong, Me.Thoi_han_the_BHYT_tu_ngay, Me.So_thang, Me.He_so, Me.So_tien_dong, Me.Muc_tien_dong, Me.So_bien_lai, Me.Ngay_bien_lai, Me.Lop_ma_SV, Me.Ghi_chu, Me.So_CMT, Me.Muc_huong_BHYT, Me.So_dien_thoai})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'STT
        '
        Me.STT.BackColor = System.Drawing.Color.PowderBlue
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        Me.STT.StylePriority.UseBackColor = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary1
        Me.STT.Text = "1"
        Me.STT.Weight = 0.219124569702274R
        '
        'Phuong_an
        '
        Me.Phuong_an.BackColor = System.Drawing.Color.PowderBlue
        Me.Phuong_an.Dpi = 100.0!
        Me.Phuong_an.Name = "Phuong_an"
        Me.Phuong_an.StylePriority.UseBackColor = False
        Me.Phuong_an.Text = "Tăng mới"
        Me.Phuong_an.Weight = 0.3340706333922744R
        '
        'Ho_ten
        '
        Me.Ho_ten.BackColor = System.Drawing.Color.Cornsilk
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.StylePriority.UseBackColor = False
        Me.Ho_ten.Text = "Nguyễn Thị A"
        Me.Ho_ten.Weight = 0.8184986233950358R
        '
        'Ma_so_BHXH
        '
        Me.Ma_so_BHXH.BackColor = System.Drawing.Color.Cornsilk
        Me.Ma_so_BHXH.Dpi = 100.0!
        Me.Ma_so_BHXH.Name = "Ma_so_BHXH"
        Me.Ma_so_BHXH.StylePriority.UseBackColor = False
        Me.Ma_so_BHXH.Text = "1234567890"
        Me.Ma_so_BHXH.Weight = 0.49995547298471976R
        '
        'Ma_the_BHYT
        '
        Me.Ma_the_BHYT.BackColor = System.Drawing.Color.PowderBlue
        Me.Ma_the_BHYT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_the_BHYT.Dpi = 100.0!
        Me.Ma_the_BHYT.Name = "Ma_the_BHYT"
        Me.Ma_the_BHYT.StylePriority.UseBackColor = False
        Me.Ma_the_BHYT.StylePriority.UseBorders = False
        Me.Ma_the_BHYT.Weight = 0.5439913884188252R
        '
        'So_so_BHXH
        '
        Me.So_so_BHXH.BackColor = System.Drawing.Color.PowderBlue
        Me.So_so_BHXH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_so_BHXH.Dpi = 100.0!
        Me.So_so_BHXH.Name = "So_so_BHXH"
        Me.So_so_BHXH.StylePriority.UseBackColor = False
        Me.So_so_BHXH.StylePriority.UseBorders = False
        Me.So_so_BHXH.Weight = 0.5564227501085035R
        '
        'Da_co_so
        '
        Me.Da_co_so.BackColor = System.Drawing.Color.PowderBlue
        Me.Da_co_so.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Da_co_so.Dpi = 100.0!
        Me.Da_co_so.Name = "Da_co_so"
        Me.Da_co_so.StylePriority.UseBackColor = False
        Me.Da_co_so.StylePriority.UseBorders = False
        Me.Da_co_so.Weight = 0.29478004557182735R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.BackColor = System.Drawing.Color.Cornsilk
        Me.Ngay_sinh.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.StylePriority.UseBackColor = False
        Me.Ngay_sinh.StylePriority.UseBorders = False
        Me.Ngay_sinh.Text = "01/01/2001"
        Me.Ngay_sinh.Weight = 0.5794807252419777R
        '
        'Chi_co_nam_sinh
        '
        Me.Chi_co_nam_sinh.BackColor = System.Drawing.Color.PowderBlue
        Me.Chi_co_nam_sinh.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chi_co_nam_sinh.Dpi = 100.0!
        Me.Chi_co_nam_sinh.Name = "Chi_co_nam_sinh"
        Me.Chi_co_nam_sinh.StylePriority.UseBackColor = False
        Me.Chi_co_nam_sinh.StylePriority.UseBorders = False
        Me.Chi_co_nam_sinh.Weight = 0.3663048840859322R
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.BackColor = System.Drawing.Color.Cornsilk
        Me.Gioi_tinh.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gioi_tinh.Dpi = 100.0!
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.StylePriority.UseBackColor = False
        Me.Gioi_tinh.StylePriority.UseBorders = False
        Me.Gioi_tinh.Text = "Nữ"
        Me.Gioi_tinh.Weight = 0.3910935916862177R
        '
        'Dan_toc
        '
        Me.Dan_toc.BackColor = System.Drawing.Color.PowderBlue
        Me.Dan_toc.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dan_toc.Dpi = 100.0!
        Me.Dan_toc.Name = "Dan_toc"
        Me.Dan_toc.StylePriority.UseBackColor = False
        Me.Dan_toc.StylePriority.UseBorders = False
        Me.Dan_toc.Text = "Kinh" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Dan_toc.Weight = 0.44562555309672147R
        '
        'Quoc_tich
        '
        Me.Quoc_tich.BackColor = System.Drawing.Color.PowderBlue
        Me.Quoc_tich.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Quoc_tich.Dpi = 100.0!
        Me.Quoc_tich.Name = "Quoc_tich"
        Me.Quoc_tich.StylePriority.UseBackColor = False
        Me.Quoc_tich.StylePriority.UseBorders = False
        Me.Quoc_tich.Text = "Việt Nam"
        Me.Quoc_tich.Weight = 0.5249469483143577R
        '
        'Noi_cap_giay_KS
        '
        Me.Noi_cap_giay_KS.BackColor = System.Drawing.Color.PowderBlue
        Me.Noi_cap_giay_KS.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Noi_cap_giay_KS.Dpi = 100.0!
        Me.Noi_cap_giay_KS.Name = "Noi_cap_giay_KS"
        Me.Noi_cap_giay_KS.StylePriority.UseBackColor = False
        Me.Noi_cap_giay_KS.StylePriority.UseBorders = False
        Me.Noi_cap_giay_KS.Text = "Khuê Trung; Cẩm Lệ; Đà Nẵng"
        Me.Noi_cap_giay_KS.Weight = 0.6191406966439492R
        '
        'Dia_chi_lien_he
        '
        Me.Dia_chi_lien_he.BackColor = System.Drawing.Color.PowderBlue
        Me.Dia_chi_lien_he.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dia_chi_lien_he.Dpi = 100.0!
        Me.Dia_chi_lien_he.Name = "Dia_chi_lien_he"
        Me.Dia_chi_lien_he.StylePriority.UseBackColor = False
        Me.Dia_chi_lien_he.StylePriority.UseBorders = False
        Me.Dia_chi_lien_he.Text = "10 Đường Mẫu; Khuê Trung; Cẩm Lệ; Đà Nẵng"
        Me.Dia_chi_lien_he.Weight = 0.7918399761540905R
        '
        'Tinh_KCB
        '
        Me.Tinh_KCB.BackColor = System.Drawing.Color.PowderBlue
        Me.Tinh_KCB.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Tinh_KCB.Dpi = 100.0!
        Me.Tinh_KCB.Name = "Tinh_KCB"
        Me.Tinh_KCB.StylePriority.UseBackColor = False
        Me.Tinh_KCB.StylePriority.UseBorders = False
        Me.Tinh_KCB.Text = "TP Đà Nẵng"
        Me.Tinh_KCB.Weight = 0.4315702441079782R
        '
        'Benh_vien
        '
        Me.Benh_vien.BackColor = System.Drawing.Color.PowderBlue
        Me.Benh_vien.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Benh_vien.Dpi = 100.0!
        Me.Benh_vien.Name = "Benh_vien"
        Me.Benh_vien.StylePriority.UseBackColor = False
        Me.Benh_vien.StylePriority.UseBorders = False
        Me.Benh_vien.Text = "Bệnh viện Quân Y 17 - Cục Hậu cần Quân Khu V"
        Me.Benh_vien.Weight = 0.6298719166349515R
        '
        'Ty_le_dong
        '
        Me.Ty_le_dong.BackColor = System.Drawing.Color.PowderBlue
        Me.Ty_le_dong.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ty_le_dong.Dpi = 100.0!
        Me.Ty_le_dong.Name = "Ty_le_dong"
        Me.Ty_le_dong.StylePriority.UseBackColor = False
        Me.Ty_le_dong.StylePriority.UseBorders = False
        Me.Ty_le_dong.Text = "4.5"
        Me.Ty_le_dong.Weight = 0.36712151971779294R
        '
        'Thoi_han_the_BHYT_tu_ngay
        '
        Me.Thoi_han_the_BHYT_tu_ngay.BackColor = System.Drawing.Color.Cornsilk
        Me.Thoi_han_the_BHYT_tu_ngay.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Thoi_han_the_BHYT_tu_ngay.Dpi = 100.0!
        Me.Thoi_han_the_BHYT_tu_ngay.Name = "Thoi_han_the_BHYT_tu_ngay"
        Me.Thoi_han_the_BHYT_tu_ngay.StylePriority.UseBackColor = False
        Me.Thoi_han_the_BHYT_tu_ngay.StylePriority.UseBorders = False
        Me.Thoi_han_the_BHYT_tu_ngay.Text = "1/12/2023"
        Me.Thoi_han_the_BHYT_tu_ngay.Weight = 0.5059323273832512R
        '
        'So_thang
        '
        Me.So_thang.BackColor = System.Drawing.Color.Cornsilk
        Me.So_thang.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_thang.Dpi = 100.0!
        Me.So_thang.Name = "So_thang"
        Me.So_thang.StylePriority.UseBackColor = False
        Me.So_thang.StylePriority.UseBorders = False
        Me.So_thang.Text = "2"
        Me.So_thang.Weight = 0.2828423557473434R
        '
        'He_so
        '
        Me.He_so.BackColor = System.Drawing.Color.PowderBlue
        Me.He_so.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.He_so.Dpi = 100.0!
        Me.He_so.Name = "He_so"
        Me.He_so.StylePriority.UseBackColor = False
        Me.He_so.StylePriority.UseBorders = False
        Me.He_so.Text = "1"
        Me.He_so.Weight = 0.34233394681570506R
        '
        'So_tien_dong
        '
        Me.So_tien_dong.BackColor = System.Drawing.Color.PowderBlue
        Me.So_tien_dong.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_tien_dong.Dpi = 100.0!
        Me.So_tien_dong.Name = "So_tien_dong"
        Me.So_tien_dong.StylePriority.UseBackColor = False
        Me.So_tien_dong.StylePriority.UseBorders = False
        Me.So_tien_dong.Text = "1490000"
        Me.So_tien_dong.Weight = 0.3770328815340535R
        '
        'Muc_tien_dong
        '
        Me.Muc_tien_dong.BackColor = System.Drawing.Color.Cornsilk
        Me.Muc_tien_dong.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Muc_tien_dong.Dpi = 100.0!
        Me.Muc_tien_dong.Name = "Muc_tien_dong"
        Me.Muc_tien_dong.StylePriority.UseBackColor = False
        Me.Muc_tien_dong.StylePriority.UseBorders = False
        Me.Muc_tien_dong.Text = "93.870"
        Me.Muc_tien_dong.Weight = 0.4613170835645008R
        '
        'So_bien_lai
        '
        Me.So_bien_lai.BackColor = System.Drawing.Color.PowderBlue
        Me.So_bien_lai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_bien_lai.Dpi = 100.0!
        Me.So_bien_lai.Name = "So_bien_lai"
        Me.So_bien_lai.StylePriority.UseBackColor = False
        Me.So_bien_lai.StylePriority.UseBorders = False
        Me.So_bien_lai.Text = "BL1"
        Me.So_bien_lai.Weight = 0.4117382613381645R
        '
        'Ngay_bien_lai
        '
        Me.Ngay_bien_lai.BackColor = System.Drawing.Color.Cornsilk
        Me.Ngay_bien_lai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_bien_lai.Dpi = 100.0!
        Me.Ngay_bien_lai.Name = "Ngay_bien_lai"
        Me.Ngay_bien_lai.StylePriority.UseBackColor = False
        Me.Ngay_bien_lai.StylePriority.UseBorders = False
        Me.Ngay_bien_lai.Text = "17/10/2022"
        Me.Ngay_bien_lai.Weight = 0.6596202538930953R
        '
        'Lop_ma_SV
        '
        Me.Lop_ma_SV.BackColor = System.Drawing.Color.Cornsilk
        Me.Lop_ma_SV.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lop_ma_SV.Dpi = 100.0!
        Me.Lop_ma_SV.Name = "Lop_ma_SV"
        Me.Lop_ma_SV.StylePriority.UseBackColor = False
        Me.Lop_ma_SV.StylePriority.UseBorders = False
        Me.Lop_ma_SV.Text = "LOP01_000000001"
        Me.Lop_ma_SV.Weight = 0.4563565461480846R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.BackColor = System.Drawing.Color.PowderBlue
        Me.Ghi_chu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.StylePriority.UseBackColor = False
        Me.Ghi_chu.StylePriority.UseBorders = False
        Me.Ghi_chu.Weight = 0.4811454353000817R
        '
        'So_CMT
        '
        Me.So_CMT.BackColor = System.Drawing.Color.Cornsilk
        Me.So_CMT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_CMT.Dpi = 100.0!
        Me.So_CMT.Name = "So_CMT"
        Me.So_CMT.StylePriority.UseBackColor = False
        Me.So_CMT.StylePriority.UseBorders = False
        Me.So_CMT.Text = "012345678901"
        Me.So_CMT.Weight = 0.5356763074003158R
        '
        'Muc_huong_BHYT
        '
        Me.Muc_huong_BHYT.BackColor = System.Drawing.Color.PowderBlue
        Me.Muc_huong_BHYT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Muc_huong_BHYT.Dpi = 100.0!
        Me.Muc_huong_BHYT.Name = "Muc_huong_BHYT"
        Me.Muc_huong_BHYT.StylePriority.UseBackColor = False
        Me.Muc_huong_BHYT.StylePriority.UseBorders = False
        Me.Muc_huong_BHYT.Text = "4"
        Me.Muc_huong_BHYT.Weight = 0.4117403945707758R
        '
        'So_dien_thoai
        '
        Me.So_dien_thoai.BackColor = System.Drawing.Color.Cornsilk
        Me.So_dien_thoai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_dien_thoai.Dpi = 100.0!
        Me.So_dien_thoai.Name = "So_dien_thoai"
        Me.So_dien_thoai.StylePriority.UseBackColor = False
        Me.So_dien_thoai.StylePriority.UseBorders = False
        Me.So_dien_thoai.Text = "0900000000"
        Me.So_dien_thoai.Weight = 0.5158470932941045R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 61.00001!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.Transparent
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.3749339!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2329.0!, 60.62508!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell2, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBackColor = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.219124569702274R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBackColor = False
        Me.XrTableCell4.Text = "Phương án"
        Me.XrTableCell4.Weight = 0.3340706333922744R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBackColor = False
        Me.XrTableCell5.Text = "Họ và tên"
        Me.XrTableCell5.Weight = 0.8184986233950358R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBackColor = False
        Me.XrTableCell6.Text = "Mã số BHXH"
        Me.XrTableCell6.Weight = 0.49995547298471976R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBackColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Mã thẻ BHYT"
        Me.XrTableCell7.Weight = 0.5439913884188252R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Text = "Số sổ BHXH"
        Me.XrTableCell8.Weight = 0.5564227501085035R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBackColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "Đã có sổ (có/không)"
        Me.XrTableCell3.Weight = 0.29478004557182735R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBackColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "Ngày sinh"
        Me.XrTableCell10.Weight = 0.5794807252419777R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBackColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Text = "Chỉ có năm sinh(có/không)"
        Me.XrTableCell2.Weight = 0.3663048840859322R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Giới tính(nam/nữ)"
        Me.XrTableCell11.Weight = 0.3910935916862177R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseBackColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "Dân tộc"
        Me.XrTableCell12.Weight = 0.44562555309672147R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "Quốc tịch"
        Me.XrTableCell13.Weight = 0.5249469483143577R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBackColor = False
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Nơi cấp giấy khai sinh"
        Me.XrTableCell14.Weight = 0.6191406966439492R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBackColor = False
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "Địa chỉ liên hệ"
        Me.XrTableCell15.Weight = 0.7918399761540905R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBackColor = False
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Text = "Tỉnh KCB"
        Me.XrTableCell16.Weight = 0.4315702441079782R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBackColor = False
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "Bệnh viện"
        Me.XrTableCell17.Weight = 0.6298719166349515R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBackColor = False
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.Text = "Tỷ lệ đóng(%)"
        Me.XrTableCell19.Weight = 0.36712151971779294R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBackColor = False
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "Thời hạn sử dụng thẻ BHYT từ ngày"
        Me.XrTableCell20.Weight = 0.5059323273832512R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBackColor = False
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.Text = "Số tháng"
        Me.XrTableCell21.Weight = 0.2828423557473434R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBackColor = False
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.Text = "Hệ số"
        Me.XrTableCell22.Weight = 0.34233394681570506R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBackColor = False
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.Text = "Số tiền đóng"
        Me.XrTableCell23.Weight = 0.3770328815340535R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBackColor = False
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = "Mức tiền đóng"
        Me.XrTableCell24.Weight = 0.4613170835645008R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBackColor = False
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "Số biên lai"
        Me.XrTableCell25.Weight = 0.4117382613381645R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBackColor = False
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.Text = "Ngày biên lai"
        Me.XrTableCell26.Weight = 0.6596202538930953R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell27.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBackColor = False
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = "Lớp_mã sinh viên"
        Me.XrTableCell27.Weight = 0.4563565461480846R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBackColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Ghi chú"
        Me.XrTableCell28.Weight = 0.4811454353000817R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell29.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBackColor = False
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.Text = "Số CMT"
        Me.XrTableCell29.Weight = 0.5356763074003158R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.BackColor = System.Drawing.Color.PowderBlue
        Me.XrTableCell30.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBackColor = False
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = "Mức hưởng BHYT"
        Me.XrTableCell30.Weight = 0.4117403945707758R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.BackColor = System.Drawing.Color.Cornsilk
        Me.XrTableCell31.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBackColor = False
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.Text = "Số điện thoại"
        Me.XrTableCell31.Weight = 0.5158470932941045R
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptGALRARO_DSSV_MauBHYT
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(5, 5, 0, 0)
        Me.PageHeight = 1654
        Me.PageWidth = 2339
        Me.PaperKind = System.Drawing.Printing.PaperKind.A2
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Phuong_an As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_so_BHXH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_the_BHYT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_so_BHXH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Da_co_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Chi_co_nam_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dan_toc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Quoc_tich As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Noi_cap_giay_KS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dia_chi_lien_he As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tinh_KCB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Benh_vien As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le_dong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Thoi_han_the_BHYT_tu_ngay As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_thang As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents He_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tien_dong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Muc_tien_dong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_bien_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_bien_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lop_ma_SV As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_CMT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Muc_huong_BHYT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_dien_thoai As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
