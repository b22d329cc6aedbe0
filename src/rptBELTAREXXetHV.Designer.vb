Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBELTAREXXetHV
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBELTAREXXetHV))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_TS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVThoiHocKyTruoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVCanhBaoKyTruoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVConLai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLThoiHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeThoiHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLCanhBao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeCanhBao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTiepTuc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeTiepTuc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVTiepTuc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSoSV = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.TieuDe3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dsad = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2222 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GhiChu2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GhiChu1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVThoiHocKyTruoc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVCanhBaoKyTruoc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVConLai_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLThoiHoc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeThoiHoc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLCanhBao_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeCanhBao_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTiepTuc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeTiepTuc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVTiepTuc_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSoSV_Gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLe_Gr = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1122.554!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Khoa_TS, Me.Chuyen_nganh, Me.TongSVThoiHocKyTruoc, Me.TongSVCanhBaoKyTruoc, Me.TongSVConLai, Me.SLThoiHoc, Me.TyLeThoiHoc, Me.SLCanhBao, Me.TyLeCanhBao, Me.SLTiepTuc, Me.TyLeTiepTuc, Me.TongSVTiepTuc, Me.TongSoSV, Me.TyLe})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        Me.STT.StylePriority.UseBorders = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Page
        Me.STT.Summary = XrSummary2
        Me.STT.Weight = 0.27783507070605982R
        '
        'Khoa_TS
        '
        Me.Khoa_TS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_TS.Dpi = 100.0!
        Me.Khoa_TS.Name = "Khoa_TS"
        Me.Khoa_TS.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Khoa_TS.StylePriority.UseBorders = False
        Me.Khoa_TS.Weight = 0.58187609322924461R
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chuyen_nganh.Dpi = 100.0!
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Chuyen_nganh.StylePriority.UseBorders = False
        Me.Chuyen_nganh.StylePriority.UsePadding = False
        Me.Chuyen_nganh.StylePriority.UseTextAlignment = False
        Me.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Chuyen_nganh.Weight = 2.3139448892025136R
        '
        'TongSVThoiHocKyTruoc
        '
        Me.TongSVThoiHocKyTruoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVThoiHocKyTruoc.Dpi = 100.0!
        Me.TongSVThoiHocKyTruoc.Name = "TongSVThoiHocKyTruoc"
        Me.TongSVThoiHocKyTruoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVThoiHocKyTruoc.StylePriority.UseBorders = False
        Me.TongSVThoiHocKyTruoc.StylePriority.UsePadding = False
        Me.TongSVThoiHocKyTruoc.StylePriority.UseTextAlignment = False
        Me.TongSVThoiHocKyTruoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVThoiHocKyTruoc.Weight = 0.6648772882651212R
        '
        'TongSVCanhBaoKyTruoc
        '
        Me.TongSVCanhBaoKyTruoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVCanhBaoKyTruoc.Dpi = 100.0!
        Me.TongSVCanhBaoKyTruoc.Name = "TongSVCanhBaoKyTruoc"
        Me.TongSVCanhBaoKyTruoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVCanhBaoKyTruoc.StylePriority.UseBorders = False
        Me.TongSVCanhBaoKyTruoc.StylePriority.UsePadding = False
        Me.TongSVCanhBaoKyTruoc.StylePriority.UseTextAlignment = False
        Me.TongSVCanhBaoKyTruoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVCanhBaoKyTruoc.Weight = 0.66487757901187239R
        '
        'TongSVConLai
        '
        Me.TongSVConLai.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVConLai.Dpi = 100.0!
        Me.TongSVConLai.Name = "TongSVConLai"
        Me.TongSVConLai.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVConLai.StylePriority.UseBorders = False
        Me.TongSVConLai.StylePriority.UsePadding = False
        Me.TongSVConLai.StylePriority.UseTextAlignment = False
        Me.TongSVConLai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVConLai.Weight = 0.66487757901187239R
        '
        'SLThoiHoc
        '
        Me.SLThoiHoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SLThoiHoc.Dpi = 100.0!
        Me.SLThoiHoc.Name = "SLThoiHoc"
        Me.SLThoiHoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.SLThoiHoc.StylePriority.UseBorders = False
        Me.SLThoiHoc.StylePriority.UsePadding = False
        Me.SLThoiHoc.StylePriority.UseTextAlignment = False
        Me.SLThoiHoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLThoiHoc.Weight = 0.61373319020682191R
        '
        'TyLeThoiHoc
        '
        Me.TyLeThoiHoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeThoiHoc.Dpi = 100.0!
        Me.TyLeThoiHoc.Name = "TyLeThoiHoc"
        Me.TyLeThoiHoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLeThoiHoc.StylePriority.UseBorders = False
        Me.TyLeThoiHoc.StylePriority.UsePadding = False
        Me.TyLeThoiHoc.StylePriority.UseTextAlignment = False
        Me.TyLeThoiHoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLeThoiHoc.Weight = 0.61373260871331903R
        '
        'SLCanhBao
        '
        Me.SLCanhBao.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SLCanhBao.Dpi = 100.0!
        Me.SLCanhBao.Name = "SLCanhBao"
        Me.SLCanhBao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.SLCanhBao.StylePriority.UseBorders = False
        Me.SLCanhBao.StylePriority.UsePadding = False
        Me.SLCanhBao.StylePriority.UseTextAlignment = False
        Me.SLCanhBao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLCanhBao.Weight = 0.61373493468733023R
        '
        'TyLeCanhBao
        '
        Me.TyLeCanhBao.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeCanhBao.Dpi = 100.0!
        Me.TyLeCanhBao.Name = "TyLeCanhBao"
        Me.TyLeCanhBao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLeCanhBao.StylePriority.UseBorders = False
        Me.TyLeCanhBao.StylePriority.UsePadding = False
        Me.TyLeCanhBao.StylePriority.UseTextAlignment = False
        Me.TyLeCanhBao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLeCanhBao.Weight = 0.61373260871331878R
        '
        'SLTiepTuc
        '
        Me.SLTiepTuc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SLTiepTuc.Dpi = 100.0!
        Me.SLTiepTuc.Name = "SLTiepTuc"
        Me.SLTiepTuc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.SLTiepTuc.StylePriority.UseBorders = False
        Me.SLTiepTuc.StylePriority.UsePadding = False
        Me.SLTiepTuc.StylePriority.UseTextAlignment = False
        Me.SLTiepTuc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLTiepTuc.Weight = 0.61373377170032461R
        '
        'TyLeTiepTuc
        '
        Me.TyLeTiepTuc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeTiepTuc.Dpi = 100.0!
        Me.TyLeTiepTuc.Name = "TyLeTiepTuc"
        Me.TyLeTiepTuc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLeTiepTuc.StylePriority.UseBorders = False
        Me.TyLeTiepTuc.StylePriority.UsePadding = False
        Me.TyLeTiepTuc.StylePriority.UseTextAlignment = False
        Me.TyLeTiepTuc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLeTiepTuc.Weight = 0.61373319020682191R
        '
        'TongSVTiepTuc
        '
        Me.TongSVTiepTuc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVTiepTuc.Dpi = 100.0!
        Me.TongSVTiepTuc.Name = "TongSVTiepTuc"
        Me.TongSVTiepTuc.StylePriority.UseBorders = False
        Me.TongSVTiepTuc.StylePriority.UseTextAlignment = False
        Me.TongSVTiepTuc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVTiepTuc.Weight = 0.61373259576076327R
        '
        'TongSoSV
        '
        Me.TongSoSV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSoSV.Dpi = 100.0!
        Me.TongSoSV.Name = "TongSoSV"
        Me.TongSoSV.StylePriority.UseBorders = False
        Me.TongSoSV.StylePriority.UseTextAlignment = False
        Me.TongSoSV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSoSV.Weight = 0.61373386813204302R
        '
        'TyLe
        '
        Me.TyLe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLe.Dpi = 100.0!
        Me.TyLe.Name = "TyLe"
        Me.TyLe.StylePriority.UseBorders = False
        Me.TyLe.StylePriority.UseTextAlignment = False
        Me.TyLe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLe.Weight = 0.61663369575762678R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 28.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 17.56568!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TieuDe3, Me.XrLabel12, Me.XrLabel11, Me.XrLabel4, Me.dsad, Me.Tieu_de2, Me.XrLine1, Me.Tieu_de1, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 256.1353!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'TieuDe3
        '
        Me.TieuDe3.Dpi = 100.0!
        Me.TieuDe3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieuDe3.LocationFloat = New DevExpress.Utils.PointFloat(9.874964!, 213.3992!)
        Me.TieuDe3.Name = "TieuDe3"
        Me.TieuDe3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TieuDe3.SizeF = New System.Drawing.SizeF(1093.75!, 26.04167!)
        Me.TieuDe3.StylePriority.UseFont = False
        Me.TieuDe3.Text = "II/ Số lượng sinh viên được học tiếp, cảnh báo học tập, thôi học khóa 2019:"
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 100.0!
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(9.624958!, 173.8159!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(1093.75!, 39.58331!)
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = resources.GetString("XrLabel12.Text")
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(9.874964!, 147.7742!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(1093.75!, 26.04167!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "I/ Điều kiện để xét: "
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(757.1667!, 55.99998!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.NullValueText = "HIỆU TRƯỞNG"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(298.7037!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Thành phố Mẫu, ngày     tháng      năm      "
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'dsad
        '
        Me.dsad.Dpi = 100.0!
        Me.dsad.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dsad.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.0!)
        Me.dsad.Multiline = True
        Me.dsad.Name = "dsad"
        Me.dsad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dsad.SizeF = New System.Drawing.SizeF(438.89!, 25.0!)
        Me.dsad.StylePriority.UseFont = False
        Me.dsad.StylePriority.UseTextAlignment = False
        Me.dsad.Text = "Số:      /BB-CSĐT"
        Me.dsad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de2
        '
        Me.Tieu_de2.Dpi = 100.0!
        Me.Tieu_de2.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 112.5741!)
        Me.Tieu_de2.Name = "Tieu_de2"
        Me.Tieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de2.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.Tieu_de2.StylePriority.UseFont = False
        Me.Tieu_de2.StylePriority.UseTextAlignment = False
        Me.Tieu_de2.Text = "KHÓA TUYỂN SINH 2019"
        Me.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(815.9003!, 47.99998!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(172.6011!, 2.0!)
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Dpi = 100.0!
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 89.5741!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "BIÊN BẢN TỔNG HỢP KẾT QUẢ HỌC TẬP HỌC KỲ 2 NĂM HỌC 2022 - 2023"
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(683.235!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(439.1944!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(683.235!, 23.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(438.89!, 25.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_ten_truong.Multiline = True
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(438.89!, 25.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "CƠ SỞ ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(439.1944!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2222
        '
        Me.Tieu_de_chuc_danh2222.Dpi = 100.0!
        Me.Tieu_de_chuc_danh2222.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2222.LocationFloat = New DevExpress.Utils.PointFloat(778.9754!, 123.2083!)
        Me.Tieu_de_chuc_danh2222.Name = "Tieu_de_chuc_danh2222"
        Me.Tieu_de_chuc_danh2222.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2222.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.Tieu_de_chuc_danh2222.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2222.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2222.Text = "KT. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.GhiChu2, Me.GhiChu1, Me.XrLabel7, Me.Tieu_de_nguoi_ki2, Me.Tieu_de_nguoi_ki1, Me.XrLabel6, Me.XrLabel5, Me.XrLabel3, Me.Tieu_de_nguoi_ki3, Me.Tieu_de_chuc_danh2222})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 308.6276!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 100.0!
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(9.874995!, 88.12498!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(1093.75!, 26.04167!)
        Me.XrLabel10.Text = "3. Phòng Đào tạo thực hiện đúng theo quy chế, quy trình xét học vụ để đảm bảo quy" & _
    "ền lợi sinh viên theo đúng "
        '
        'GhiChu2
        '
        Me.GhiChu2.Dpi = 100.0!
        Me.GhiChu2.LocationFloat = New DevExpress.Utils.PointFloat(9.874995!, 62.08331!)
        Me.GhiChu2.Name = "GhiChu2"
        Me.GhiChu2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.GhiChu2.SizeF = New System.Drawing.SizeF(1093.75!, 26.04167!)
        Me.GhiChu2.Text = "2. Cảnh báo học tập: không có sinh viên cảnh báo trong học kỳ 2 năm học 2022 - 20" & _
    "23. "
        '
        'GhiChu1
        '
        Me.GhiChu1.Dpi = 100.0!
        Me.GhiChu1.LocationFloat = New DevExpress.Utils.PointFloat(9.874995!, 36.04164!)
        Me.GhiChu1.Name = "GhiChu1"
        Me.GhiChu1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.GhiChu1.SizeF = New System.Drawing.SizeF(1093.75!, 26.04167!)
        Me.GhiChu1.Text = "1. Buộc thôi học đối với sinh viên khóa 2019: 8 sinh viên từ học kỳ 1 năm học 2023" & _
    " - 2024"
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 100.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(9.874995!, 9.999974!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(1093.75!, 26.04167!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Kết luận:"
        '
        'Tieu_de_nguoi_ki2
        '
        Me.Tieu_de_nguoi_ki2.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki2.LocationFloat = New DevExpress.Utils.PointFloat(415.8624!, 266.2942!)
        Me.Tieu_de_nguoi_ki2.Name = "Tieu_de_nguoi_ki2"
        Me.Tieu_de_nguoi_ki2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki2.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(28.91668!, 266.2942!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(778.9754!, 146.2083!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.NullValueText = "HIỆU TRƯỞNG"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "PHÓ HIỆU TRƯỞNG"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(416.4167!, 123.2083!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.NullValueText = "HIỆU TRƯỞNG"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "PHÒNG ĐÀO TẠO "
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(28.91668!, 123.2083!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.NullValueText = "HIỆU TRƯỞNG"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "NGƯỜI LẬP BẢNG"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(778.9754!, 266.2942!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 83.51014!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.None), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow3})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1122.125!, 83.51014!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell15, Me.XrTableCell13, Me.XrTableCell10, Me.XrTableCell8, Me.XrTableCell16})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.355192191547952R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 2
        Me.XrTableCell2.Text = "TT"
        Me.XrTableCell2.Weight = 1.0720448267332009R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 2
        Me.XrTableCell3.Text = "Khóa TS"
        Me.XrTableCell3.Weight = 2.2548722167364486R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.RowSpan = 2
        Me.XrTableCell4.Text = "Ngành / chuyên ngành"
        Me.XrTableCell4.Weight = 8.9669454252286733R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.RowSpan = 2
        Me.XrTableCell5.Text = "Tổng SV Thôi học các kỳ trước"
        Me.XrTableCell5.Weight = 2.5765189192543656R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.RowSpan = 2
        Me.XrTableCell6.Text = "Tổng SV cảnh báo các kỳ học trước"
        Me.XrTableCell6.Weight = 2.576518864378717R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Multiline = True
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.RowSpan = 2
        Me.XrTableCell15.Text = "Tổng SV còn lại"
        Me.XrTableCell15.Weight = 2.576518887860923R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Sinh viên thôi học"
        Me.XrTableCell13.Weight = 4.7566502821837097R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "SV cảnh báo học tập"
        Me.XrTableCell10.Weight = 4.7566501632871378R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "SV tiếp tục học"
        Me.XrTableCell8.Weight = 4.7566503916766134R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "Tổng SV"
        Me.XrTableCell16.Weight = 7.134975285095245R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.355192191547952R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "XrTableCell18"
        Me.XrTableCell18.Weight = 1.0720448267332009R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "XrTableCell19"
        Me.XrTableCell19.Weight = 2.2548722167364486R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "XrTableCell20"
        Me.XrTableCell20.Weight = 8.9669454252286733R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.Weight = 2.5765189192543656R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.Weight = 2.576518864378717R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "Slượng"
        Me.XrTableCell23.Weight = 2.576518887860923R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "Slượng"
        Me.XrTableCell24.Weight = 2.3783250812197627R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "Tỷ lệ (%)"
        Me.XrTableCell25.Weight = 2.378325200963947R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "Slượng"
        Me.XrTableCell26.Weight = 2.3783250497541095R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "Tỷ lệ (%)"
        Me.XrTableCell27.Weight = 2.3783251135330286R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "Slượng"
        Me.XrTableCell28.Weight = 2.378325195838307R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "Tỷ lệ (%)"
        Me.XrTableCell29.Weight = 2.3783251958383067R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "Tiếp tục"
        Me.XrTableCell30.Weight = 2.378325195838306R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "Tổng SV"
        Me.XrTableCell31.Weight = 2.378325046512958R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = "Tỷ lệ (%)"
        Me.XrTableCell32.Weight = 2.3783250427439809R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1122.554!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell11, Me.XrTableCell37, Me.TongSVThoiHocKyTruoc_Gr, Me.TongSVCanhBaoKyTruoc_Gr, Me.TongSVConLai_Gr, Me.SLThoiHoc_Gr, Me.TyLeThoiHoc_Gr, Me.SLCanhBao_Gr, Me.TyLeCanhBao_Gr, Me.SLTiepTuc_Gr, Me.TyLeTiepTuc_Gr, Me.TongSVTiepTuc_Gr, Me.TongSoSV_Gr, Me.TyLe_Gr})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell1.Summary = XrSummary1
        Me.XrTableCell1.Weight = 0.27783507070605982R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell11.Weight = 0.58187609322924461R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.StylePriority.UseFont = False
        Me.XrTableCell37.StylePriority.UsePadding = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.Text = "Tổng"
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell37.Weight = 2.3139448892025136R
        '
        'TongSVThoiHocKyTruoc_Gr
        '
        Me.TongSVThoiHocKyTruoc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVThoiHocKyTruoc_Gr.Dpi = 100.0!
        Me.TongSVThoiHocKyTruoc_Gr.Name = "TongSVThoiHocKyTruoc_Gr"
        Me.TongSVThoiHocKyTruoc_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVThoiHocKyTruoc_Gr.StylePriority.UseBorders = False
        Me.TongSVThoiHocKyTruoc_Gr.StylePriority.UsePadding = False
        Me.TongSVThoiHocKyTruoc_Gr.StylePriority.UseTextAlignment = False
        Me.TongSVThoiHocKyTruoc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVThoiHocKyTruoc_Gr.Weight = 0.6648772882651212R
        '
        'TongSVCanhBaoKyTruoc_Gr
        '
        Me.TongSVCanhBaoKyTruoc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVCanhBaoKyTruoc_Gr.Dpi = 100.0!
        Me.TongSVCanhBaoKyTruoc_Gr.Name = "TongSVCanhBaoKyTruoc_Gr"
        Me.TongSVCanhBaoKyTruoc_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVCanhBaoKyTruoc_Gr.StylePriority.UseBorders = False
        Me.TongSVCanhBaoKyTruoc_Gr.StylePriority.UsePadding = False
        Me.TongSVCanhBaoKyTruoc_Gr.StylePriority.UseTextAlignment = False
        Me.TongSVCanhBaoKyTruoc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVCanhBaoKyTruoc_Gr.Weight = 0.66487757901187239R
        '
        'TongSVConLai_Gr
        '
        Me.TongSVConLai_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVConLai_Gr.Dpi = 100.0!
        Me.TongSVConLai_Gr.Name = "TongSVConLai_Gr"
        Me.TongSVConLai_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVConLai_Gr.StylePriority.UseBorders = False
        Me.TongSVConLai_Gr.StylePriority.UsePadding = False
        Me.TongSVConLai_Gr.StylePriority.UseTextAlignment = False
        Me.TongSVConLai_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVConLai_Gr.Weight = 0.66487757901187239R
        '
        'SLThoiHoc_Gr
        '
        Me.SLThoiHoc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SLThoiHoc_Gr.Dpi = 100.0!
        Me.SLThoiHoc_Gr.Name = "SLThoiHoc_Gr"
        Me.SLThoiHoc_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.SLThoiHoc_Gr.StylePriority.UseBorders = False
        Me.SLThoiHoc_Gr.StylePriority.UsePadding = False
        Me.SLThoiHoc_Gr.StylePriority.UseTextAlignment = False
        Me.SLThoiHoc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLThoiHoc_Gr.Weight = 0.61373319020682191R
        '
        'TyLeThoiHoc_Gr
        '
        Me.TyLeThoiHoc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeThoiHoc_Gr.Dpi = 100.0!
        Me.TyLeThoiHoc_Gr.Name = "TyLeThoiHoc_Gr"
        Me.TyLeThoiHoc_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLeThoiHoc_Gr.StylePriority.UseBorders = False
        Me.TyLeThoiHoc_Gr.StylePriority.UsePadding = False
        Me.TyLeThoiHoc_Gr.StylePriority.UseTextAlignment = False
        Me.TyLeThoiHoc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLeThoiHoc_Gr.Weight = 0.61373260871331903R
        '
        'SLCanhBao_Gr
        '
        Me.SLCanhBao_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SLCanhBao_Gr.Dpi = 100.0!
        Me.SLCanhBao_Gr.Name = "SLCanhBao_Gr"
        Me.SLCanhBao_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.SLCanhBao_Gr.StylePriority.UseBorders = False
        Me.SLCanhBao_Gr.StylePriority.UsePadding = False
        Me.SLCanhBao_Gr.StylePriority.UseTextAlignment = False
        Me.SLCanhBao_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLCanhBao_Gr.Weight = 0.61373493468733023R
        '
        'TyLeCanhBao_Gr
        '
        Me.TyLeCanhBao_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeCanhBao_Gr.Dpi = 100.0!
        Me.TyLeCanhBao_Gr.Name = "TyLeCanhBao_Gr"
        Me.TyLeCanhBao_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLeCanhBao_Gr.StylePriority.UseBorders = False
        Me.TyLeCanhBao_Gr.StylePriority.UsePadding = False
        Me.TyLeCanhBao_Gr.StylePriority.UseTextAlignment = False
        Me.TyLeCanhBao_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLeCanhBao_Gr.Weight = 0.61373260871331878R
        '
        'SLTiepTuc_Gr
        '
        Me.SLTiepTuc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SLTiepTuc_Gr.Dpi = 100.0!
        Me.SLTiepTuc_Gr.Name = "SLTiepTuc_Gr"
        Me.SLTiepTuc_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.SLTiepTuc_Gr.StylePriority.UseBorders = False
        Me.SLTiepTuc_Gr.StylePriority.UsePadding = False
        Me.SLTiepTuc_Gr.StylePriority.UseTextAlignment = False
        Me.SLTiepTuc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLTiepTuc_Gr.Weight = 0.61373377170032461R
        '
        'TyLeTiepTuc_Gr
        '
        Me.TyLeTiepTuc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeTiepTuc_Gr.Dpi = 100.0!
        Me.TyLeTiepTuc_Gr.Name = "TyLeTiepTuc_Gr"
        Me.TyLeTiepTuc_Gr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLeTiepTuc_Gr.StylePriority.UseBorders = False
        Me.TyLeTiepTuc_Gr.StylePriority.UsePadding = False
        Me.TyLeTiepTuc_Gr.StylePriority.UseTextAlignment = False
        Me.TyLeTiepTuc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLeTiepTuc_Gr.Weight = 0.61373319020682191R
        '
        'TongSVTiepTuc_Gr
        '
        Me.TongSVTiepTuc_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVTiepTuc_Gr.Dpi = 100.0!
        Me.TongSVTiepTuc_Gr.Name = "TongSVTiepTuc_Gr"
        Me.TongSVTiepTuc_Gr.StylePriority.UseBorders = False
        Me.TongSVTiepTuc_Gr.StylePriority.UseTextAlignment = False
        Me.TongSVTiepTuc_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVTiepTuc_Gr.Weight = 0.61373259576076327R
        '
        'TongSoSV_Gr
        '
        Me.TongSoSV_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSoSV_Gr.Dpi = 100.0!
        Me.TongSoSV_Gr.Name = "TongSoSV_Gr"
        Me.TongSoSV_Gr.StylePriority.UseBorders = False
        Me.TongSoSV_Gr.StylePriority.UseTextAlignment = False
        Me.TongSoSV_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSoSV_Gr.Weight = 0.61373386813204302R
        '
        'TyLe_Gr
        '
        Me.TyLe_Gr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLe_Gr.Dpi = 100.0!
        Me.TyLe_Gr.Name = "TyLe_Gr"
        Me.TyLe_Gr.StylePriority.UseBorders = False
        Me.TyLe_Gr.StylePriority.UseTextAlignment = False
        Me.TyLe_Gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLe_Gr.Weight = 0.61663369575762678R
        '
        'rptBELTAREXXetHV
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageHeader, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 15, 28, 18)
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
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_TS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVTiepTuc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSoSV As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2222 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dsad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TongSVThoiHocKyTruoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVCanhBaoKyTruoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVConLai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLThoiHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeThoiHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLCanhBao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeCanhBao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTiepTuc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeTiepTuc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVThoiHocKyTruoc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVCanhBaoKyTruoc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVConLai_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLThoiHoc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeThoiHoc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLCanhBao_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeCanhBao_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTiepTuc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeTiepTuc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVTiepTuc_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSoSV_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLe_Gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GhiChu2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GhiChu1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TieuDe3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
