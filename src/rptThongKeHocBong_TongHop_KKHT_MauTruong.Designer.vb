Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptThongKeHocBong_TongHop_KKHT_MauTruong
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
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_he = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_suat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_suat_dat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le_dat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xuatsac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zSo_suat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zSo_suat_dat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTy_le = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zXuatsac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSoSuat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_phong_ban = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(986.9692!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.Ten_khoa, Me.Ten_he, Me.So_suat, Me.So_suat_dat, Me.Ty_le_dat, Me.Xuatsac, Me.Gioi, Me.Kha, Me.XrTableCell17})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell8.Summary = XrSummary1
        Me.XrTableCell8.Weight = 0.35185190836588539R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Dpi = 100.0!
        Me.Ten_khoa.Multiline = True
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Ten_khoa.Weight = 1.6481480916341145R
        '
        'Ten_he
        '
        Me.Ten_he.Dpi = 100.0!
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.Text = "Ten_he"
        Me.Ten_he.Weight = 1.6481480916341145R
        '
        'So_suat
        '
        Me.So_suat.Dpi = 100.0!
        Me.So_suat.Multiline = True
        Me.So_suat.Name = "So_suat"
        Me.So_suat.Text = "Số SV đủ điều kiện được xét"
        Me.So_suat.Weight = 0.88434081100997027R
        '
        'So_suat_dat
        '
        Me.So_suat_dat.Dpi = 100.0!
        Me.So_suat_dat.Multiline = True
        Me.So_suat_dat.Name = "So_suat_dat"
        Me.So_suat_dat.Text = "Số suất được học bổng"
        Me.So_suat_dat.Weight = 0.78733137284524093R
        '
        'Ty_le_dat
        '
        Me.Ty_le_dat.Dpi = 100.0!
        Me.Ty_le_dat.Name = "Ty_le_dat"
        Me.Ty_le_dat.Text = "Ty_le_dat"
        Me.Ty_le_dat.Weight = 0.78733137284524093R
        '
        'Xuatsac
        '
        Me.Xuatsac.Dpi = 100.0!
        Me.Xuatsac.Name = "Xuatsac"
        Me.Xuatsac.Text = "Mức 1"
        Me.Xuatsac.Weight = 0.7689603646464883R
        '
        'Gioi
        '
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.Text = "Mức 2"
        Me.Gioi.Weight = 0.7965165909991465R
        '
        'Kha
        '
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.Text = "Mức 3"
        Me.Kha.Weight = 0.78733080098352644R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Multiline = True
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.78730758114413321R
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
        Me.BottomMargin.HeightF = 52.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(986.9727!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.zSo_suat, Me.zSo_suat_dat, Me.zTy_le, Me.zXuatsac, Me.zGioi, Me.zKha, Me.XrTableCell26})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Tổng cộng"
        Me.XrTableCell13.Weight = 3.6481806216462473R
        '
        'zSo_suat
        '
        Me.zSo_suat.Dpi = 100.0!
        Me.zSo_suat.Multiline = True
        Me.zSo_suat.Name = "zSo_suat"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zSo_suat.Summary = XrSummary2
        Me.zSo_suat.Weight = 0.88434081508338409R
        '
        'zSo_suat_dat
        '
        Me.zSo_suat_dat.Dpi = 100.0!
        Me.zSo_suat_dat.Multiline = True
        Me.zSo_suat_dat.Name = "zSo_suat_dat"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zSo_suat_dat.Summary = XrSummary3
        Me.zSo_suat_dat.Weight = 0.78733137309982961R
        '
        'zTy_le
        '
        Me.zTy_le.Dpi = 100.0!
        Me.zTy_le.Name = "zTy_le"
        Me.zTy_le.Weight = 0.78733137309982961R
        '
        'zXuatsac
        '
        Me.zXuatsac.Dpi = 100.0!
        Me.zXuatsac.Name = "zXuatsac"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zXuatsac.Summary = XrSummary4
        Me.zXuatsac.Text = "Mức 1"
        Me.zXuatsac.Weight = 0.76896018400313393R
        '
        'zGioi
        '
        Me.zGioi.Dpi = 100.0!
        Me.zGioi.Name = "zGioi"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zGioi.Summary = XrSummary5
        Me.zGioi.Text = "Mức 2"
        Me.zGioi.Weight = 0.79651666112961107R
        '
        'zKha
        '
        Me.zKha.Dpi = 100.0!
        Me.zKha.Name = "zKha"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zKha.Summary = XrSummary6
        Me.zKha.Text = "Mức 3"
        Me.zKha.Weight = 0.78733201438371329R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Multiline = True
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Weight = 0.78730699339699607R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 25.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.Tieu_de2, Me.Tieu_de1, Me.XrLine1, Me.Tieu_de_phong_ban, Me.Tieu_de_ten_truong})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 162.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.None), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.5!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(986.9692!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell10, Me.XrTableCell4, Me.lblSoSuat, Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell9})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "TT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrTableCell1.Weight = 0.35185190836588539R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Tên khoa"
        Me.XrTableCell2.Weight = 1.6481480916341145R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Trình độ đào tạo"
        Me.XrTableCell10.Weight = 1.6481480916341145R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Số suất học bổng theo chỉ tiêu"
        Me.XrTableCell4.Weight = 0.88434081100997027R
        '
        'lblSoSuat
        '
        Me.lblSoSuat.Dpi = 100.0!
        Me.lblSoSuat.Multiline = True
        Me.lblSoSuat.Name = "lblSoSuat"
        Me.lblSoSuat.Text = "Số suất học bổng đạt"
        Me.lblSoSuat.Weight = 0.78733137284524093R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Tỷ lệ % đạt"
        Me.XrTableCell3.Weight = 0.78733137284524093R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Mức xuất sắc"
        Me.XrTableCell5.Weight = 0.7689603646464883R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Mức Giỏi"
        Me.XrTableCell6.Weight = 0.7965165909991465R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Mức khá"
        Me.XrTableCell7.Weight = 0.78733080098352644R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Ghi chú"
        Me.XrTableCell9.Weight = 0.78730758114413321R
        '
        'Tieu_de2
        '
        Me.Tieu_de2.Dpi = 100.0!
        Me.Tieu_de2.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.0!)
        Me.Tieu_de2.Name = "Tieu_de2"
        Me.Tieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de2.SizeF = New System.Drawing.SizeF(986.9728!, 23.00001!)
        Me.Tieu_de2.StylePriority.UseFont = False
        Me.Tieu_de2.StylePriority.UseTextAlignment = False
        Me.Tieu_de2.Text = "HỌC KỲ II NĂM HỌC 2020-2021"
        Me.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Dpi = 100.0!
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.99999!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(986.9728!, 23.00001!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "TỔNG HỢP KẾT QUẢ XÉT HỌC BỔNG KKHT"
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(101.6036!, 46.00002!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(195.8333!, 2.0!)
        '
        'Tieu_de_phong_ban
        '
        Me.Tieu_de_phong_ban.Dpi = 100.0!
        Me.Tieu_de_phong_ban.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_phong_ban.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00001!)
        Me.Tieu_de_phong_ban.Name = "Tieu_de_phong_ban"
        Me.Tieu_de_phong_ban.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_phong_ban.SizeF = New System.Drawing.SizeF(400.0!, 23.0!)
        Me.Tieu_de_phong_ban.StylePriority.UseFont = False
        Me.Tieu_de_phong_ban.StylePriority.UseTextAlignment = False
        Me.Tieu_de_phong_ban.Text = "KHOA CƠ KHÍ ĐỘNG LỰC"
        Me.Tieu_de_phong_ban.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(400.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "ĐẠI HỌC VÍ DỤ"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'rptThongKeHocBong_TongHop_KKHT_MauTruong
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportFooter, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(0, 9, 0, 52)
        Me.PageWidth = 1140
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_suat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_suat_dat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xuatsac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents zSo_suat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zSo_suat_dat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zXuatsac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Ten_he As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le_dat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTy_le As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSoSuat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_phong_ban As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
