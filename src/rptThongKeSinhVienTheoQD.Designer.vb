Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptThongKeSinhVienTheoQD
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose method to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BaoLuu_SoluongQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BaoLuu_SoQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BaoLuu_SoSinhVien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ThoiHoc_SoLuongQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ThoiHoc_SoQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ThoiHoc_SoSinhVien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetHocTiep_SoLuongQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetHocTiep_SoQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetHocTiep_SoSinhVien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.mTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 10.2!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1159.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.Ten_lop, Me.Tong_so, Me.Nam, Me.Nu, Me.BaoLuu_SoluongQuyetDinh, Me.BaoLuu_SoQuyetDinh, Me.BaoLuu_SoSinhVien, Me.ThoiHoc_SoLuongQuyetDinh, Me.ThoiHoc_SoQuyetDinh, Me.ThoiHoc_SoSinhVien, Me.XetHocTiep_SoLuongQuyetDinh, Me.XetHocTiep_SoQuyetDinh, Me.XetHocTiep_SoSinhVien})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell27.Summary = XrSummary1
        Me.XrTableCell27.Weight = 0.15729098854011567R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Weight = 0.5715330317865487R
        '
        'Tong_so
        '
        Me.Tong_so.Dpi = 100.0!
        Me.Tong_so.Name = "Tong_so"
        Me.Tong_so.Weight = 0.25786052303660306R
        '
        'Nam
        '
        Me.Nam.Dpi = 100.0!
        Me.Nam.Name = "Nam"
        Me.Nam.Weight = 0.22362115550691086R
        '
        'Nu
        '
        Me.Nu.Dpi = 100.0!
        Me.Nu.Name = "Nu"
        Me.Nu.Weight = 0.22057434598394088R
        '
        'BaoLuu_SoluongQuyetDinh
        '
        Me.BaoLuu_SoluongQuyetDinh.Dpi = 100.0!
        Me.BaoLuu_SoluongQuyetDinh.Name = "BaoLuu_SoluongQuyetDinh"
        Me.BaoLuu_SoluongQuyetDinh.Text = "TẠM DỪNG"
        Me.BaoLuu_SoluongQuyetDinh.Weight = 0.40721017054570435R
        '
        'BaoLuu_SoQuyetDinh
        '
        Me.BaoLuu_SoQuyetDinh.Dpi = 100.0!
        Me.BaoLuu_SoQuyetDinh.Multiline = True
        Me.BaoLuu_SoQuyetDinh.Name = "BaoLuu_SoQuyetDinh"
        Me.BaoLuu_SoQuyetDinh.Weight = 0.3313438152866233R
        '
        'BaoLuu_SoSinhVien
        '
        Me.BaoLuu_SoSinhVien.Dpi = 100.0!
        Me.BaoLuu_SoSinhVien.Name = "BaoLuu_SoSinhVien"
        Me.BaoLuu_SoSinhVien.Weight = 0.36680834496738017R
        '
        'ThoiHoc_SoLuongQuyetDinh
        '
        Me.ThoiHoc_SoLuongQuyetDinh.Dpi = 100.0!
        Me.ThoiHoc_SoLuongQuyetDinh.Name = "ThoiHoc_SoLuongQuyetDinh"
        Me.ThoiHoc_SoLuongQuyetDinh.Text = "NGỪNG HỌC"
        Me.ThoiHoc_SoLuongQuyetDinh.Weight = 0.49957535225646618R
        '
        'ThoiHoc_SoQuyetDinh
        '
        Me.ThoiHoc_SoQuyetDinh.Dpi = 100.0!
        Me.ThoiHoc_SoQuyetDinh.Multiline = True
        Me.ThoiHoc_SoQuyetDinh.Name = "ThoiHoc_SoQuyetDinh"
        Me.ThoiHoc_SoQuyetDinh.Weight = 0.40094791658450541R
        '
        'ThoiHoc_SoSinhVien
        '
        Me.ThoiHoc_SoSinhVien.Dpi = 100.0!
        Me.ThoiHoc_SoSinhVien.Name = "ThoiHoc_SoSinhVien"
        Me.ThoiHoc_SoSinhVien.Weight = 0.46164172315186581R
        '
        'XetHocTiep_SoLuongQuyetDinh
        '
        Me.XetHocTiep_SoLuongQuyetDinh.Dpi = 100.0!
        Me.XetHocTiep_SoLuongQuyetDinh.Name = "XetHocTiep_SoLuongQuyetDinh"
        Me.XetHocTiep_SoLuongQuyetDinh.Text = "XÉT HỌC TIẾP"
        Me.XetHocTiep_SoLuongQuyetDinh.Weight = 0.51095446858002509R
        '
        'XetHocTiep_SoQuyetDinh
        '
        Me.XetHocTiep_SoQuyetDinh.Dpi = 100.0!
        Me.XetHocTiep_SoQuyetDinh.Multiline = True
        Me.XetHocTiep_SoQuyetDinh.Name = "XetHocTiep_SoQuyetDinh"
        Me.XetHocTiep_SoQuyetDinh.Weight = 0.38577529843508344R
        '
        'XetHocTiep_SoSinhVien
        '
        Me.XetHocTiep_SoSinhVien.Dpi = 100.0!
        Me.XetHocTiep_SoSinhVien.Name = "XetHocTiep_SoSinhVien"
        Me.XetHocTiep_SoSinhVien.Weight = 0.48060815568680769R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 51.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.mTieu_de})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 90.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1159.0!, 50.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell6, Me.XrTableCell5})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 2
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.15729098854011567R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 2
        Me.XrTableCell2.Text = "TÊN LỚP"
        Me.XrTableCell2.Weight = 0.5715330317865487R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 2
        Me.XrTableCell3.Text = "TỔNG SỐ"
        Me.XrTableCell3.Weight = 0.25786052303660306R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.RowSpan = 2
        Me.XrTableCell4.Text = "NAM"
        Me.XrTableCell4.Weight = 0.22362115550691086R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.RowSpan = 2
        Me.XrTableCell6.Text = "NỮ"
        Me.XrTableCell6.Weight = 0.22057434598394088R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "PHÂN LOẠI THEO TÌNH TRẠNG SINH VIÊN"
        Me.XrTableCell5.Weight = 3.8448652454944616R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell20, Me.XrTableCell19, Me.XrTableCell14, Me.XrTableCell16, Me.XrTableCell13, Me.XrTableCell17, Me.XrTableCell15, Me.XrTableCell18, Me.XrTableCell12})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.15729098854011567R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.5715330317865487R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.25786052303660306R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.Weight = 0.22362115550691086R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.Weight = 0.22057434598394088R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "BẢO LƯU"
        Me.XrTableCell20.Weight = 0.40721017054570435R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "QĐ SỐ"
        Me.XrTableCell19.Weight = 0.3313438152866233R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "SỐ LƯỢNG"
        Me.XrTableCell14.Weight = 0.36680834496738017R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "THÔI HỌC"
        Me.XrTableCell16.Weight = 0.49957535225646618R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "QĐ SỐ"
        Me.XrTableCell13.Weight = 0.40094791658450541R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "SỐ LƯỢNG"
        Me.XrTableCell17.Weight = 0.46164172315186581R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "XÉT HỌC TIẾP"
        Me.XrTableCell15.Weight = 0.51095446858002509R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "QĐ SỐ"
        Me.XrTableCell18.Weight = 0.38577529843508344R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "SỐ LƯỢNG"
        Me.XrTableCell12.Weight = 0.48060815568680769R
        '
        'mTieu_de
        '
        Me.mTieu_de.Dpi = 100.0!
        Me.mTieu_de.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.mTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mTieu_de.Multiline = True
        Me.mTieu_de.Name = "mTieu_de"
        Me.mTieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mTieu_de.SizeF = New System.Drawing.SizeF(1149.333!, 23.0!)
        Me.mTieu_de.StylePriority.UseFont = False
        Me.mTieu_de.StylePriority.UseTextAlignment = False
        Me.mTieu_de.Text = "THỐNG KÊ SỐ LƯỢNG SINH VIÊN HỆ [Ten_he] NĂM HỌC [Nam_hoc]"
        Me.mTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'rptThongKeSinhVienTheoQD
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1})
        Me.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(7, 3, 51, 100)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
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
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents mTieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BaoLuu_SoluongQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BaoLuu_SoQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BaoLuu_SoSinhVien As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThoiHoc_SoLuongQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThoiHoc_SoQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThoiHoc_SoSinhVien As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetHocTiep_SoLuongQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetHocTiep_SoQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetHocTiep_SoSinhVien As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
End Class
End Namespace
