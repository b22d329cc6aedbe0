' Builds a DevExpress grade report whose subject columns are generated at run time from a subject
' table. The constructor fills the title labels and sets the student table as the data source. For
' each subject it then inserts header cells into four header rows and three bound cells into the
' detail row. Only after all the inserts does it delete the placeholder cells and bind the fixed
' student fields, so the insert positions are counted while the placeholders are still in place.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptOBSADEX_BangDiemTongHopToanKhoa

    Sub New(ByVal dt As DataTable, ByVal dtMon As DataTable, ByVal Tieu_de2 As String)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de2.Text = Tieu_de2
        Me.DataSource = dt
        ' Both placeholders get 150 per subject, which matches what each subject adds: 150 in the
        ' name and credit rows, or three 50-wide cells in the other rows. With 3 subjects that is
        ' 450.
        cellHeader_DiemTichLuy.WidthF = dtMon.Rows.Count * 150
        cellDataBinding.WidthF = dtMon.Rows.Count * 150
        ' Each row keeps its own insert counter. The name and credit rows advance one per subject,
        ' while the scale, attempt and data rows advance three per subject. With 2 subjects,
        ' rowTenMon receives cells at 6 and 7 and rowThangDiem at 5 through 10.
        Dim idx As Integer = 6
        Dim idxSoTinChi As Integer = 4
        Dim idxThangDiem As Integer = 5
        Dim idxLanDiem As Integer = 5
        Dim idxDataBind As Integer = 8
        For i As Integer = 0 To dtMon.Rows.Count - 1
            Dim cellTenMon As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowTenMon.InsertCell(cellTenMon, idx)
            cellTenMon.Text = dtMon.Rows(i).Item("Ten_mon").ToString
            cellTenMon.WidthF = 150
            idx += 1
            Dim cellSoTinChi As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowSoTinChi.InsertCell(cellSoTinChi, idxSoTinChi)
            cellSoTinChi.Text = dtMon.Rows(i).Item("So_hoc_trinh").ToString
            cellSoTinChi.WidthF = 150
            idxSoTinChi += 1
            Dim cellThang10 As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowThangDiem.InsertCell(cellThang10, idxThangDiem)
            cellThang10.Text = "T10"
            cellThang10.WidthF = 50
            idxThangDiem += 1
            Dim cellThangChu As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowThangDiem.InsertCell(cellThangChu, idxThangDiem)
            cellThangChu.Text = "Chữ"
            cellThangChu.WidthF = 50
            idxThangDiem += 1
            Dim cellThang4 As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowThangDiem.InsertCell(cellThang4, idxThangDiem)
            cellThang4.Text = "T4"
            cellThang4.WidthF = 50
            idxThangDiem += 1
            ' The three cells in the attempt row get only a width and no text.
            Dim cellLanDiem As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowLanDiem.InsertCell(cellLanDiem, idxLanDiem)
            cellLanDiem.WidthF = 50
            idxLanDiem += 1
            Dim cellLanDieuChinhDiem As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowLanDiem.InsertCell(cellLanDieuChinhDiem, idxLanDiem)
            cellLanDieuChinhDiem.WidthF = 50
            idxLanDiem += 1
            Dim cellLanDiemBoSung As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowLanDiem.InsertCell(cellLanDiemBoSung, idxLanDiem)
            cellLanDiemBoSung.WidthF = 50
            idxLanDiem += 1
            Dim cellDiemMon As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowDataBinding.InsertCell(cellDiemMon, idxDataBind)
            ' The bound column name is a prefix joined to ID_mon. ID_mon 12 binds "M12" shown with
            ' one decimal, then "MC12" and "MS12" below, so dt must contain these columns for
            ' every subject in dtMon.
            cellDiemMon.DataBindings.Add("Text", DataSource, "M" & dtMon.Rows(i).Item("ID_mon"), "{0:n1}")
            cellDiemMon.WidthF = 50
            idxDataBind += 1
            Dim cellDiemMonChu As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowDataBinding.InsertCell(cellDiemMonChu, idxDataBind)
            cellDiemMonChu.DataBindings.Add("Text", DataSource, "MC" & dtMon.Rows(i).Item("ID_mon"))
            cellDiemMonChu.WidthF = 50
            idxDataBind += 1
            Dim cellDiemMon4 As DevExpress.XtraReports.UI.XRTableCell = New XRTableCell
            Me.rowDataBinding.InsertCell(cellDiemMon4, idxDataBind)
            cellDiemMon4.DataBindings.Add("Text", DataSource, "MS" & dtMon.Rows(i).Item("ID_mon"))
            cellDiemMon4.WidthF = 50
            idxDataBind += 1
        Next
        'Xoa cac cell	mau
        Me.rowTenMon.DeleteCell(cellHeader_DiemTichLuy)
        ' These deletions come after the loop, so the starting indexes above were counted with
        ' these cells still present.
        Me.rowSoTinChi.DeleteCell(cellHeader_SoHocTrinh)
        Me.rowThangDiem.DeleteCell(cellHeader_ThangDiem)
        Me.rowLanDiem.DeleteCell(cellHeader_LanDiem)
        Me.rowDataBinding.DeleteCell(cellDataBinding)
        ' The fixed student fields bind to dt columns by name.
        Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        So_hoc_trinh_tl.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_tl")

        ' Both averages are shown with two decimals.
        TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL", "{0:n2}")
        TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCTL10", "{0:n2}")
    End Sub

End Class
End Namespace
