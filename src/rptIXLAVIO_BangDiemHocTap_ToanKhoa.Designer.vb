Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptIXLAVIO_BangDiemHocTap_ToanKhoa
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ReportDesigner
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.TableRow_Auto = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ky_thu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCMH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCMH4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblChuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblChuyen_nganh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_bac_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTieu_de = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hHoc_ky1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hHoc_ky2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_tinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nien_khoa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Loai_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.So_tin_chi_mien_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTBCHT4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTongSoTinChi = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_tin_chi_tl = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTBCHT10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TBCHT10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TBCHT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblXepLoai = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_loai = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblXepLoaiRL = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_loai_rl = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(30.77401!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.TableRow_Auto})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(715.6779!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TableRow_Auto
        '
        Me.TableRow_Auto.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ky_thu, Me.Ten_mon, Me.So_hoc_trinh, Me.TBCMH, Me.Diem_chu, Me.TBCMH4})
        Me.TableRow_Auto.Dpi = 100.0!
        Me.TableRow_Auto.Name = "TableRow_Auto"
        Me.TableRow_Auto.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary6
        Me.STT.Text = "XrTableCell6"
        Me.STT.Weight = 0.30467403167846872R
        '
        'Ky_thu
        '
        Me.Ky_thu.Dpi = 100.0!
        Me.Ky_thu.Name = "Ky_thu"
        Me.Ky_thu.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Ky_thu.Text = "XrTableCell7"
        Me.Ky_thu.Weight = 0.47417489904542703R
        '
        'Ten_mon
        '
        Me.Ten_mon.Dpi = 100.0!
        Me.Ten_mon.Name = "Ten_mon"
        Me.Ten_mon.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_mon.StylePriority.UsePadding = False
        Me.Ten_mon.StylePriority.UseTextAlignment = False
        Me.Ten_mon.Text = "XrTableCell8"
        Me.Ten_mon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon.Weight = 2.8268231426782429R
        '
        'So_hoc_trinh
        '
        Me.So_hoc_trinh.Dpi = 100.0!
        Me.So_hoc_trinh.Name = "So_hoc_trinh"
        Me.So_hoc_trinh.Text = "XrTableCell9"
        Me.So_hoc_trinh.Weight = 0.3472930870012245R
        '
        'TBCMH
        '
        Me.TBCMH.Dpi = 100.0!
        Me.TBCMH.Name = "TBCMH"
        Me.TBCMH.Text = "Thang 10"
        Me.TBCMH.Weight = 0.325384463245829R
        '
        'Diem_chu
        '
        Me.Diem_chu.Dpi = 100.0!
        Me.Diem_chu.Name = "Diem_chu"
        Me.Diem_chu.Text = "Chữ"
        Me.Diem_chu.Weight = 0.38796919167459487R
        '
        'TBCMH4
        '
        Me.TBCMH4.Dpi = 100.0!
        Me.TBCMH4.Name = "TBCMH4"
        Me.TBCMH4.Text = "Thang 4"
        Me.TBCMH4.Weight = 0.33368118467621278R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 47.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 38.88889!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblChuyen_nganh, Me.Chuyen_nganh, Me.lblChuyen_nganh2, Me.XrLabel29, Me.XrLabel28, Me.XrLabel26, Me.XrLabel25, Me.Ten_lop, Me.XrLabel27, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel19, Me.XrLabel20, Me.XrLabel6, Me.Ten_bac_hoc, Me.Ma_sv, Me.XrLabel11, Me.Ho_ten, Me.XrLabel10, Me.Ngay_sinh, Me.XrLabel9, Me.XrLabel7, Me.Ten_tinh, Me.Ten_nganh, Me.XrLabel16, Me.Nien_khoa, Me.XrLabel18, Me.Loai_dao_tao, Me.XrLabel8, Me.Gioi_tinh, Me.XrLabel13, Me.XrLabel5, Me.XrLine2, Me.XrLine1, Me.XrLabel3, Me.XrLabel4, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 254.6205!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblChuyen_nganh
        '
        Me.lblChuyen_nganh.Dpi = 100.0!
        Me.lblChuyen_nganh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblChuyen_nganh.ForeColor = System.Drawing.Color.Black
        Me.lblChuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(421.4225!, 221.9538!)
        Me.lblChuyen_nganh.Name = "lblChuyen_nganh"
        Me.lblChuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblChuyen_nganh.SizeF = New System.Drawing.SizeF(103.2363!, 23.00005!)
        Me.lblChuyen_nganh.StylePriority.UseFont = False
        Me.lblChuyen_nganh.StylePriority.UseForeColor = False
        Me.lblChuyen_nganh.StylePriority.UseTextAlignment = False
        Me.lblChuyen_nganh.Text = "Chuyên ngành"
        Me.lblChuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Dpi = 100.0!
        Me.Chuyen_nganh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(531.4013!, 221.5!)
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh.SizeF = New System.Drawing.SizeF(242.0845!, 23.00005!)
        Me.Chuyen_nganh.StylePriority.UseFont = False
        Me.Chuyen_nganh.StylePriority.UseTextAlignment = False
        Me.Chuyen_nganh.Text = "Kỹ thuật phục hồi chức năng"
        Me.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblChuyen_nganh2
        '
        Me.lblChuyen_nganh2.Dpi = 100.0!
        Me.lblChuyen_nganh2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblChuyen_nganh2.ForeColor = System.Drawing.Color.Black
        Me.lblChuyen_nganh2.LocationFloat = New DevExpress.Utils.PointFloat(524.6588!, 221.9539!)
        Me.lblChuyen_nganh2.Name = "lblChuyen_nganh2"
        Me.lblChuyen_nganh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblChuyen_nganh2.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.lblChuyen_nganh2.StylePriority.UseFont = False
        Me.lblChuyen_nganh2.StylePriority.UseForeColor = False
        Me.lblChuyen_nganh2.StylePriority.UseTextAlignment = False
        Me.lblChuyen_nganh2.Text = ":"
        Me.lblChuyen_nganh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 100.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel29.ForeColor = System.Drawing.Color.Black
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(525.0416!, 175.5002!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseForeColor = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = ":"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Dpi = 100.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel28.ForeColor = System.Drawing.Color.Black
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(525.0416!, 152.5001!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = ":"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 100.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel26.ForeColor = System.Drawing.Color.Black
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(525.0416!, 129.5001!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = ":"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 100.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel25.ForeColor = System.Drawing.Color.Black
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(74.21704!, 221.9538!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(91.29222!, 23.00005!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Lớp"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(176.4279!, 221.5!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_lop.SizeF = New System.Drawing.SizeF(239.271!, 23.00006!)
        Me.Ten_lop.StylePriority.UseFont = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.Text = "Ten_nganh"
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 100.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel27.ForeColor = System.Drawing.Color.Black
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(165.5093!, 221.9538!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = ":"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 100.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel24.ForeColor = System.Drawing.Color.Black
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(165.5093!, 198.5001!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = ":"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel23.ForeColor = System.Drawing.Color.Black
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(525.0416!, 198.5001!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = ":"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 100.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel22.ForeColor = System.Drawing.Color.Black
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(165.5748!, 175.5002!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = ":"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 100.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel21.ForeColor = System.Drawing.Color.Black
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(165.5093!, 152.5001!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = ":"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 100.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel19.ForeColor = System.Drawing.Color.Black
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(165.5749!, 129.5001!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = ":"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 100.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel20.ForeColor = System.Drawing.Color.Black
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(165.5093!, 106.5001!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(6.0!, 23.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = ":"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel6.ForeColor = System.Drawing.Color.Black
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(74.43142!, 175.5001!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(91.14335!, 23.00002!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Bậc đào tạo"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_bac_hoc
        '
        Me.Ten_bac_hoc.Dpi = 100.0!
        Me.Ten_bac_hoc.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ten_bac_hoc.LocationFloat = New DevExpress.Utils.PointFloat(176.5928!, 175.5!)
        Me.Ten_bac_hoc.Name = "Ten_bac_hoc"
        Me.Ten_bac_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_bac_hoc.SizeF = New System.Drawing.SizeF(238.8742!, 23.00002!)
        Me.Ten_bac_hoc.StylePriority.UseFont = False
        Me.Ten_bac_hoc.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:dd/MM/yyyy}"
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.Ten_bac_hoc.Summary = XrSummary8
        Me.Ten_bac_hoc.Text = "Ngay_sinh"
        Me.Ten_bac_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(30.42679!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow1, Me.XrTableRow3})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(715.7195!, 75.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTieu_de})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'lblTieu_de
        '
        Me.lblTieu_de.Dpi = 100.0!
        Me.lblTieu_de.Name = "lblTieu_de"
        Me.lblTieu_de.StylePriority.UseTextAlignment = False
        Me.lblTieu_de.Text = "KẾT QUẢ HỌC TẬP TOÀN KHÓA HỌC"
        Me.lblTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblTieu_de.Weight = 5.0R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.hHoc_ky1, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 2
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.30467909171184682R
        '
        'hHoc_ky1
        '
        Me.hHoc_ky1.Dpi = 100.0!
        Me.hHoc_ky1.Name = "hHoc_ky1"
        Me.hHoc_ky1.RowSpan = 2
        Me.hHoc_ky1.Text = "Học kỳ"
        Me.hHoc_ky1.Weight = 0.47416983901204888R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 2
        Me.XrTableCell3.Text = "Tên học phần"
        Me.XrTableCell3.Weight = 2.8266661042064607R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.RowSpan = 2
        Me.XrTableCell4.Text = "Số tín chỉ"
        Me.XrTableCell4.Weight = 0.34727291636721486R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Điểm học phần"
        Me.XrTableCell5.Weight = 1.047212048702429R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.hHoc_ky2, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell13, Me.XrTableCell12, Me.XrTableCell11})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.30467909171184682R
        '
        'hHoc_ky2
        '
        Me.hHoc_ky2.Dpi = 100.0!
        Me.hHoc_ky2.Name = "hHoc_ky2"
        Me.hHoc_ky2.Text = "hHoc_ky2"
        Me.hHoc_ky2.Weight = 0.47416983901204888R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 2.8266660080046404R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.34727291851234754R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Thang 10"
        Me.XrTableCell13.Weight = 0.32556176640830853R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Chữ"
        Me.XrTableCell12.Weight = 0.38796919167459487R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Thang 4"
        Me.XrTableCell11.Weight = 0.33368118467621278R
        '
        'Ma_sv
        '
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ma_sv.LocationFloat = New DevExpress.Utils.PointFloat(176.5928!, 106.5!)
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ma_sv.SizeF = New System.Drawing.SizeF(240.6201!, 22.99998!)
        Me.Ma_sv.StylePriority.UseFont = False
        Me.Ma_sv.StylePriority.UseTextAlignment = False
        Me.Ma_sv.Text = "Ma_sv"
        Me.Ma_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel11.ForeColor = System.Drawing.Color.Black
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(74.21707!, 106.5001!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(91.29222!, 22.99999!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Mã sinh viên"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(176.5928!, 129.5!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(238.271!, 23.0!)
        Me.Ho_ten.StylePriority.UseFont = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Ho_ten"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 100.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel10.ForeColor = System.Drawing.Color.Black
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(74.21707!, 129.5!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(91.35774!, 23.00002!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Họ và tên"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(176.5928!, 152.5!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(239.0645!, 23.00002!)
        Me.Ngay_sinh.StylePriority.UseFont = False
        Me.Ngay_sinh.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:dd/MM/yyyy}"
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.Ngay_sinh.Summary = XrSummary7
        Me.Ngay_sinh.Text = "Ngay_sinh"
        Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel9.ForeColor = System.Drawing.Color.Black
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(74.3659!, 152.5!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(91.14339!, 23.00002!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Ngày sinh"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 100.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel7.ForeColor = System.Drawing.Color.Black
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(420.3808!, 152.5!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(104.6608!, 23.00002!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Nơi sinh"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_tinh
        '
        Me.Ten_tinh.Dpi = 100.0!
        Me.Ten_tinh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ten_tinh.LocationFloat = New DevExpress.Utils.PointFloat(531.4014!, 152.5!)
        Me.Ten_tinh.Name = "Ten_tinh"
        Me.Ten_tinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_tinh.SizeF = New System.Drawing.SizeF(241.6539!, 22.99998!)
        Me.Ten_tinh.StylePriority.UseFont = False
        Me.Ten_tinh.StylePriority.UseTextAlignment = False
        Me.Ten_tinh.Text = "Ten_tinh"
        Me.Ten_tinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_nganh
        '
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ten_nganh.LocationFloat = New DevExpress.Utils.PointFloat(531.0416!, 198.5!)
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_nganh.SizeF = New System.Drawing.SizeF(242.2126!, 23.00005!)
        Me.Ten_nganh.StylePriority.UseFont = False
        Me.Ten_nganh.StylePriority.UseTextAlignment = False
        Me.Ten_nganh.Text = "Ten_nganh"
        Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 100.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(74.25874!, 198.5002!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(91.25056!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Khóa học"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Nien_khoa
        '
        Me.Nien_khoa.Dpi = 100.0!
        Me.Nien_khoa.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Nien_khoa.LocationFloat = New DevExpress.Utils.PointFloat(176.6047!, 198.5!)
        Me.Nien_khoa.Name = "Nien_khoa"
        Me.Nien_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nien_khoa.SizeF = New System.Drawing.SizeF(239.1294!, 22.99997!)
        Me.Nien_khoa.StylePriority.UseFont = False
        Me.Nien_khoa.StylePriority.UseTextAlignment = False
        Me.Nien_khoa.Text = "Nien_khoa"
        Me.Nien_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 100.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel18.ForeColor = System.Drawing.Color.Black
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(421.4038!, 198.5!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(103.6378!, 23.00003!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Ngành đào tạo"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Loai_dao_tao
        '
        Me.Loai_dao_tao.Dpi = 100.0!
        Me.Loai_dao_tao.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Loai_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(531.4013!, 175.5!)
        Me.Loai_dao_tao.Name = "Loai_dao_tao"
        Me.Loai_dao_tao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Loai_dao_tao.SizeF = New System.Drawing.SizeF(241.6539!, 23.0!)
        Me.Loai_dao_tao.StylePriority.UseFont = False
        Me.Loai_dao_tao.StylePriority.UseTextAlignment = False
        Me.Loai_dao_tao.Text = "Loai_dao_tao"
        Me.Loai_dao_tao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 100.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(420.416!, 175.5!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(104.6257!, 23.00002!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Hệ đào tạo"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.Dpi = 100.0!
        Me.Gioi_tinh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Gioi_tinh.LocationFloat = New DevExpress.Utils.PointFloat(531.4013!, 129.5!)
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Gioi_tinh.SizeF = New System.Drawing.SizeF(241.6539!, 23.00001!)
        Me.Gioi_tinh.StylePriority.UseFont = False
        Me.Gioi_tinh.StylePriority.UseTextAlignment = False
        Me.Gioi_tinh.Text = "Gioi_tinh"
        Me.Gioi_tinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 100.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(421.3621!, 129.5001!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(103.6795!, 23.00002!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Giới tính"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 71.99537!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(774.0001!, 29.36572!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "BẢNG ĐIỂM HỌC TẬP"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(123.7824!, 58.73148!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(151.3889!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(426.2222!, 46.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(73, 73, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(347.3076!, 2.0!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(426.2222!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(347.4723!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(426.2222!, 23.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(347.4723!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.04166144!, 23.00001!)
        Me.Tieu_de_ten_truong.Multiline = True
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(404.1667!, 35.73148!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "HỌC VIỆN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SAO MAI"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(404.1667!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BỘ Y TẾ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.So_tin_chi_mien_hoc, Me.lblTBCHT4, Me.Tieu_de_chuc_danh1, Me.Tieu_de_nguoi_ki1, Me.lblTongSoTinChi, Me.So_tin_chi_tl, Me.lblTBCHT10, Me.TBCHT10, Me.TBCHT, Me.Tieu_de_ngay_ky, Me.Tieu_de_chuc_danh4, Me.Tieu_de_nguoi_ki3, Me.lblXepLoai, Me.Xep_loai, Me.lblXepLoaiRL, Me.Xep_loai_rl, Me.Tieu_de_chuc_danh3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 257.5!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'So_tin_chi_mien_hoc
        '
        Me.So_tin_chi_mien_hoc.Dpi = 100.0!
        Me.So_tin_chi_mien_hoc.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.So_tin_chi_mien_hoc.LocationFloat = New DevExpress.Utils.PointFloat(30.42679!, 32.00018!)
        Me.So_tin_chi_mien_hoc.Name = "So_tin_chi_mien_hoc"
        Me.So_tin_chi_mien_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_tin_chi_mien_hoc.SizeF = New System.Drawing.SizeF(249.6885!, 23.0!)
        Me.So_tin_chi_mien_hoc.StylePriority.UseFont = False
        Me.So_tin_chi_mien_hoc.Text = "Số tín chỉ được miễn học:      23"
        '
        'lblTBCHT4
        '
        Me.lblTBCHT4.Dpi = 100.0!
        Me.lblTBCHT4.LocationFloat = New DevExpress.Utils.PointFloat(31.16033!, 78.00021!)
        Me.lblTBCHT4.Name = "lblTBCHT4"
        Me.lblTBCHT4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTBCHT4.SizeF = New System.Drawing.SizeF(200.6473!, 23.0!)
        Me.lblTBCHT4.Text = "Điểm học tập thang điểm 4:"
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Dpi = 100.0!
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(41.7123!, 129.0!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(325.7724!, 23.0!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "Người lập bảng"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(41.7123!, 233.5!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(326.0755!, 23.00002!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.Text = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTongSoTinChi
        '
        Me.lblTongSoTinChi.Dpi = 100.0!
        Me.lblTongSoTinChi.LocationFloat = New DevExpress.Utils.PointFloat(31.16035!, 9.000015!)
        Me.lblTongSoTinChi.Name = "lblTongSoTinChi"
        Me.lblTongSoTinChi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTongSoTinChi.SizeF = New System.Drawing.SizeF(200.3026!, 23.0!)
        Me.lblTongSoTinChi.Text = "Tổng số tín chỉ học tập:"
        '
        'So_tin_chi_tl
        '
        Me.So_tin_chi_tl.Dpi = 100.0!
        Me.So_tin_chi_tl.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.So_tin_chi_tl.LocationFloat = New DevExpress.Utils.PointFloat(232.1574!, 9.000015!)
        Me.So_tin_chi_tl.Name = "So_tin_chi_tl"
        Me.So_tin_chi_tl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_tin_chi_tl.SizeF = New System.Drawing.SizeF(47.9579!, 23.0!)
        Me.So_tin_chi_tl.StylePriority.UseFont = False
        Me.So_tin_chi_tl.Text = "0"
        '
        'lblTBCHT10
        '
        Me.lblTBCHT10.Dpi = 100.0!
        Me.lblTBCHT10.LocationFloat = New DevExpress.Utils.PointFloat(31.16035!, 55.00014!)
        Me.lblTBCHT10.Name = "lblTBCHT10"
        Me.lblTBCHT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTBCHT10.SizeF = New System.Drawing.SizeF(200.6472!, 23.0!)
        Me.lblTBCHT10.Text = "Điểm học tập thang điểm 10:"
        '
        'TBCHT10
        '
        Me.TBCHT10.Dpi = 100.0!
        Me.TBCHT10.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.TBCHT10.LocationFloat = New DevExpress.Utils.PointFloat(231.8076!, 55.00018!)
        Me.TBCHT10.Name = "TBCHT10"
        Me.TBCHT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TBCHT10.SizeF = New System.Drawing.SizeF(47.65233!, 23.0!)
        Me.TBCHT10.StylePriority.UseFont = False
        Me.TBCHT10.Text = "0"
        '
        'TBCHT
        '
        Me.TBCHT.Dpi = 100.0!
        Me.TBCHT.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.TBCHT.LocationFloat = New DevExpress.Utils.PointFloat(231.8076!, 78.00018!)
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TBCHT.SizeF = New System.Drawing.SizeF(47.61066!, 22.99999!)
        Me.TBCHT.StylePriority.UseFont = False
        Me.TBCHT.Text = "2.80"
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Dpi = 100.0!
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(435.5402!, 83.0!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(325.7726!, 23.0!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Thái Nguyên, ngày 08 tháng 05 năm 2000"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(435.5402!, 105.9999!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(325.7724!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(435.5402!, 233.5!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.NullValueText = "TS.BS. Trần Văn An"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(326.0755!, 23.00002!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblXepLoai
        '
        Me.lblXepLoai.Dpi = 100.0!
        Me.lblXepLoai.LocationFloat = New DevExpress.Utils.PointFloat(492.8259!, 32.00011!)
        Me.lblXepLoai.Name = "lblXepLoai"
        Me.lblXepLoai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblXepLoai.SizeF = New System.Drawing.SizeF(150.3261!, 23.00001!)
        Me.lblXepLoai.Text = "Xếp loại học tập:"
        '
        'Xep_loai
        '
        Me.Xep_loai.Dpi = 100.0!
        Me.Xep_loai.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Xep_loai.LocationFloat = New DevExpress.Utils.PointFloat(643.152!, 32.00011!)
        Me.Xep_loai.Name = "Xep_loai"
        Me.Xep_loai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_loai.SizeF = New System.Drawing.SizeF(110.0632!, 23.00002!)
        Me.Xep_loai.StylePriority.UseFont = False
        Me.Xep_loai.Text = "TBCHT"
        '
        'lblXepLoaiRL
        '
        Me.lblXepLoaiRL.Dpi = 100.0!
        Me.lblXepLoaiRL.LocationFloat = New DevExpress.Utils.PointFloat(492.7842!, 55.00005!)
        Me.lblXepLoaiRL.Name = "lblXepLoaiRL"
        Me.lblXepLoaiRL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblXepLoaiRL.SizeF = New System.Drawing.SizeF(150.3678!, 23.0!)
        Me.lblXepLoaiRL.Text = "Xếp loại rèn luyện:"
        '
        'Xep_loai_rl
        '
        Me.Xep_loai_rl.Dpi = 100.0!
        Me.Xep_loai_rl.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Xep_loai_rl.LocationFloat = New DevExpress.Utils.PointFloat(643.152!, 55.00012!)
        Me.Xep_loai_rl.Name = "Xep_loai_rl"
        Me.Xep_loai_rl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_loai_rl.SizeF = New System.Drawing.SizeF(109.7602!, 22.99992!)
        Me.Xep_loai_rl.StylePriority.UseFont = False
        Me.Xep_loai_rl.Text = "TBCHT"
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(435.5402!, 129.0!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.NullValueText = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(325.7724!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 75.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'rptIXLAVIO_BangDiemHocTap_ToanKhoa
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageHeader})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(26, 27, 47, 39)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nien_khoa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Loai_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTongSoTinChi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_tin_chi_tl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTBCHT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblXepLoai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_loai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblXepLoaiRL As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_loai_rl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_bac_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hHoc_ky1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents TableRow_Auto As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ky_thu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblChuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblChuyen_nganh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTieu_de As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hHoc_ky2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTBCHT4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_tin_chi_mien_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
End Class
End Namespace
