Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBELTAREX_TongHopDiem_HocPhanTTCK_TheoNganh
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_khoi_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.A = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLA = New DevExpress.XtraReports.UI.XRTableCell()
        Me.B = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.C = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLC = New DevExpress.XtraReports.UI.XRTableCell()
        Me.D = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.F = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLF = New DevExpress.XtraReports.UI.XRTableCell()
        Me.I = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLI = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trung_binh_yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTrung_binh_yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chua_xep_loai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLChua_xep_loai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.zTong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zA = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLA = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zC = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLC = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zF = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLF = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zI = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLI = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTrung_binh_yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLTrung_binh_yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zChua_xep_loai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTLChua_xep_loai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1144.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell68, Me.Ten_nganh, Me.Ma_khoi_nganh, Me.Tong_sv, Me.A, Me.TLA, Me.B, Me.TLB, Me.C, Me.TLC, Me.D, Me.TLD, Me.F, Me.TLF, Me.I, Me.TLI, Me.Gioi, Me.TLGioi, Me.Kha, Me.TLKha, Me.Trung_binh, Me.TLTrung_binh, Me.Trung_binh_yeu, Me.TLTrung_binh_yeu, Me.Kem, Me.TLKem, Me.Chua_xep_loai, Me.TLChua_xep_loai})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Dpi = 100.0!
        Me.XrTableCell68.Name = "XrTableCell68"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell68.Summary = XrSummary1
        Me.XrTableCell68.Text = "XrTableCell21"
        Me.XrTableCell68.Weight = 0.12674825508277737R
        '
        'Ten_nganh
        '
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.StylePriority.UseTextAlignment = False
        Me.Ten_nganh.Text = "Ten_nganh"
        Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_nganh.Weight = 0.75871891241807189R
        '
        'Ma_khoi_nganh
        '
        Me.Ma_khoi_nganh.Dpi = 100.0!
        Me.Ma_khoi_nganh.Name = "Ma_khoi_nganh"
        Me.Ma_khoi_nganh.StylePriority.UseTextAlignment = False
        Me.Ma_khoi_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Ma_khoi_nganh.Weight = 0.16236011965291475R
        '
        'Tong_sv
        '
        Me.Tong_sv.Dpi = 100.0!
        Me.Tong_sv.Name = "Tong_sv"
        Me.Tong_sv.Text = "XrTableCell23"
        Me.Tong_sv.Weight = 0.19793035600568887R
        '
        'A
        '
        Me.A.Dpi = 100.0!
        Me.A.Name = "A"
        Me.A.Text = "SL"
        Me.A.Weight = 0.14597902681444072R
        '
        'TLA
        '
        Me.TLA.Dpi = 100.0!
        Me.TLA.Name = "TLA"
        Me.TLA.Text = "%"
        Me.TLA.Weight = 0.14597902681444072R
        '
        'B
        '
        Me.B.Dpi = 100.0!
        Me.B.Name = "B"
        Me.B.Text = "SL"
        Me.B.Weight = 0.14597902681444072R
        '
        'TLB
        '
        Me.TLB.Dpi = 100.0!
        Me.TLB.Name = "TLB"
        Me.TLB.Text = "%"
        Me.TLB.Weight = 0.14597902681444072R
        '
        'C
        '
        Me.C.Dpi = 100.0!
        Me.C.Name = "C"
        Me.C.Text = "SL"
        Me.C.Weight = 0.1459790268144407R
        '
        'TLC
        '
        Me.TLC.Dpi = 100.0!
        Me.TLC.Name = "TLC"
        Me.TLC.Text = "%"
        Me.TLC.Weight = 0.1459790268144407R
        '
        'D
        '
        Me.D.Dpi = 100.0!
        Me.D.Name = "D"
        Me.D.Text = "SL"
        Me.D.Weight = 0.1459790268144407R
        '
        'TLD
        '
        Me.TLD.Dpi = 100.0!
        Me.TLD.Name = "TLD"
        Me.TLD.Text = "%"
        Me.TLD.Weight = 0.1459790268144407R
        '
        'F
        '
        Me.F.Dpi = 100.0!
        Me.F.Name = "F"
        Me.F.Text = "SL"
        Me.F.Weight = 0.14598506147211251R
        '
        'TLF
        '
        Me.TLF.Dpi = 100.0!
        Me.TLF.Name = "TLF"
        Me.TLF.Text = "%"
        Me.TLF.Weight = 0.14598506147211251R
        '
        'I
        '
        Me.I.Dpi = 100.0!
        Me.I.Name = "I"
        Me.I.Text = "SL"
        Me.I.Weight = 0.14598506147211251R
        '
        'TLI
        '
        Me.TLI.Dpi = 100.0!
        Me.TLI.Name = "TLI"
        Me.TLI.Text = "%"
        Me.TLI.Weight = 0.14598506147211251R
        '
        'Gioi
        '
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.Text = "SL"
        Me.Gioi.Weight = 0.16684877622377621R
        '
        'TLGioi
        '
        Me.TLGioi.Dpi = 100.0!
        Me.TLGioi.Name = "TLGioi"
        Me.TLGioi.Text = "%"
        Me.TLGioi.Weight = 0.16684877622377621R
        '
        'Kha
        '
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.Text = "SL"
        Me.Kha.Weight = 0.16684877622377621R
        '
        'TLKha
        '
        Me.TLKha.Dpi = 100.0!
        Me.TLKha.Name = "TLKha"
        Me.TLKha.Text = "%"
        Me.TLKha.Weight = 0.16684877622377621R
        '
        'Trung_binh
        '
        Me.Trung_binh.Dpi = 100.0!
        Me.Trung_binh.Name = "Trung_binh"
        Me.Trung_binh.Text = "SL"
        Me.Trung_binh.Weight = 0.16684877622377621R
        '
        'TLTrung_binh
        '
        Me.TLTrung_binh.Dpi = 100.0!
        Me.TLTrung_binh.Name = "TLTrung_binh"
        Me.TLTrung_binh.Text = "%"
        Me.TLTrung_binh.Weight = 0.16684877622377621R
        '
        'Trung_binh_yeu
        '
        Me.Trung_binh_yeu.Dpi = 100.0!
        Me.Trung_binh_yeu.Name = "Trung_binh_yeu"
        Me.Trung_binh_yeu.Text = "SL"
        Me.Trung_binh_yeu.Weight = 0.16684877622377621R
        '
        'TLTrung_binh_yeu
        '
        Me.TLTrung_binh_yeu.Dpi = 100.0!
        Me.TLTrung_binh_yeu.Name = "TLTrung_binh_yeu"
        Me.TLTrung_binh_yeu.Text = "%"
        Me.TLTrung_binh_yeu.Weight = 0.16684877622377621R
        '
        'Kem
        '
        Me.Kem.Dpi = 100.0!
        Me.Kem.Name = "Kem"
        Me.Kem.Text = "SL"
        Me.Kem.Weight = 0.16691992166159029R
        '
        'TLKem
        '
        Me.TLKem.Dpi = 100.0!
        Me.TLKem.Name = "TLKem"
        Me.TLKem.Text = "%"
        Me.TLKem.Weight = 0.16691992166159029R
        '
        'Chua_xep_loai
        '
        Me.Chua_xep_loai.Dpi = 100.0!
        Me.Chua_xep_loai.Name = "Chua_xep_loai"
        Me.Chua_xep_loai.Text = "SL"
        Me.Chua_xep_loai.Weight = 0.16691992166159029R
        '
        'TLChua_xep_loai
        '
        Me.TLChua_xep_loai.Dpi = 100.0!
        Me.TLChua_xep_loai.Name = "TLChua_xep_loai"
        Me.TLChua_xep_loai.Text = "%"
        Me.TLChua_xep_loai.Weight = 0.16691992166159029R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 45.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 23.80953!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLine1, Me.XrTable1, Me.Tieu_de2, Me.Tieu_de1, Me.XrLabel3, Me.XrLabel4, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 192.8571!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(793.9048!, 46.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(80, 80, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(350.0952!, 2.0!)
        Me.XrLine2.StylePriority.UsePadding = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.00002!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(100, 100, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(350.0952!, 2.0!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(2.270653E-05!, 117.8571!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1144.0!, 75.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell53, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 3
        Me.XrTableCell1.Text = "TT"
        Me.XrTableCell1.Weight = 0.12674825508277737R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 3
        Me.XrTableCell2.Text = "Khối ngành"
        Me.XrTableCell2.Weight = 0.16236011965291475R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 3
        Me.XrTableCell3.Text = "SLSV"
        Me.XrTableCell3.Weight = 0.19793035600568887R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "KẾT QUẢ ĐIỂM TTCN"
        Me.XrTableCell4.Weight = 1.7517724604039757R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "KẾT QUẢ XẾP LOẠI TTCN"
        Me.XrTableCell5.Weight = 2.0024698964365711R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell52, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell15, Me.XrTableCell12, Me.XrTableCell16, Me.XrTableCell11, Me.XrTableCell17, Me.XrTableCell9, Me.XrTableCell18, Me.XrTableCell14, Me.XrTableCell19, Me.XrTableCell13, Me.XrTableCell20, Me.XrTableCell10})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.12674825508277737R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Dpi = 100.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Text = "XrTableCell52"
        Me.XrTableCell52.Weight = 0.75871891241807189R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.16236011965291475R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.19793035600568887R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "Điểm A"
        Me.XrTableCell15.Weight = 0.29195805362888144R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Điểm B"
        Me.XrTableCell12.Weight = 0.29195805362888144R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "Điểm C"
        Me.XrTableCell16.Weight = 0.2919580536288814R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Điểm D"
        Me.XrTableCell11.Weight = 0.2919580536288814R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "Điểm F"
        Me.XrTableCell17.Weight = 0.291970122944225R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Điểm I"
        Me.XrTableCell9.Weight = 0.291970122944225R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "Giỏi"
        Me.XrTableCell18.Weight = 0.33369755244755241R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "Khá"
        Me.XrTableCell14.Weight = 0.33369755244755241R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "T.Bình"
        Me.XrTableCell19.Weight = 0.33369755244755241R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "TB yếu"
        Me.XrTableCell13.Weight = 0.33369755244755241R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Kém"
        Me.XrTableCell20.Weight = 0.33383984332318061R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Chưa XL"
        Me.XrTableCell10.Weight = 0.33383984332318061R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell51, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell36, Me.XrTableCell24, Me.XrTableCell37, Me.XrTableCell25, Me.XrTableCell38, Me.XrTableCell26, Me.XrTableCell39, Me.XrTableCell27, Me.XrTableCell40, Me.XrTableCell28, Me.XrTableCell41, Me.XrTableCell29, Me.XrTableCell42, Me.XrTableCell30, Me.XrTableCell43, Me.XrTableCell31, Me.XrTableCell44, Me.XrTableCell32, Me.XrTableCell45, Me.XrTableCell33, Me.XrTableCell46, Me.XrTableCell34, Me.XrTableCell47, Me.XrTableCell35})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.12674825508277737R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Dpi = 100.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Text = "XrTableCell51"
        Me.XrTableCell51.Weight = 0.75871891241807189R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.Weight = 0.16236011965291475R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "XrTableCell23"
        Me.XrTableCell23.Weight = 0.19793035600568887R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "SL"
        Me.XrTableCell36.Weight = 0.14597902681444072R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "%"
        Me.XrTableCell24.Weight = 0.14597902681444072R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "SL"
        Me.XrTableCell37.Weight = 0.14597902681444072R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "%"
        Me.XrTableCell25.Weight = 0.14597902681444072R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "SL"
        Me.XrTableCell38.Weight = 0.1459790268144407R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "%"
        Me.XrTableCell26.Weight = 0.1459790268144407R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = "SL"
        Me.XrTableCell39.Weight = 0.1459790268144407R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "%"
        Me.XrTableCell27.Weight = 0.1459790268144407R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "SL"
        Me.XrTableCell40.Weight = 0.14598506147211251R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "%"
        Me.XrTableCell28.Weight = 0.14598506147211251R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Text = "SL"
        Me.XrTableCell41.Weight = 0.14598506147211251R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "%"
        Me.XrTableCell29.Weight = 0.14598506147211251R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "SL"
        Me.XrTableCell42.Weight = 0.16684877622377621R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "%"
        Me.XrTableCell30.Weight = 0.16684877622377621R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Dpi = 100.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Text = "SL"
        Me.XrTableCell43.Weight = 0.16684877622377621R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "%"
        Me.XrTableCell31.Weight = 0.16684877622377621R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "SL"
        Me.XrTableCell44.Weight = 0.16684877622377621R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = "%"
        Me.XrTableCell32.Weight = 0.16684877622377621R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Text = "SL"
        Me.XrTableCell45.Weight = 0.16684877622377621R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Text = "%"
        Me.XrTableCell33.Weight = 0.16684877622377621R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Text = "SL"
        Me.XrTableCell46.Weight = 0.16691992166159029R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "%"
        Me.XrTableCell34.Weight = 0.16691992166159029R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = "SL"
        Me.XrTableCell47.Weight = 0.16691992166159029R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "%"
        Me.XrTableCell35.Weight = 0.16691992166159029R
        '
        'Tieu_de2
        '
        Me.Tieu_de2.Dpi = 100.0!
        Me.Tieu_de2.Font = New System.Drawing.Font("Times New Roman", 11.14286!)
        Me.Tieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.95238!)
        Me.Tieu_de2.Name = "Tieu_de2"
        Me.Tieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de2.SizeF = New System.Drawing.SizeF(1144.0!, 23.0!)
        Me.Tieu_de2.StylePriority.UseFont = False
        Me.Tieu_de2.StylePriority.UseTextAlignment = False
        Me.Tieu_de2.Text = "BẬC ĐẠI HỌC" & Global.Microsoft.VisualBasic.ChrW(9) & "HỆ CHÍNH QUY"
        Me.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Dpi = 100.0!
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(1.816522E-05!, 56.95238!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1144.0!, 23.0!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "THỐNG KÊ KẾT QUẢ ĐIỂM VÀ XẾP LOẠI THỰC TẬP TỐT NGHIỆP CUỐI KHOÁ NĂM HỌC 2022 -2023"
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(794.0!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(794.0!, 23.00001!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(1.816522E-05!, 23.00001!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "VIỆN TÂN PHONG"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "LIÊN HIỆP MINH KHAI"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.Tieu_de_nguoi_ki1, Me.Tieu_de_chuc_danh1, Me.Tieu_de_chuc_danh4, Me.Tieu_de_ngay_ky, Me.Tieu_de_nguoi_ki4})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 166.5476!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1144.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.zTong_sv, Me.zA, Me.zTLA, Me.zB, Me.zTLB, Me.zC, Me.zTLC, Me.zD, Me.zTLD, Me.zF, Me.zTLF, Me.zI, Me.zTLI, Me.zGioi, Me.zTLGioi, Me.zKha, Me.zTLKha, Me.zTrung_binh, Me.zTLTrung_binh, Me.zTrung_binh_yeu, Me.zTLTrung_binh_yeu, Me.zKem, Me.zTLKem, Me.zChua_xep_loai, Me.zTLChua_xep_loai})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'zTong_sv
        '
        Me.zTong_sv.Dpi = 100.0!
        Me.zTong_sv.Name = "zTong_sv"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zTong_sv.Summary = XrSummary2
        Me.zTong_sv.Text = "XrTableCell23"
        Me.zTong_sv.Weight = 0.19793035600568887R
        '
        'zA
        '
        Me.zA.Dpi = 100.0!
        Me.zA.Name = "zA"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zA.Summary = XrSummary3
        Me.zA.Text = "SL"
        Me.zA.Weight = 0.14597902681444072R
        '
        'zTLA
        '
        Me.zTLA.Dpi = 100.0!
        Me.zTLA.Name = "zTLA"
        Me.zTLA.Text = "%"
        Me.zTLA.Weight = 0.14597902681444072R
        '
        'zB
        '
        Me.zB.Dpi = 100.0!
        Me.zB.Name = "zB"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zB.Summary = XrSummary4
        Me.zB.Text = "SL"
        Me.zB.Weight = 0.14597902681444072R
        '
        'zTLB
        '
        Me.zTLB.Dpi = 100.0!
        Me.zTLB.Name = "zTLB"
        Me.zTLB.Text = "%"
        Me.zTLB.Weight = 0.14597902681444072R
        '
        'zC
        '
        Me.zC.Dpi = 100.0!
        Me.zC.Name = "zC"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zC.Summary = XrSummary5
        Me.zC.Text = "SL"
        Me.zC.Weight = 0.1459790268144407R
        '
        'zTLC
        '
        Me.zTLC.Dpi = 100.0!
        Me.zTLC.Name = "zTLC"
        Me.zTLC.Text = "%"
        Me.zTLC.Weight = 0.1459790268144407R
        '
        'zD
        '
        Me.zD.Dpi = 100.0!
        Me.zD.Name = "zD"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zD.Summary = XrSummary6
        Me.zD.Text = "SL"
        Me.zD.Weight = 0.1459790268144407R
        '
        'zTLD
        '
        Me.zTLD.Dpi = 100.0!
        Me.zTLD.Name = "zTLD"
        Me.zTLD.Text = "%"
        Me.zTLD.Weight = 0.1459790268144407R
        '
        'zF
        '
        Me.zF.Dpi = 100.0!
        Me.zF.Name = "zF"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zF.Summary = XrSummary7
        Me.zF.Text = "SL"
        Me.zF.Weight = 0.14598506147211251R
        '
        'zTLF
        '
        Me.zTLF.Dpi = 100.0!
        Me.zTLF.Name = "zTLF"
        Me.zTLF.Text = "%"
        Me.zTLF.Weight = 0.14598506147211251R
        '
        'zI
        '
        Me.zI.Dpi = 100.0!
        Me.zI.Name = "zI"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zI.Summary = XrSummary8
        Me.zI.Text = "SL"
        Me.zI.Weight = 0.14598506147211251R
        '
        'zTLI
        '
        Me.zTLI.Dpi = 100.0!
        Me.zTLI.Name = "zTLI"
        Me.zTLI.Text = "%"
        Me.zTLI.Weight = 0.14598506147211251R
        '
        'zGioi
        '
        Me.zGioi.Dpi = 100.0!
        Me.zGioi.Name = "zGioi"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zGioi.Summary = XrSummary9
        Me.zGioi.Text = "SL"
        Me.zGioi.Weight = 0.16684877622377621R
        '
        'zTLGioi
        '
        Me.zTLGioi.Dpi = 100.0!
        Me.zTLGioi.Name = "zTLGioi"
        Me.zTLGioi.Text = "%"
        Me.zTLGioi.Weight = 0.16684877622377621R
        '
        'zKha
        '
        Me.zKha.Dpi = 100.0!
        Me.zKha.Name = "zKha"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zKha.Summary = XrSummary10
        Me.zKha.Text = "SL"
        Me.zKha.Weight = 0.16684877622377621R
        '
        'zTLKha
        '
        Me.zTLKha.Dpi = 100.0!
        Me.zTLKha.Name = "zTLKha"
        Me.zTLKha.Text = "%"
        Me.zTLKha.Weight = 0.16684877622377621R
        '
        'zTrung_binh
        '
        Me.zTrung_binh.Dpi = 100.0!
        Me.zTrung_binh.Name = "zTrung_binh"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zTrung_binh.Summary = XrSummary11
        Me.zTrung_binh.Text = "SL"
        Me.zTrung_binh.Weight = 0.16684877622377621R
        '
        'zTLTrung_binh
        '
        Me.zTLTrung_binh.Dpi = 100.0!
        Me.zTLTrung_binh.Name = "zTLTrung_binh"
        Me.zTLTrung_binh.Text = "%"
        Me.zTLTrung_binh.Weight = 0.16684877622377621R
        '
        'zTrung_binh_yeu
        '
        Me.zTrung_binh_yeu.Dpi = 100.0!
        Me.zTrung_binh_yeu.Name = "zTrung_binh_yeu"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zTrung_binh_yeu.Summary = XrSummary12
        Me.zTrung_binh_yeu.Text = "SL"
        Me.zTrung_binh_yeu.Weight = 0.16684877622377621R
        '
        'zTLTrung_binh_yeu
        '
        Me.zTLTrung_binh_yeu.Dpi = 100.0!
        Me.zTLTrung_binh_yeu.Name = "zTLTrung_binh_yeu"
        Me.zTLTrung_binh_yeu.Text = "%"
        Me.zTLTrung_binh_yeu.Weight = 0.16684877622377621R
        '
        'zKem
        '
        Me.zKem.Dpi = 100.0!
        Me.zKem.Name = "zKem"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zKem.Summary = XrSummary13
        Me.zKem.Text = "SL"
        Me.zKem.Weight = 0.16691992166159029R
        '
        'zTLKem
        '
        Me.zTLKem.Dpi = 100.0!
        Me.zTLKem.Name = "zTLKem"
        Me.zTLKem.Text = "%"
        Me.zTLKem.Weight = 0.16691992166159029R
        '
        'zChua_xep_loai
        '
        Me.zChua_xep_loai.Dpi = 100.0!
        Me.zChua_xep_loai.Name = "zChua_xep_loai"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zChua_xep_loai.Summary = XrSummary14
        Me.zChua_xep_loai.Text = "SL"
        Me.zChua_xep_loai.Weight = 0.16691992166159029R
        '
        'zTLChua_xep_loai
        '
        Me.zTLChua_xep_loai.Dpi = 100.0!
        Me.zTLChua_xep_loai.Name = "zTLChua_xep_loai"
        Me.zTLChua_xep_loai.Text = "%"
        Me.zTLChua_xep_loai.Weight = 0.16691992166159029R
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(85.63407!, 143.5476!)
        Me.Tieu_de_nguoi_ki1.Multiline = True
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(299.5952!, 23.0!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.Text = "Lê Hồng Vân"
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Dpi = 100.0!
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(85.63412!, 55.04763!)
        Me.Tieu_de_chuc_danh1.Multiline = True
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(299.5952!, 23.0!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "Người lập bảng"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(820.7381!, 55.04762!)
        Me.Tieu_de_chuc_danh4.Multiline = True
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(299.5952!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "TL. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Dpi = 100.0!
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(820.7381!, 32.04762!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(299.5952!, 23.0!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Tân Phong, ngày 05 tháng 7 năm 2023"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(820.7381!, 143.5476!)
        Me.Tieu_de_nguoi_ki4.Multiline = True
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(299.5952!, 23.0!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.Text = "TS. Phạm Quang Dũng"
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Dpi = 100.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.RowSpan = 3
        Me.XrTableCell53.Text = "Ngành đào tạo"
        Me.XrTableCell53.Weight = 0.75871891241807189R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "Tổng cộng:"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell49.Weight = 1.0478272871537641R
        '
        'rptBELTAREX_TongHopDiem_HocPhanTTCK_TheoNganh
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 11.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(12, 13, 45, 24)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_khoi_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents A As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLA As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents B As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLC As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents D As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents F As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLF As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents I As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLI As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trung_binh_yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTrung_binh_yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Chua_xep_loai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLChua_xep_loai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents zTong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zA As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLA As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zC As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLC As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zF As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLF As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zI As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLI As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTrung_binh_yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLTrung_binh_yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zChua_xep_loai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTLChua_xep_loai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
