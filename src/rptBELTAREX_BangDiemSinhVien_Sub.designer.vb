Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBELTAREX_BangDiemSinhVien_Sub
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
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.TableRow_Auto = New DevExpress.XtraReports.UI.XRTableRow()
        Me.So_thu_tu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ky_thu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemChu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_thu_tu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ky_thu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemChu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 22.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable7
        '
        Me.XrTable7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Dpi = 100.0!
        Me.XrTable7.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.TableRow_Auto})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(785.19!, 22.0!)
        Me.XrTable7.StylePriority.UseBorderDashStyle = False
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        Me.XrTable7.StylePriority.UseTextAlignment = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TableRow_Auto
        '
        Me.TableRow_Auto.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.So_thu_tu1, Me.Ky_thu1, Me.Ten_mon1, Me.So_hoc_trinh1, Me.Diem101, Me.Diem41, Me.DiemChu1, Me.XrTableCell5, Me.So_thu_tu2, Me.Ky_thu2, Me.Ten_mon2, Me.So_hoc_trinh2, Me.Diem102, Me.Diem42, Me.DiemChu2})
        Me.TableRow_Auto.Dpi = 100.0!
        Me.TableRow_Auto.Name = "TableRow_Auto"
        Me.TableRow_Auto.Weight = 1.0R
        '
        'So_thu_tu1
        '
        Me.So_thu_tu1.Dpi = 100.0!
        Me.So_thu_tu1.Name = "So_thu_tu1"
        Me.So_thu_tu1.Text = "So_thu_tu1"
        Me.So_thu_tu1.Weight = 0.310950211464614R
        '
        'Ky_thu1
        '
        Me.Ky_thu1.Dpi = 100.0!
        Me.Ky_thu1.Name = "Ky_thu1"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        Me.Ky_thu1.Summary = XrSummary1
        Me.Ky_thu1.Text = "XrTableCell21"
        Me.Ky_thu1.Weight = 0.31095025975207835R
        '
        'Ten_mon1
        '
        Me.Ten_mon1.Dpi = 100.0!
        Me.Ten_mon1.Name = "Ten_mon1"
        Me.Ten_mon1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_mon1.StylePriority.UsePadding = False
        Me.Ten_mon1.StylePriority.UseTextAlignment = False
        Me.Ten_mon1.Text = "XrTableCell34"
        Me.Ten_mon1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon1.Weight = 2.8109133587642394R
        '
        'So_hoc_trinh1
        '
        Me.So_hoc_trinh1.Dpi = 100.0!
        Me.So_hoc_trinh1.Name = "So_hoc_trinh1"
        Me.So_hoc_trinh1.Text = "XrTableCell35"
        Me.So_hoc_trinh1.Weight = 0.24274038446715485R
        '
        'Diem101
        '
        Me.Diem101.Dpi = 100.0!
        Me.Diem101.Name = "Diem101"
        Me.Diem101.Text = "Hệ 10"
        Me.Diem101.Weight = 0.4325870501992024R
        '
        'Diem41
        '
        Me.Diem41.Dpi = 100.0!
        Me.Diem41.Name = "Diem41"
        Me.Diem41.StylePriority.UseFont = False
        Me.Diem41.Text = "Hệ 4"
        Me.Diem41.Weight = 0.4420347549173809R
        '
        'DiemChu1
        '
        Me.DiemChu1.Dpi = 100.0!
        Me.DiemChu1.Name = "DiemChu1"
        Me.DiemChu1.StylePriority.UseFont = False
        Me.DiemChu1.Text = "XrTableCell38"
        Me.DiemChu1.Weight = 0.37974673619581245R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Weight = 0.07929848223200775R
        '
        'So_thu_tu2
        '
        Me.So_thu_tu2.Dpi = 100.0!
        Me.So_thu_tu2.Name = "So_thu_tu2"
        Me.So_thu_tu2.Text = "So_thu_tu2"
        Me.So_thu_tu2.Weight = 0.31090369035951326R
        '
        'Ky_thu2
        '
        Me.Ky_thu2.Dpi = 100.0!
        Me.Ky_thu2.Name = "Ky_thu2"
        Me.Ky_thu2.Text = "Ky_thu2"
        Me.Ky_thu2.Weight = 0.31088785207118735R
        '
        'Ten_mon2
        '
        Me.Ten_mon2.Dpi = 100.0!
        Me.Ten_mon2.Name = "Ten_mon2"
        Me.Ten_mon2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_mon2.StylePriority.UsePadding = False
        Me.Ten_mon2.StylePriority.UseTextAlignment = False
        Me.Ten_mon2.Text = "Ten_mon2"
        Me.Ten_mon2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon2.Weight = 2.811023051610264R
        '
        'So_hoc_trinh2
        '
        Me.So_hoc_trinh2.Dpi = 100.0!
        Me.So_hoc_trinh2.Name = "So_hoc_trinh2"
        Me.So_hoc_trinh2.Text = "So_hoc_trinh2"
        Me.So_hoc_trinh2.Weight = 0.24274153410477728R
        '
        'Diem102
        '
        Me.Diem102.Dpi = 100.0!
        Me.Diem102.Name = "Diem102"
        Me.Diem102.Text = "Diem102"
        Me.Diem102.Weight = 0.43258651666974623R
        '
        'Diem42
        '
        Me.Diem42.Dpi = 100.0!
        Me.Diem42.Name = "Diem42"
        Me.Diem42.StylePriority.UseFont = False
        Me.Diem42.Text = "Diem42"
        Me.Diem42.Weight = 0.4420361516571977R
        '
        'DiemChu2
        '
        Me.DiemChu2.Dpi = 100.0!
        Me.DiemChu2.Name = "DiemChu2"
        Me.DiemChu2.StylePriority.UseFont = False
        Me.DiemChu2.Text = "DiemChu2"
        Me.DiemChu2.Weight = 0.3797462873799747R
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable6})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 46.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Dpi = 100.0!
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow7})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(389.4639!, 46.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell19, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell20})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 2
        Me.XrTableCell1.Text = "TT"
        Me.XrTableCell1.Weight = 0.310949199870983R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.RowSpan = 2
        Me.XrTableCell19.Text = "Học kỳ"
        Me.XrTableCell19.Weight = 0.310949199870983R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.RowSpan = 2
        Me.XrTableCell15.Text = "Học phần"
        Me.XrTableCell15.Weight = 2.810915430238966R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.RowSpan = 2
        Me.XrTableCell16.Text = "Số TC"
        Me.XrTableCell16.Weight = 0.24274038446715485R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Thang điểm"
        Me.XrTableCell20.Weight = 1.2543685413123957R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell21, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38})
        Me.XrTableRow7.Dpi = 100.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.Weight = 0.310949199870983R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.310949199870983R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "XrTableCell34"
        Me.XrTableCell34.Weight = 2.810915430238966R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "XrTableCell35"
        Me.XrTableCell35.Weight = 0.24274038446715485R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "10"
        Me.XrTableCell36.Weight = 0.4325870501992024R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "4"
        Me.XrTableCell37.Weight = 0.4420347549173809R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "Chữ"
        Me.XrTableCell38.Weight = 0.37974673619581245R
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Dpi = 100.0!
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(395.7285!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(389.4639!, 46.0!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell17, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42})
        Me.XrTableRow9.Dpi = 100.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.RowSpan = 2
        Me.XrTableCell4.Text = "TT"
        Me.XrTableCell4.Weight = 0.3108860642168716R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.RowSpan = 2
        Me.XrTableCell17.Text = "Học kỳ"
        Me.XrTableCell17.Weight = 0.3108860642168716R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.RowSpan = 2
        Me.XrTableCell40.Text = "Học phần"
        Me.XrTableCell40.Weight = 2.8110417015471887R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.RowSpan = 2
        Me.XrTableCell41.Text = "Số TC"
        Me.XrTableCell41.Weight = 0.24274038446715485R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "Thang điểm"
        Me.XrTableCell42.Weight = 1.2543685413123957R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell44, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50})
        Me.XrTableRow10.Dpi = 100.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.Weight = 0.3108860642168716R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "XrTableCell21"
        Me.XrTableCell44.Weight = 0.3108860642168716R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Text = "XrTableCell34"
        Me.XrTableCell46.Weight = 2.8110417015471887R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = "XrTableCell35"
        Me.XrTableCell47.Weight = 0.24274038446715485R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Text = "10"
        Me.XrTableCell48.Weight = 0.4325870501992024R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = "4"
        Me.XrTableCell49.Weight = 0.4420347549173809R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Text = "Chữ"
        Me.XrTableCell50.Weight = 0.37974673619581245R
        '
        'rptBELTAREX_BangDiemSinhVien_Sub
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(0, 62, 0, 0)
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents TableRow_Auto As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents So_thu_tu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ky_thu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_thu_tu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ky_thu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu2 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
