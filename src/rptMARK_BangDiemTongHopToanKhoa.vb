' Builds a graduation-review mark sheet for a whole faculty, with one column for each subject. The
' constructor fills the header and signature labels from ReportModel for the graduation-review
' function, keeps the subject table and sets the student table as the data source. Binding must be
' called afterwards: it adds the subject columns and binds every cell to columns of that data
' source.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptMARK_BangDiemTongHopToanKhoa
    Dim dtMon As DataTable
    Sub New(ByVal dt As DataTable, _dtMon As DataTable, Tieu_de2 As String)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3(EnumNConst.ChucNang.XetTotNghiep)
        dtMon = _dtMon
        ' The title is replaced only when ReportModel gives a non-empty text; otherwise the
        ' designer text stays.
        If ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep) <> "" Then
            Tieu_de1.Text = ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep)
        End If
        Me.Tieu_de2.Text = Tieu_de2
        Me.DataSource = dt
    End Sub
    Public Sub Binding()
        If dtMon IsNot Nothing Then
            ' This splits the anchor cell's width into one share per subject plus one; a 300-wide
            ' cell with 5 subjects gives 50 each.
            Dim wh As Double = HeadTen_mon.WidthF / (dtMon.Rows.Count + 1)
            For i = dtMon.Rows.Count - 1 To 0 Step -1
                ' Each new cell goes directly left of its anchor and is reached through
                ' PreviousCell, so the header, credit and data tables stay aligned.
                XrTable3.InsertColumnToLeft(HeadTen_mon)
                HeadTen_mon.PreviousCell.WidthF = wh
                CType(HeadTen_mon.PreviousCell, XRLabel).Angle = 90
                HeadTen_mon.PreviousCell.Text = dtMon.Rows(i).Item("Ten_mon")
                XrTable2.InsertColumnToLeft(HeadSo_tin_chi)
                HeadSo_tin_chi.PreviousCell.WidthF = wh
                HeadSo_tin_chi.PreviousCell.Text = dtMon.Rows(i).Item("So_tin_chi")
                XrTable1.InsertColumnToLeft(DataRow)
                DataRow.PreviousCell.WidthF = wh
                ' The student table must have a column named "M" plus the subject ID for each
                ' subject.
                DataRow.PreviousCell.DataBindings.Add("Text", DataSource, "M" & dtMon.Rows(i).Item("ID_mon"))
                CType(DataRow.PreviousCell, XRLabel).Multiline = True
            Next
        End If
        ' These fixed bindings are added even when there is no subject table.
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        TBCHT10.DataBindings.Add("Text", DataSource, "DiemHienThi")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        So_mon_no.DataBindings.Add("Text", DataSource, "So_mon_no")
        DataRow.DataBindings.Add("Text", DataSource, "Ten_mon_no")
    End Sub
End Class
End Namespace
