Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptIXLAVIO_BangSoSanhKQTNCacNam
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_Truot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_SLTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2222 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_XS_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_Gioi_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_Kha_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_TBK_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_TB_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_Truot_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_SLTN_ChiTiet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeaderXS_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_Gioi_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_Kha_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_TBK_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_TB_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_Truot_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowHeader_SLTN_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gasda = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_XS_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_Gioi_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_Kha_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_TBK_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_TB_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_Truot_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowDetail_SLTN_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT_He = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1607.125!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.Nganh, Me.rowDetail_XS, Me.rowDetail_Gioi, Me.rowDetail_Kha, Me.rowDetail_TBK, Me.rowDetail_TB, Me.rowDetail_Truot, Me.rowDetail_SLTN, Me.Ghi_chu})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell29.Summary = XrSummary1
        Me.XrTableCell29.Weight = 0.24124745477717202R
        '
        'Nganh
        '
        Me.Nganh.Dpi = 100.0!
        Me.Nganh.Name = "Nganh"
        Me.Nganh.Weight = 0.9625833784422942R
        '
        'rowDetail_XS
        '
        Me.rowDetail_XS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rowDetail_XS.Dpi = 100.0!
        Me.rowDetail_XS.Name = "rowDetail_XS"
        Me.rowDetail_XS.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.rowDetail_XS.StylePriority.UseBorders = False
        Me.rowDetail_XS.StylePriority.UsePadding = False
        Me.rowDetail_XS.StylePriority.UseTextAlignment = False
        Me.rowDetail_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.rowDetail_XS.Weight = 0.8759507586111772R
        '
        'rowDetail_Gioi
        '
        Me.rowDetail_Gioi.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rowDetail_Gioi.Dpi = 100.0!
        Me.rowDetail_Gioi.Name = "rowDetail_Gioi"
        Me.rowDetail_Gioi.StylePriority.UseBorders = False
        Me.rowDetail_Gioi.StylePriority.UseTextAlignment = False
        Me.rowDetail_Gioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.rowDetail_Gioi.Weight = 0.8759501468222586R
        '
        'rowDetail_Kha
        '
        Me.rowDetail_Kha.Dpi = 100.0!
        Me.rowDetail_Kha.Name = "rowDetail_Kha"
        Me.rowDetail_Kha.Weight = 0.8759510518183247R
        '
        'rowDetail_TBK
        '
        Me.rowDetail_TBK.Dpi = 100.0!
        Me.rowDetail_TBK.Name = "rowDetail_TBK"
        Me.rowDetail_TBK.Weight = 0.8759510338921364R
        '
        'rowDetail_TB
        '
        Me.rowDetail_TB.Dpi = 100.0!
        Me.rowDetail_TB.Name = "rowDetail_TB"
        Me.rowDetail_TB.Weight = 0.8759507586838433R
        '
        'rowDetail_Truot
        '
        Me.rowDetail_Truot.Dpi = 100.0!
        Me.rowDetail_Truot.Name = "rowDetail_Truot"
        Me.rowDetail_Truot.Weight = 0.875950757299548R
        '
        'rowDetail_SLTN
        '
        Me.rowDetail_SLTN.Dpi = 100.0!
        Me.rowDetail_SLTN.Name = "rowDetail_SLTN"
        Me.rowDetail_SLTN.Weight = 0.8759507846046295R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 0.39947183704275774R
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLine2, Me.XrLine1, Me.Tieu_de1, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 227.4044!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 119.639!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow5, Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1607.125!, 107.7654!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell1, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.165868937125142R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.RowSpan = 3
        Me.XrTableCell17.Text = "TT"
        Me.XrTableCell17.Weight = 0.3336183646774627R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.RowSpan = 3
        Me.XrTableCell18.Text = "Ngành/chuyên ngành" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " đào tạo"
        Me.XrTableCell18.Weight = 1.3344735888027572R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Xuất sắc"
        Me.XrTableCell1.Weight = 1.214370894748148R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "Giỏi"
        Me.XrTableCell19.Weight = 1.2143708947481477R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Khá"
        Me.XrTableCell20.Weight = 1.214370918550592R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "Trung bình khá"
        Me.XrTableCell21.Weight = 1.21437093847716R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Multiline = True
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "Trung bình "
        Me.XrTableCell22.Weight = 1.214370945083133R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "Trượt"
        Me.XrTableCell23.Weight = 1.2143708586832718R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Multiline = True
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "Tổng SL đỗ tốt nghiệp"
        Me.XrTableCell24.Weight = 1.214370909589397R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.RowSpan = 3
        Me.XrTableCell25.Text = "Ghi chú"
        Me.XrTableCell25.Weight = 0.5546404101152699R
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(124.731!, 47.99998!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(172.6011!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1302.399!, 47.99998!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(172.6011!, 2.0!)
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Dpi = 100.0!
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.57405!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1562.8!, 23.00003!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "BẢNG TỔNG HỢP KẾT QUẢ TỐT NGHIỆP ĐẠI HỌC QUA CÁC NĂM"
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1168.11!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(439.1944!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1168.11!, 23.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(438.89!, 25.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.Tieu_de_ten_truong.Text = "CƠ SỞ GIÁO DỤC MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(439.1944!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BỘ Y TẾ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh2222
        '
        Me.Tieu_de_chuc_danh2222.Dpi = 100.0!
        Me.Tieu_de_chuc_danh2222.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2222.LocationFloat = New DevExpress.Utils.PointFloat(1247.101!, 42.20829!)
        Me.Tieu_de_chuc_danh2222.Name = "Tieu_de_chuc_danh2222"
        Me.Tieu_de_chuc_danh2222.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2222.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.Tieu_de_chuc_danh2222.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2222.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2222.Text = "TL. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_chuc_danh3, Me.Tieu_de_nguoi_ki3, Me.Noi_ky, Me.Tieu_de_chuc_danh2222})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 220.0859!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(1246.242!, 65.20831!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(1246.547!, 181.2942!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.Text = "Tieu_de_chuc_danh4"
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Noi_ky
        '
        Me.Noi_ky.Dpi = 100.0!
        Me.Noi_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(1236.685!, 19.2083!)
        Me.Noi_ky.Name = "Noi_ky"
        Me.Noi_ky.NullValueText = "HIỆU TRƯỞNG"
        Me.Noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Noi_ky.SizeF = New System.Drawing.SizeF(307.8857!, 23.0!)
        Me.Noi_ky.StylePriority.UseFont = False
        Me.Noi_ky.StylePriority.UseTextAlignment = False
        Me.Noi_ky.Text = "Đà Nẵng, ngày 20 tháng 12 năm 2021"
        Me.Noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell3, Me.rowHeader_XS_ChiTiet, Me.rowHeader_Gioi_ChiTiet, Me.rowHeader_Kha_ChiTiet, Me.rowHeader_TBK_ChiTiet, Me.rowHeader_TB_ChiTiet, Me.rowHeader_Truot_ChiTiet, Me.rowHeader_SLTN_ChiTiet, Me.XrTableCell12})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.165868937125142R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.Weight = 0.3336183646774627R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.Weight = 1.3344735888027572R
        '
        'rowHeader_XS_ChiTiet
        '
        Me.rowHeader_XS_ChiTiet.Dpi = 100.0!
        Me.rowHeader_XS_ChiTiet.Name = "rowHeader_XS_ChiTiet"
        Me.rowHeader_XS_ChiTiet.Weight = 1.214370894748148R
        '
        'rowHeader_Gioi_ChiTiet
        '
        Me.rowHeader_Gioi_ChiTiet.Dpi = 100.0!
        Me.rowHeader_Gioi_ChiTiet.Name = "rowHeader_Gioi_ChiTiet"
        Me.rowHeader_Gioi_ChiTiet.Weight = 1.2143708947481477R
        '
        'rowHeader_Kha_ChiTiet
        '
        Me.rowHeader_Kha_ChiTiet.Dpi = 100.0!
        Me.rowHeader_Kha_ChiTiet.Name = "rowHeader_Kha_ChiTiet"
        Me.rowHeader_Kha_ChiTiet.Weight = 1.214370918550592R
        '
        'rowHeader_TBK_ChiTiet
        '
        Me.rowHeader_TBK_ChiTiet.Dpi = 100.0!
        Me.rowHeader_TBK_ChiTiet.Name = "rowHeader_TBK_ChiTiet"
        Me.rowHeader_TBK_ChiTiet.Weight = 1.21437093847716R
        '
        'rowHeader_TB_ChiTiet
        '
        Me.rowHeader_TB_ChiTiet.Dpi = 100.0!
        Me.rowHeader_TB_ChiTiet.Name = "rowHeader_TB_ChiTiet"
        Me.rowHeader_TB_ChiTiet.Weight = 1.214370945083133R
        '
        'rowHeader_Truot_ChiTiet
        '
        Me.rowHeader_Truot_ChiTiet.Dpi = 100.0!
        Me.rowHeader_Truot_ChiTiet.Name = "rowHeader_Truot_ChiTiet"
        Me.rowHeader_Truot_ChiTiet.Weight = 1.2143708586832718R
        '
        'rowHeader_SLTN_ChiTiet
        '
        Me.rowHeader_SLTN_ChiTiet.Dpi = 100.0!
        Me.rowHeader_SLTN_ChiTiet.Name = "rowHeader_SLTN_ChiTiet"
        Me.rowHeader_SLTN_ChiTiet.Weight = 1.214370909589397R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.Weight = 0.5546404101152699R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14, Me.rowHeaderXS_Nam, Me.rowHeader_Gioi_Nam, Me.rowHeader_Kha_Nam, Me.rowHeader_TBK_Nam, Me.rowHeader_TB_Nam, Me.rowHeader_Truot_Nam, Me.rowHeader_SLTN_Nam, Me.Gasda})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.165868937125142R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "XrTableCell13"
        Me.XrTableCell13.Weight = 0.3336183646774627R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.Weight = 1.3344735888027572R
        '
        'rowHeaderXS_Nam
        '
        Me.rowHeaderXS_Nam.Dpi = 100.0!
        Me.rowHeaderXS_Nam.Name = "rowHeaderXS_Nam"
        Me.rowHeaderXS_Nam.Weight = 1.214370894748148R
        '
        'rowHeader_Gioi_Nam
        '
        Me.rowHeader_Gioi_Nam.Dpi = 100.0!
        Me.rowHeader_Gioi_Nam.Name = "rowHeader_Gioi_Nam"
        Me.rowHeader_Gioi_Nam.Weight = 1.2143708947481477R
        '
        'rowHeader_Kha_Nam
        '
        Me.rowHeader_Kha_Nam.Dpi = 100.0!
        Me.rowHeader_Kha_Nam.Name = "rowHeader_Kha_Nam"
        Me.rowHeader_Kha_Nam.Weight = 1.214370918550592R
        '
        'rowHeader_TBK_Nam
        '
        Me.rowHeader_TBK_Nam.Dpi = 100.0!
        Me.rowHeader_TBK_Nam.Name = "rowHeader_TBK_Nam"
        Me.rowHeader_TBK_Nam.Weight = 1.21437093847716R
        '
        'rowHeader_TB_Nam
        '
        Me.rowHeader_TB_Nam.Dpi = 100.0!
        Me.rowHeader_TB_Nam.Name = "rowHeader_TB_Nam"
        Me.rowHeader_TB_Nam.Weight = 1.214370945083133R
        '
        'rowHeader_Truot_Nam
        '
        Me.rowHeader_Truot_Nam.Dpi = 100.0!
        Me.rowHeader_Truot_Nam.Name = "rowHeader_Truot_Nam"
        Me.rowHeader_Truot_Nam.Weight = 1.2143708586832718R
        '
        'rowHeader_SLTN_Nam
        '
        Me.rowHeader_SLTN_Nam.Dpi = 100.0!
        Me.rowHeader_SLTN_Nam.Name = "rowHeader_SLTN_Nam"
        Me.rowHeader_SLTN_Nam.Weight = 1.214370909589397R
        '
        'Gasda
        '
        Me.Gasda.Dpi = 100.0!
        Me.Gasda.Name = "Gasda"
        Me.Gasda.Text = "Gasda"
        Me.Gasda.Weight = 0.5546404101152699R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1607.125!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.rowDetail_XS_group, Me.rowDetail_Gioi_group, Me.rowDetail_Kha_group, Me.rowDetail_TBK_group, Me.rowDetail_TB_group, Me.rowDetail_Truot_group, Me.rowDetail_SLTN_group, Me.XrTableCell16})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell4.Summary = XrSummary2
        Me.XrTableCell4.Weight = 0.24124745477717202R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Tổng"
        Me.XrTableCell5.Weight = 0.9625833784422942R
        '
        'rowDetail_XS_group
        '
        Me.rowDetail_XS_group.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rowDetail_XS_group.Dpi = 100.0!
        Me.rowDetail_XS_group.Name = "rowDetail_XS_group"
        Me.rowDetail_XS_group.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.rowDetail_XS_group.StylePriority.UseBorders = False
        Me.rowDetail_XS_group.StylePriority.UsePadding = False
        Me.rowDetail_XS_group.StylePriority.UseTextAlignment = False
        Me.rowDetail_XS_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.rowDetail_XS_group.Weight = 0.8759507586111772R
        '
        'rowDetail_Gioi_group
        '
        Me.rowDetail_Gioi_group.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rowDetail_Gioi_group.Dpi = 100.0!
        Me.rowDetail_Gioi_group.Name = "rowDetail_Gioi_group"
        Me.rowDetail_Gioi_group.StylePriority.UseBorders = False
        Me.rowDetail_Gioi_group.StylePriority.UseTextAlignment = False
        Me.rowDetail_Gioi_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.rowDetail_Gioi_group.Weight = 0.8759501468222586R
        '
        'rowDetail_Kha_group
        '
        Me.rowDetail_Kha_group.Dpi = 100.0!
        Me.rowDetail_Kha_group.Name = "rowDetail_Kha_group"
        Me.rowDetail_Kha_group.Weight = 0.8759510518183247R
        '
        'rowDetail_TBK_group
        '
        Me.rowDetail_TBK_group.Dpi = 100.0!
        Me.rowDetail_TBK_group.Name = "rowDetail_TBK_group"
        Me.rowDetail_TBK_group.Weight = 0.8759510338921364R
        '
        'rowDetail_TB_group
        '
        Me.rowDetail_TB_group.Dpi = 100.0!
        Me.rowDetail_TB_group.Name = "rowDetail_TB_group"
        Me.rowDetail_TB_group.Weight = 0.8759507586838433R
        '
        'rowDetail_Truot_group
        '
        Me.rowDetail_Truot_group.Dpi = 100.0!
        Me.rowDetail_Truot_group.Name = "rowDetail_Truot_group"
        Me.rowDetail_Truot_group.Weight = 0.875950757299548R
        '
        'rowDetail_SLTN_group
        '
        Me.rowDetail_SLTN_group.Dpi = 100.0!
        Me.rowDetail_SLTN_group.Name = "rowDetail_SLTN_group"
        Me.rowDetail_SLTN_group.Weight = 0.8759507846046295R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.39947183704275774R
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Dpi = 100.0!
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(1063.667!, 25.0!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT_He, Me.XrTableCell27})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'STT_He
        '
        Me.STT_He.Dpi = 100.0!
        Me.STT_He.Name = "STT_He"
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.STT_He.Summary = XrSummary3
        Me.STT_He.Weight = 0.05687170069594147R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "I. ĐẠI HỌC HỆ CHÍNH QUY"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell27.Weight = 1.1469591325235249R
        '
        'rptIXLAVIO_BangSoSanhKQTNCacNam
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 15, 28, 18)
        Me.PageHeight = 1169
        Me.PageWidth = 1654
        Me.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_Truot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_SLTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2222 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeaderXS_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_Gioi_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_Kha_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_TBK_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_TB_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_Truot_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_SLTN_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gasda As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_XS_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_Gioi_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_Kha_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_TBK_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_TB_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_Truot_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowHeader_SLTN_ChiTiet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_XS_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_Gioi_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_Kha_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_TBK_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_TB_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_Truot_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDetail_SLTN_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT_He As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
