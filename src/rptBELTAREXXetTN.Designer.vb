Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBELTAREXXetTN
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KhoaTS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ChuyenNganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVXetCacDot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HoanTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVXetTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DuDK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DuDKTiLe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KDuDK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KDuDKTiLe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeTB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2222 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeTNKhoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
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
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVXetCacDotGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeTNGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HoanTNGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSVXetTNGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DuDKGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DuDKTiLeGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KDuDKGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KDuDKTiLeGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XSGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeXSGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GioiGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeGioiGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KhaGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeKhaGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLeTBGr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.LoaiTN = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.KhoaHoc = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1122.554!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.KhoaTS, Me.ChuyenNganh, Me.TongSV, Me.TongSVXetCacDot, Me.TiLeTN, Me.HoanTN, Me.TongSVXetTN, Me.DuDK, Me.DuDKTiLe, Me.KDuDK, Me.KDuDKTiLe, Me.XS, Me.TiLeXS, Me.Gioi, Me.TiLeGioi, Me.Kha, Me.TiLeKha, Me.TB, Me.TiLeTB})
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
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.STT.Summary = XrSummary1
        Me.STT.Weight = 0.39099416868471115R
        '
        'KhoaTS
        '
        Me.KhoaTS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KhoaTS.Dpi = 100.0!
        Me.KhoaTS.Name = "KhoaTS"
        Me.KhoaTS.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.KhoaTS.StylePriority.UseBorders = False
        Me.KhoaTS.StylePriority.UseTextAlignment = False
        Me.KhoaTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.KhoaTS.Weight = 0.7089336672008537R
        '
        'ChuyenNganh
        '
        Me.ChuyenNganh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ChuyenNganh.Dpi = 100.0!
        Me.ChuyenNganh.Name = "ChuyenNganh"
        Me.ChuyenNganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.ChuyenNganh.StylePriority.UseBorders = False
        Me.ChuyenNganh.StylePriority.UsePadding = False
        Me.ChuyenNganh.StylePriority.UseTextAlignment = False
        Me.ChuyenNganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.ChuyenNganh.Weight = 1.448971433407014R
        '
        'TongSV
        '
        Me.TongSV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSV.Dpi = 100.0!
        Me.TongSV.Name = "TongSV"
        Me.TongSV.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSV.StylePriority.UseBorders = False
        Me.TongSV.StylePriority.UsePadding = False
        Me.TongSV.StylePriority.UseTextAlignment = False
        Me.TongSV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSV.Weight = 0.6917626327859226R
        '
        'TongSVXetCacDot
        '
        Me.TongSVXetCacDot.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVXetCacDot.Dpi = 100.0!
        Me.TongSVXetCacDot.Name = "TongSVXetCacDot"
        Me.TongSVXetCacDot.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVXetCacDot.StylePriority.UseBorders = False
        Me.TongSVXetCacDot.StylePriority.UsePadding = False
        Me.TongSVXetCacDot.StylePriority.UseTextAlignment = False
        Me.TongSVXetCacDot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVXetCacDot.Weight = 0.691762923532674R
        '
        'TiLeTN
        '
        Me.TiLeTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeTN.Dpi = 100.0!
        Me.TiLeTN.Name = "TiLeTN"
        Me.TiLeTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TiLeTN.StylePriority.UseBorders = False
        Me.TiLeTN.StylePriority.UsePadding = False
        Me.TiLeTN.StylePriority.UseTextAlignment = False
        Me.TiLeTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeTN.Weight = 0.6917625375853982R
        '
        'HoanTN
        '
        Me.HoanTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.HoanTN.Dpi = 100.0!
        Me.HoanTN.Name = "HoanTN"
        Me.HoanTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.HoanTN.StylePriority.UseBorders = False
        Me.HoanTN.StylePriority.UsePadding = False
        Me.HoanTN.StylePriority.UseTextAlignment = False
        Me.HoanTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.HoanTN.Weight = 0.6917621449883413R
        '
        'TongSVXetTN
        '
        Me.TongSVXetTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVXetTN.Dpi = 100.0!
        Me.TongSVXetTN.Name = "TongSVXetTN"
        Me.TongSVXetTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVXetTN.StylePriority.UseBorders = False
        Me.TongSVXetTN.StylePriority.UsePadding = False
        Me.TongSVXetTN.StylePriority.UseTextAlignment = False
        Me.TongSVXetTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVXetTN.Weight = 0.6917621424157518R
        '
        'DuDK
        '
        Me.DuDK.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DuDK.Dpi = 100.0!
        Me.DuDK.Name = "DuDK"
        Me.DuDK.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.DuDK.StylePriority.UseBorders = False
        Me.DuDK.StylePriority.UsePadding = False
        Me.DuDK.StylePriority.UseTextAlignment = False
        Me.DuDK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.DuDK.Weight = 0.6917631497365713R
        '
        'DuDKTiLe
        '
        Me.DuDKTiLe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DuDKTiLe.Dpi = 100.0!
        Me.DuDKTiLe.Name = "DuDKTiLe"
        Me.DuDKTiLe.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.DuDKTiLe.StylePriority.UseBorders = False
        Me.DuDKTiLe.StylePriority.UsePadding = False
        Me.DuDKTiLe.StylePriority.UseTextAlignment = False
        Me.DuDKTiLe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.DuDKTiLe.Weight = 0.6917621102534787R
        '
        'KDuDK
        '
        Me.KDuDK.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KDuDK.Dpi = 100.0!
        Me.KDuDK.Name = "KDuDK"
        Me.KDuDK.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.KDuDK.StylePriority.UseBorders = False
        Me.KDuDK.StylePriority.UsePadding = False
        Me.KDuDK.StylePriority.UseTextAlignment = False
        Me.KDuDK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.KDuDK.Weight = 0.6917631445913927R
        '
        'KDuDKTiLe
        '
        Me.KDuDKTiLe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KDuDKTiLe.Dpi = 100.0!
        Me.KDuDKTiLe.Name = "KDuDKTiLe"
        Me.KDuDKTiLe.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.KDuDKTiLe.StylePriority.UseBorders = False
        Me.KDuDKTiLe.StylePriority.UsePadding = False
        Me.KDuDKTiLe.StylePriority.UseTextAlignment = False
        Me.KDuDKTiLe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.KDuDKTiLe.Weight = 0.6917631420188034R
        '
        'XS
        '
        Me.XS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XS.Dpi = 100.0!
        Me.XS.Name = "XS"
        Me.XS.StylePriority.UseBorders = False
        Me.XS.StylePriority.UseTextAlignment = False
        Me.XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XS.Weight = 0.6896582022144705R
        '
        'TiLeXS
        '
        Me.TiLeXS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeXS.Dpi = 100.0!
        Me.TiLeXS.Name = "TiLeXS"
        Me.TiLeXS.StylePriority.UseBorders = False
        Me.TiLeXS.StylePriority.UseTextAlignment = False
        Me.TiLeXS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeXS.Weight = 0.6896582022144705R
        '
        'Gioi
        '
        Me.Gioi.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.StylePriority.UseBorders = False
        Me.Gioi.StylePriority.UseTextAlignment = False
        Me.Gioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gioi.Weight = 0.6896582022144705R
        '
        'TiLeGioi
        '
        Me.TiLeGioi.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeGioi.Dpi = 100.0!
        Me.TiLeGioi.Name = "TiLeGioi"
        Me.TiLeGioi.StylePriority.UseBorders = False
        Me.TiLeGioi.StylePriority.UseTextAlignment = False
        Me.TiLeGioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeGioi.Weight = 0.6896582022144705R
        '
        'Kha
        '
        Me.Kha.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.StylePriority.UseBorders = False
        Me.Kha.StylePriority.UseTextAlignment = False
        Me.Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Kha.Weight = 0.6896582022144705R
        '
        'TiLeKha
        '
        Me.TiLeKha.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeKha.Dpi = 100.0!
        Me.TiLeKha.Name = "TiLeKha"
        Me.TiLeKha.StylePriority.UseBorders = False
        Me.TiLeKha.StylePriority.UseTextAlignment = False
        Me.TiLeKha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeKha.Weight = 0.6896582022144705R
        '
        'TB
        '
        Me.TB.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TB.Dpi = 100.0!
        Me.TB.Name = "TB"
        Me.TB.StylePriority.UseBorders = False
        Me.TB.StylePriority.UseTextAlignment = False
        Me.TB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TB.Weight = 0.6896582022144705R
        '
        'TiLeTB
        '
        Me.TiLeTB.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeTB.Dpi = 100.0!
        Me.TiLeTB.Name = "TiLeTB"
        Me.TiLeTB.StylePriority.UseBorders = False
        Me.TiLeTB.StylePriority.UseTextAlignment = False
        Me.TiLeTB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeTB.Weight = 0.6896582022144705R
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_noi_ky, Me.XrLine2, Me.Tieu_de2, Me.XrLine1, Me.Tieu_de1, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 161.8992!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Dpi = 100.0!
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(741.9269!, 49.99998!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(298.7037!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Thành phố Mẫu, ngày 20 tháng 12 năm 2021"
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(85.29166!, 48.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(172.6011!, 2.0!)
        '
        'Tieu_de2
        '
        Me.Tieu_de2.Dpi = 100.0!
        Me.Tieu_de2.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 116.5741!)
        Me.Tieu_de2.Name = "Tieu_de2"
        Me.Tieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de2.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.Tieu_de2.StylePriority.UseFont = False
        Me.Tieu_de2.StylePriority.UseTextAlignment = False
        Me.Tieu_de2.Text = "HỆ CHÍNH QUI ĐỢT 1 NĂM 2023"
        Me.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de2.Visible = False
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
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 93.5741!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "BIÊN BẢN HỌP HỘI ĐỒNG XÉT CÔNG NHẬN TỐT NGHIỆP ĐẠI HỌC  "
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
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(358.6817!, 25.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG THÀNH VIÊN MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(358.9861!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "ĐƠN VỊ CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2222
        '
        Me.Tieu_de_chuc_danh2222.Dpi = 100.0!
        Me.Tieu_de_chuc_danh2222.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2222.LocationFloat = New DevExpress.Utils.PointFloat(778.9754!, 29.2083!)
        Me.Tieu_de_chuc_danh2222.Name = "Tieu_de_chuc_danh2222"
        Me.Tieu_de_chuc_danh2222.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2222.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.Tieu_de_chuc_danh2222.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2222.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2222.Text = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki1, Me.XrLabel3, Me.Tieu_de_nguoi_ki4, Me.Tieu_de_chuc_danh2222})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 185.7109!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(28.91668!, 141.2942!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(28.91668!, 29.2083!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.NullValueText = "HIỆU TRƯỞNG"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "THƯ KÝ "
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(778.9754!, 141.2942!)
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 92.40547!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow3, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1122.125!, 92.40547!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell15, Me.XrTableCell13, Me.XrTableCell10, Me.XrTableCell16, Me.XrTableCell9, Me.XrTableCell20})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0666212987204104R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 3
        Me.XrTableCell2.Text = "TT"
        Me.XrTableCell2.Weight = 1.881539766991744R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 3
        Me.XrTableCell3.Text = "Khóa tuyển sinh"
        Me.XrTableCell3.Weight = 3.4207463166319645R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.RowSpan = 3
        Me.XrTableCell4.Text = "Ngành/Chuyên ngành"
        Me.XrTableCell4.Weight = 6.991576385074613R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.RowSpan = 3
        Me.XrTableCell5.Text = "Tổng số SV"
        Me.XrTableCell5.Weight = 3.337892598733182R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.RowSpan = 3
        Me.XrTableCell6.Text = "Tổng số SV xét các đợt"
        Me.XrTableCell6.Weight = 3.337892834433183R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Multiline = True
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.RowSpan = 3
        Me.XrTableCell15.Text = "Tỉ lệ tốt nghiệp của Khóa"
        Me.XrTableCell15.Weight = 3.33789278094331R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.RowSpan = 3
        Me.XrTableCell13.Text = "Hoãn xét TN"
        Me.XrTableCell13.Weight = 3.3378925675043236R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.RowSpan = 3
        Me.XrTableCell10.Text = "Tổng SV Xét TN"
        Me.XrTableCell10.Weight = 3.3378930260127606R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Text = "SV đủ đk "
        Me.XrTableCell16.Weight = 6.6757854979382305R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.Text = "SV không "
        Me.XrTableCell9.Weight = 6.675785942277739R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Xếp loại tốt nghiệp"
        Me.XrTableCell20.Weight = 26.703143769110962R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45, Me.TiLeTNKhoa, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell50, Me.XrTableCell52, Me.XrTableCell54, Me.XrTableCell56, Me.XrTableCell58, Me.XrTableCell60})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0666212987204104R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Text = "XrTableCell41"
        Me.XrTableCell41.Weight = 1.881539766991744R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.Weight = 3.4207463166319645R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Dpi = 100.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Text = "XrTableCell43"
        Me.XrTableCell43.Weight = 6.991576385074613R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "XrTableCell44"
        Me.XrTableCell44.Weight = 3.337892598733182R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Text = "XrTableCell45"
        Me.XrTableCell45.Weight = 3.337892834433183R
        '
        'TiLeTNKhoa
        '
        Me.TiLeTNKhoa.Dpi = 100.0!
        Me.TiLeTNKhoa.Name = "TiLeTNKhoa"
        Me.TiLeTNKhoa.Text = "TiLeTNKhoa"
        Me.TiLeTNKhoa.Weight = 3.33789278094331R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = "XrTableCell47"
        Me.XrTableCell47.Weight = 3.3378925675043236R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Text = "XrTableCell48"
        Me.XrTableCell48.Weight = 3.3378930260127606R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.StylePriority.UseBorders = False
        Me.XrTableCell50.Text = "TN"
        Me.XrTableCell50.Weight = 6.6757854979382305R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Dpi = 100.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Text = "đủ đk TN"
        Me.XrTableCell52.Weight = 6.675785942277739R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Dpi = 100.0!
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Text = "Xuất sắc"
        Me.XrTableCell54.Weight = 6.67578594227774R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Dpi = 100.0!
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Text = "Giỏi"
        Me.XrTableCell56.Weight = 6.67578594227774R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Dpi = 100.0!
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Text = "Khá"
        Me.XrTableCell58.Weight = 6.67578594227774R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Dpi = 100.0!
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Text = "Trung bình"
        Me.XrTableCell60.Weight = 6.67578594227774R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0666212987204104R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.Weight = 1.881539766991744R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.Weight = 3.4207463166319645R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "XrTableCell23"
        Me.XrTableCell23.Weight = 6.991576385074613R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "XrTableCell24"
        Me.XrTableCell24.Weight = 3.337892598733182R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "XrTableCell25"
        Me.XrTableCell25.Weight = 3.337892834433183R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "XrTableCell26"
        Me.XrTableCell26.Weight = 3.33789278094331R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "XrTableCell27"
        Me.XrTableCell27.Weight = 3.3378925675043236R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "XrTableCell28"
        Me.XrTableCell28.Weight = 3.3378930260127606R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "SL"
        Me.XrTableCell29.Weight = 3.3378930407986633R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "%"
        Me.XrTableCell30.Weight = 3.337892457139567R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "SL"
        Me.XrTableCell31.Weight = 3.337892971138868R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = "%"
        Me.XrTableCell32.Weight = 3.3378929711388707R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Text = "SL"
        Me.XrTableCell33.Weight = 3.33789297113887R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "%"
        Me.XrTableCell34.Weight = 3.33789297113887R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "SL"
        Me.XrTableCell35.Weight = 3.33789297113887R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "%"
        Me.XrTableCell36.Weight = 3.33789297113887R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "SL"
        Me.XrTableCell37.Weight = 3.33789297113887R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "%"
        Me.XrTableCell38.Weight = 3.33789297113887R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = "SL"
        Me.XrTableCell39.Weight = 3.33789297113887R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "%"
        Me.XrTableCell40.Weight = 3.33789297113887R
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
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1122.554!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell49, Me.TongSVGr, Me.TongSVXetCacDotGr, Me.TiLeTNGr, Me.HoanTNGr, Me.TongSVXetTNGr, Me.DuDKGr, Me.DuDKTiLeGr, Me.KDuDKGr, Me.KDuDKTiLeGr, Me.XSGr, Me.TiLeXSGr, Me.GioiGr, Me.TiLeGioiGr, Me.KhaGr, Me.TiLeKhaGr, Me.TBGr, Me.TiLeTBGr})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBorders = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell18.Summary = XrSummary2
        Me.XrTableCell18.Weight = 0.39099416868471115R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.7089336672008537R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTableCell49.StylePriority.UseBorders = False
        Me.XrTableCell49.StylePriority.UsePadding = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "TỔNG CỘNG"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell49.Weight = 1.448971433407014R
        '
        'TongSVGr
        '
        Me.TongSVGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVGr.Dpi = 100.0!
        Me.TongSVGr.Name = "TongSVGr"
        Me.TongSVGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVGr.StylePriority.UseBorders = False
        Me.TongSVGr.StylePriority.UsePadding = False
        Me.TongSVGr.StylePriority.UseTextAlignment = False
        Me.TongSVGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVGr.Weight = 0.6917626327859226R
        '
        'TongSVXetCacDotGr
        '
        Me.TongSVXetCacDotGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVXetCacDotGr.Dpi = 100.0!
        Me.TongSVXetCacDotGr.Name = "TongSVXetCacDotGr"
        Me.TongSVXetCacDotGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVXetCacDotGr.StylePriority.UseBorders = False
        Me.TongSVXetCacDotGr.StylePriority.UsePadding = False
        Me.TongSVXetCacDotGr.StylePriority.UseTextAlignment = False
        Me.TongSVXetCacDotGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVXetCacDotGr.Weight = 0.691762923532674R
        '
        'TiLeTNGr
        '
        Me.TiLeTNGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeTNGr.Dpi = 100.0!
        Me.TiLeTNGr.Name = "TiLeTNGr"
        Me.TiLeTNGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TiLeTNGr.StylePriority.UseBorders = False
        Me.TiLeTNGr.StylePriority.UsePadding = False
        Me.TiLeTNGr.StylePriority.UseTextAlignment = False
        Me.TiLeTNGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeTNGr.Weight = 0.6917625375853982R
        '
        'HoanTNGr
        '
        Me.HoanTNGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.HoanTNGr.Dpi = 100.0!
        Me.HoanTNGr.Name = "HoanTNGr"
        Me.HoanTNGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.HoanTNGr.StylePriority.UseBorders = False
        Me.HoanTNGr.StylePriority.UsePadding = False
        Me.HoanTNGr.StylePriority.UseTextAlignment = False
        Me.HoanTNGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.HoanTNGr.Weight = 0.6917621449883413R
        '
        'TongSVXetTNGr
        '
        Me.TongSVXetTNGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSVXetTNGr.Dpi = 100.0!
        Me.TongSVXetTNGr.Name = "TongSVXetTNGr"
        Me.TongSVXetTNGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongSVXetTNGr.StylePriority.UseBorders = False
        Me.TongSVXetTNGr.StylePriority.UsePadding = False
        Me.TongSVXetTNGr.StylePriority.UseTextAlignment = False
        Me.TongSVXetTNGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongSVXetTNGr.Weight = 0.6917621424157518R
        '
        'DuDKGr
        '
        Me.DuDKGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DuDKGr.Dpi = 100.0!
        Me.DuDKGr.Name = "DuDKGr"
        Me.DuDKGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.DuDKGr.StylePriority.UseBorders = False
        Me.DuDKGr.StylePriority.UsePadding = False
        Me.DuDKGr.StylePriority.UseTextAlignment = False
        Me.DuDKGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.DuDKGr.Weight = 0.6917631497365713R
        '
        'DuDKTiLeGr
        '
        Me.DuDKTiLeGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DuDKTiLeGr.Dpi = 100.0!
        Me.DuDKTiLeGr.Name = "DuDKTiLeGr"
        Me.DuDKTiLeGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.DuDKTiLeGr.StylePriority.UseBorders = False
        Me.DuDKTiLeGr.StylePriority.UsePadding = False
        Me.DuDKTiLeGr.StylePriority.UseTextAlignment = False
        Me.DuDKTiLeGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.DuDKTiLeGr.Weight = 0.6917621102534787R
        '
        'KDuDKGr
        '
        Me.KDuDKGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KDuDKGr.Dpi = 100.0!
        Me.KDuDKGr.Name = "KDuDKGr"
        Me.KDuDKGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.KDuDKGr.StylePriority.UseBorders = False
        Me.KDuDKGr.StylePriority.UsePadding = False
        Me.KDuDKGr.StylePriority.UseTextAlignment = False
        Me.KDuDKGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.KDuDKGr.Weight = 0.6917631445913927R
        '
        'KDuDKTiLeGr
        '
        Me.KDuDKTiLeGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KDuDKTiLeGr.Dpi = 100.0!
        Me.KDuDKTiLeGr.Name = "KDuDKTiLeGr"
        Me.KDuDKTiLeGr.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.KDuDKTiLeGr.StylePriority.UseBorders = False
        Me.KDuDKTiLeGr.StylePriority.UsePadding = False
        Me.KDuDKTiLeGr.StylePriority.UseTextAlignment = False
        Me.KDuDKTiLeGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.KDuDKTiLeGr.Weight = 0.6917631420188034R
        '
        'XSGr
        '
        Me.XSGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XSGr.Dpi = 100.0!
        Me.XSGr.Name = "XSGr"
        Me.XSGr.StylePriority.UseBorders = False
        Me.XSGr.StylePriority.UseTextAlignment = False
        Me.XSGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XSGr.Weight = 0.6896582022144705R
        '
        'TiLeXSGr
        '
        Me.TiLeXSGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeXSGr.Dpi = 100.0!
        Me.TiLeXSGr.Name = "TiLeXSGr"
        Me.TiLeXSGr.StylePriority.UseBorders = False
        Me.TiLeXSGr.StylePriority.UseTextAlignment = False
        Me.TiLeXSGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeXSGr.Weight = 0.6896582022144705R
        '
        'GioiGr
        '
        Me.GioiGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GioiGr.Dpi = 100.0!
        Me.GioiGr.Name = "GioiGr"
        Me.GioiGr.StylePriority.UseBorders = False
        Me.GioiGr.StylePriority.UseTextAlignment = False
        Me.GioiGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.GioiGr.Weight = 0.6896582022144705R
        '
        'TiLeGioiGr
        '
        Me.TiLeGioiGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeGioiGr.Dpi = 100.0!
        Me.TiLeGioiGr.Name = "TiLeGioiGr"
        Me.TiLeGioiGr.StylePriority.UseBorders = False
        Me.TiLeGioiGr.StylePriority.UseTextAlignment = False
        Me.TiLeGioiGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeGioiGr.Weight = 0.6896582022144705R
        '
        'KhaGr
        '
        Me.KhaGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KhaGr.Dpi = 100.0!
        Me.KhaGr.Name = "KhaGr"
        Me.KhaGr.StylePriority.UseBorders = False
        Me.KhaGr.StylePriority.UseTextAlignment = False
        Me.KhaGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.KhaGr.Weight = 0.6896582022144705R
        '
        'TiLeKhaGr
        '
        Me.TiLeKhaGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeKhaGr.Dpi = 100.0!
        Me.TiLeKhaGr.Name = "TiLeKhaGr"
        Me.TiLeKhaGr.StylePriority.UseBorders = False
        Me.TiLeKhaGr.StylePriority.UseTextAlignment = False
        Me.TiLeKhaGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeKhaGr.Weight = 0.6896582022144705R
        '
        'TBGr
        '
        Me.TBGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TBGr.Dpi = 100.0!
        Me.TBGr.Name = "TBGr"
        Me.TBGr.StylePriority.UseBorders = False
        Me.TBGr.StylePriority.UseTextAlignment = False
        Me.TBGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TBGr.Weight = 0.6896582022144705R
        '
        'TiLeTBGr
        '
        Me.TiLeTBGr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TiLeTBGr.Dpi = 100.0!
        Me.TiLeTBGr.Name = "TiLeTBGr"
        Me.TiLeTBGr.StylePriority.UseBorders = False
        Me.TiLeTBGr.StylePriority.UseTextAlignment = False
        Me.TiLeTBGr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TiLeTBGr.Weight = 0.6896582022144705R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.LoaiTN})
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 23.00003!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'LoaiTN
        '
        Me.LoaiTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.LoaiTN.Dpi = 100.0!
        Me.LoaiTN.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LoaiTN.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.LoaiTN.Name = "LoaiTN"
        Me.LoaiTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LoaiTN.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.LoaiTN.StylePriority.UseBorders = False
        Me.LoaiTN.StylePriority.UseFont = False
        Me.LoaiTN.StylePriority.UseTextAlignment = False
        Me.LoaiTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.KhoaHoc})
        Me.GroupHeader2.Dpi = 100.0!
        Me.GroupHeader2.HeightF = 23.00003!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'KhoaHoc
        '
        Me.KhoaHoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KhoaHoc.Dpi = 100.0!
        Me.KhoaHoc.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.KhoaHoc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.KhoaHoc.Name = "KhoaHoc"
        Me.KhoaHoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.KhoaHoc.SizeF = New System.Drawing.SizeF(1122.679!, 23.00003!)
        Me.KhoaHoc.StylePriority.UseBorders = False
        Me.KhoaHoc.StylePriority.UseFont = False
        Me.KhoaHoc.StylePriority.UseTextAlignment = False
        Me.KhoaHoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'rptBELTAREXXetTN
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageHeader, Me.GroupFooter1, Me.GroupHeader1, Me.GroupHeader2})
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
    Friend WithEvents KhoaTS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ChuyenNganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2222 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TongSV As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVXetCacDot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HoanTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVXetTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DuDK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DuDKTiLe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KDuDK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KDuDKTiLe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents TiLeXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeTB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeTNKhoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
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
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVXetCacDotGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeTNGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HoanTNGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSVXetTNGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DuDKGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DuDKTiLeGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KDuDKGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KDuDKTiLeGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XSGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeXSGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GioiGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeGioiGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KhaGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeKhaGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLeTBGr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents LoaiTN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents KhoaHoc As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
