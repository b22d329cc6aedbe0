Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBELTAREXBangTiLeThoiHoc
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.N42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongTH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongTHCaNhan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ChuaTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KhoaHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.NamHoc1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.NamHoc2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.NamHoc3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.NamHoc4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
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
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gr42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GrTongTH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GrTongTHCanhan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GrTong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GrChuaTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GrTyLe = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1122.125!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Nganh, Me.N11, Me.N12, Me.N21, Me.N22, Me.N31, Me.N32, Me.N41, Me.N42, Me.TongTH, Me.TongTHCaNhan, Me.Tong, Me.ChuaTN, Me.TyLe})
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
        Me.STT.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Page
        Me.STT.Summary = XrSummary1
        Me.STT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.STT.Weight = 0.37539997424015562R
        '
        'Nganh
        '
        Me.Nganh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Nganh.Dpi = 100.0!
        Me.Nganh.Name = "Nganh"
        Me.Nganh.StylePriority.UseBorders = False
        Me.Nganh.StylePriority.UseTextAlignment = False
        Me.Nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Nganh.Weight = 1.3436417091959707R
        '
        'N11
        '
        Me.N11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N11.Dpi = 100.0!
        Me.N11.Name = "N11"
        Me.N11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N11.StylePriority.UseBorders = False
        Me.N11.StylePriority.UsePadding = False
        Me.N11.StylePriority.UseTextAlignment = False
        Me.N11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N11.Weight = 0.67838830374988932R
        '
        'N12
        '
        Me.N12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N12.Dpi = 100.0!
        Me.N12.Name = "N12"
        Me.N12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N12.StylePriority.UseBorders = False
        Me.N12.StylePriority.UsePadding = False
        Me.N12.StylePriority.UseTextAlignment = False
        Me.N12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N12.Weight = 0.67838830498708614R
        '
        'N21
        '
        Me.N21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N21.Dpi = 100.0!
        Me.N21.Name = "N21"
        Me.N21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N21.StylePriority.UseBorders = False
        Me.N21.StylePriority.UsePadding = False
        Me.N21.StylePriority.UseTextAlignment = False
        Me.N21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N21.Weight = 0.67838842419025159R
        '
        'N22
        '
        Me.N22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N22.Dpi = 100.0!
        Me.N22.Name = "N22"
        Me.N22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N22.StylePriority.UseBorders = False
        Me.N22.StylePriority.UsePadding = False
        Me.N22.StylePriority.UseTextAlignment = False
        Me.N22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N22.Weight = 0.67838753844632333R
        '
        'N31
        '
        Me.N31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N31.Dpi = 100.0!
        Me.N31.Name = "N31"
        Me.N31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N31.StylePriority.UseBorders = False
        Me.N31.StylePriority.UsePadding = False
        Me.N31.StylePriority.UseTextAlignment = False
        Me.N31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N31.Weight = 0.67838986404840225R
        '
        'N32
        '
        Me.N32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N32.Dpi = 100.0!
        Me.N32.Name = "N32"
        Me.N32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N32.StylePriority.UseBorders = False
        Me.N32.StylePriority.UsePadding = False
        Me.N32.StylePriority.UseTextAlignment = False
        Me.N32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N32.Weight = 0.67838811352546296R
        '
        'N41
        '
        Me.N41.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N41.Dpi = 100.0!
        Me.N41.Name = "N41"
        Me.N41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N41.StylePriority.UseBorders = False
        Me.N41.StylePriority.UsePadding = False
        Me.N41.StylePriority.UseTextAlignment = False
        Me.N41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N41.Weight = 0.67838813258626642R
        '
        'N42
        '
        Me.N42.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.N42.Dpi = 100.0!
        Me.N42.Name = "N42"
        Me.N42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.N42.StylePriority.UseBorders = False
        Me.N42.StylePriority.UsePadding = False
        Me.N42.StylePriority.UseTextAlignment = False
        Me.N42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.N42.Weight = 0.67838868422468471R
        '
        'TongTH
        '
        Me.TongTH.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongTH.Dpi = 100.0!
        Me.TongTH.Name = "TongTH"
        Me.TongTH.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongTH.StylePriority.UseBorders = False
        Me.TongTH.StylePriority.UsePadding = False
        Me.TongTH.StylePriority.UseTextAlignment = False
        Me.TongTH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongTH.Weight = 0.67838868422468471R
        '
        'TongTHCaNhan
        '
        Me.TongTHCaNhan.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongTHCaNhan.Dpi = 100.0!
        Me.TongTHCaNhan.Name = "TongTHCaNhan"
        Me.TongTHCaNhan.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TongTHCaNhan.StylePriority.UseBorders = False
        Me.TongTHCaNhan.StylePriority.UsePadding = False
        Me.TongTHCaNhan.StylePriority.UseTextAlignment = False
        Me.TongTHCaNhan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TongTHCaNhan.Weight = 0.67838753796672824R
        '
        'Tong
        '
        Me.Tong.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Tong.Dpi = 100.0!
        Me.Tong.Name = "Tong"
        Me.Tong.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Tong.StylePriority.UseBorders = False
        Me.Tong.StylePriority.UsePadding = False
        Me.Tong.StylePriority.UseTextAlignment = False
        Me.Tong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong.Weight = 0.67838983048264119R
        '
        'ChuaTN
        '
        Me.ChuaTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ChuaTN.Dpi = 100.0!
        Me.ChuaTN.Name = "ChuaTN"
        Me.ChuaTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.ChuaTN.StylePriority.UseBorders = False
        Me.ChuaTN.StylePriority.UsePadding = False
        Me.ChuaTN.StylePriority.UseTextAlignment = False
        Me.ChuaTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.ChuaTN.Weight = 0.67838925735366311R
        '
        'TyLe
        '
        Me.TyLe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TyLe.Dpi = 100.0!
        Me.TyLe.Name = "TyLe"
        Me.TyLe.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.TyLe.StylePriority.UseBorders = False
        Me.TyLe.StylePriority.UsePadding = False
        Me.TyLe.StylePriority.UseTextAlignment = False
        Me.TyLe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TyLe.Weight = 0.67721230117618894R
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
        Me.BottomMargin.HeightF = 19.35476!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.Tieu_de1, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 137.9409!
        Me.ReportHeader.Name = "ReportHeader"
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
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.5741!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "BẢNG ĐỐI SÁNH TỈ LỆ THÔI HỌC VÀ BUỘC THÔI HỌC"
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
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(366.48!, 25.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "VIỆN ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(366.7844!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki1, Me.XrLabel3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 181.5442!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(789.6419!, 142.5859!)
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
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(789.6419!, 19.49995!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.NullValueText = "HIỆU TRƯỞNG"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "NGƯỜI LẬP BẢNG"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 107.9358!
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
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1122.125!, 107.9358!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.KhoaHoc, Me.XrTableCell1, Me.XrTableCell7, Me.XrTableCell9, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.5410496323605845R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 3
        Me.XrTableCell2.Text = "Ngành"
        Me.XrTableCell2.Weight = 9.36501047290821R
        '
        'KhoaHoc
        '
        Me.KhoaHoc.Dpi = 100.0!
        Me.KhoaHoc.Name = "KhoaHoc"
        Me.KhoaHoc.Text = "Số liệu thôi học Khóa 2020 (Học vụ)"
        Me.KhoaHoc.Weight = 29.586039289290145R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 3
        Me.XrTableCell1.Text = "Tổng thôi học học vụ"
        Me.XrTableCell1.Weight = 3.6982550297992667R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.RowSpan = 3
        Me.XrTableCell7.Text = "Nghỉ học với lý do cá nhân"
        Me.XrTableCell7.Weight = 3.698255029799265R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.RowSpan = 3
        Me.XrTableCell9.Text = "Tổng TH học vụ & cá nhân"
        Me.XrTableCell9.Weight = 3.698255029799266R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.RowSpan = 3
        Me.XrTableCell11.Text = "Chưa tốt nghiệp"
        Me.XrTableCell11.Weight = 3.6982546183865471R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.RowSpan = 3
        Me.XrTableCell12.Text = "Tỷ lệ sinh viên thôi học"
        Me.XrTableCell12.Weight = 3.6982558526247082R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.NamHoc1, Me.NamHoc2, Me.NamHoc3, Me.NamHoc4, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.5410496323605845R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.Weight = 9.36501047290821R
        '
        'NamHoc1
        '
        Me.NamHoc1.Dpi = 100.0!
        Me.NamHoc1.Name = "NamHoc1"
        Me.NamHoc1.Weight = 7.3965096881733923R
        '
        'NamHoc2
        '
        Me.NamHoc2.Dpi = 100.0!
        Me.NamHoc2.Name = "NamHoc2"
        Me.NamHoc2.Weight = 7.3965096616400498R
        '
        'NamHoc3
        '
        Me.NamHoc3.Dpi = 100.0!
        Me.NamHoc3.Name = "NamHoc3"
        Me.NamHoc3.Weight = 7.3965098319000383R
        '
        'NamHoc4
        '
        Me.NamHoc4.Dpi = 100.0!
        Me.NamHoc4.Name = "NamHoc4"
        Me.NamHoc4.Weight = 7.3965101075766643R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "Tổng thôi học học vụ"
        Me.XrTableCell24.Weight = 3.6982550297992667R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "XrTableCell25"
        Me.XrTableCell25.Weight = 3.698255029799265R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "XrTableCell26"
        Me.XrTableCell26.Weight = 3.698255029799266R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "XrTableCell27"
        Me.XrTableCell27.Weight = 3.6982546183865471R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "Tỷ lệ sinh viên thôi học"
        Me.XrTableCell28.Weight = 3.6982558526247082R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.5410496323605845R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "XrTableCell29"
        Me.XrTableCell29.Weight = 9.36501047290821R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "HK1"
        Me.XrTableCell30.Weight = 3.6982548398379222R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "HK2"
        Me.XrTableCell31.Weight = 3.6982548483354702R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = "HK1"
        Me.XrTableCell32.Weight = 3.69825479685995R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Text = "HK2"
        Me.XrTableCell33.Weight = 3.6982548647801003R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "HK1"
        Me.XrTableCell34.Weight = 3.6982548422832388R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "HK2"
        Me.XrTableCell35.Weight = 3.6982549896167987R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "HK1"
        Me.XrTableCell36.Weight = 3.6982549958548434R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "HK2"
        Me.XrTableCell37.Weight = 3.6982551117218208R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "XrTableCell38"
        Me.XrTableCell38.Weight = 3.6982550297992667R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = "XrTableCell39"
        Me.XrTableCell39.Weight = 3.698255029799265R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "XrTableCell40"
        Me.XrTableCell40.Weight = 3.698255029799266R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Text = "XrTableCell41"
        Me.XrTableCell41.Weight = 3.6982546183865471R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.Weight = 3.6982558526247082R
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
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1122.125!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell13, Me.Gr11, Me.Gr12, Me.Gr21, Me.Gr22, Me.Gr31, Me.Gr32, Me.Gr41, Me.Gr42, Me.GrTongTH, Me.GrTongTHCanhan, Me.GrTong, Me.GrChuaTN, Me.GrTyLe})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell10.Summary = XrSummary2
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell10.Weight = 0.37539997424015562R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Tổng Toàn trường"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell13.Weight = 1.3436417091959707R
        '
        'Gr11
        '
        Me.Gr11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr11.Dpi = 100.0!
        Me.Gr11.Name = "Gr11"
        Me.Gr11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr11.StylePriority.UseBorders = False
        Me.Gr11.StylePriority.UsePadding = False
        Me.Gr11.StylePriority.UseTextAlignment = False
        Me.Gr11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr11.Weight = 0.67838830374988932R
        '
        'Gr12
        '
        Me.Gr12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr12.Dpi = 100.0!
        Me.Gr12.Name = "Gr12"
        Me.Gr12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr12.StylePriority.UseBorders = False
        Me.Gr12.StylePriority.UsePadding = False
        Me.Gr12.StylePriority.UseTextAlignment = False
        Me.Gr12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr12.Weight = 0.67838830498708614R
        '
        'Gr21
        '
        Me.Gr21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr21.Dpi = 100.0!
        Me.Gr21.Name = "Gr21"
        Me.Gr21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr21.StylePriority.UseBorders = False
        Me.Gr21.StylePriority.UsePadding = False
        Me.Gr21.StylePriority.UseTextAlignment = False
        Me.Gr21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr21.Weight = 0.67838842419025159R
        '
        'Gr22
        '
        Me.Gr22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr22.Dpi = 100.0!
        Me.Gr22.Name = "Gr22"
        Me.Gr22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr22.StylePriority.UseBorders = False
        Me.Gr22.StylePriority.UsePadding = False
        Me.Gr22.StylePriority.UseTextAlignment = False
        Me.Gr22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr22.Weight = 0.67838753844632333R
        '
        'Gr31
        '
        Me.Gr31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr31.Dpi = 100.0!
        Me.Gr31.Name = "Gr31"
        Me.Gr31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr31.StylePriority.UseBorders = False
        Me.Gr31.StylePriority.UsePadding = False
        Me.Gr31.StylePriority.UseTextAlignment = False
        Me.Gr31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr31.Weight = 0.67838986404840225R
        '
        'Gr32
        '
        Me.Gr32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr32.Dpi = 100.0!
        Me.Gr32.Name = "Gr32"
        Me.Gr32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr32.StylePriority.UseBorders = False
        Me.Gr32.StylePriority.UsePadding = False
        Me.Gr32.StylePriority.UseTextAlignment = False
        Me.Gr32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr32.Weight = 0.67838811352546296R
        '
        'Gr41
        '
        Me.Gr41.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr41.Dpi = 100.0!
        Me.Gr41.Name = "Gr41"
        Me.Gr41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr41.StylePriority.UseBorders = False
        Me.Gr41.StylePriority.UsePadding = False
        Me.Gr41.StylePriority.UseTextAlignment = False
        Me.Gr41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr41.Weight = 0.67838813258626642R
        '
        'Gr42
        '
        Me.Gr42.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gr42.Dpi = 100.0!
        Me.Gr42.Name = "Gr42"
        Me.Gr42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Gr42.StylePriority.UseBorders = False
        Me.Gr42.StylePriority.UsePadding = False
        Me.Gr42.StylePriority.UseTextAlignment = False
        Me.Gr42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Gr42.Weight = 0.67838868422468471R
        '
        'GrTongTH
        '
        Me.GrTongTH.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GrTongTH.Dpi = 100.0!
        Me.GrTongTH.Name = "GrTongTH"
        Me.GrTongTH.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.GrTongTH.StylePriority.UseBorders = False
        Me.GrTongTH.StylePriority.UsePadding = False
        Me.GrTongTH.StylePriority.UseTextAlignment = False
        Me.GrTongTH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.GrTongTH.Weight = 0.67838868422468471R
        '
        'GrTongTHCanhan
        '
        Me.GrTongTHCanhan.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GrTongTHCanhan.Dpi = 100.0!
        Me.GrTongTHCanhan.Name = "GrTongTHCanhan"
        Me.GrTongTHCanhan.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.GrTongTHCanhan.StylePriority.UseBorders = False
        Me.GrTongTHCanhan.StylePriority.UsePadding = False
        Me.GrTongTHCanhan.StylePriority.UseTextAlignment = False
        Me.GrTongTHCanhan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.GrTongTHCanhan.Weight = 0.67838753796672824R
        '
        'GrTong
        '
        Me.GrTong.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GrTong.Dpi = 100.0!
        Me.GrTong.Name = "GrTong"
        Me.GrTong.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.GrTong.StylePriority.UseBorders = False
        Me.GrTong.StylePriority.UsePadding = False
        Me.GrTong.StylePriority.UseTextAlignment = False
        Me.GrTong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.GrTong.Weight = 0.67838983048264119R
        '
        'GrChuaTN
        '
        Me.GrChuaTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GrChuaTN.Dpi = 100.0!
        Me.GrChuaTN.Name = "GrChuaTN"
        Me.GrChuaTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.GrChuaTN.StylePriority.UseBorders = False
        Me.GrChuaTN.StylePriority.UsePadding = False
        Me.GrChuaTN.StylePriority.UseTextAlignment = False
        Me.GrChuaTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.GrChuaTN.Weight = 0.67838925735366311R
        '
        'GrTyLe
        '
        Me.GrTyLe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GrTyLe.Dpi = 100.0!
        Me.GrTyLe.Name = "GrTyLe"
        Me.GrTyLe.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.GrTyLe.StylePriority.UseBorders = False
        Me.GrTyLe.StylePriority.UsePadding = False
        Me.GrTyLe.StylePriority.UseTextAlignment = False
        Me.GrTyLe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.GrTyLe.Weight = 0.67721230117618894R
        '
        'rptBELTAREXBangTiLeThoiHoc
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageHeader, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 15, 28, 19)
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
    Friend WithEvents Nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents N12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents N42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KhoaHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents NamHoc1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents NamHoc2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents NamHoc3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents NamHoc4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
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
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongTH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongTHCaNhan As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ChuaTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gr42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GrTongTH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GrTongTHCanhan As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GrTong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GrChuaTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GrTyLe As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
