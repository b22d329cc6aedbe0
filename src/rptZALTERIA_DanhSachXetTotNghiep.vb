' Builds a graduation-review report from a table of student rows and fills its headers and totals
' before any data is bound. The constructor sets the table as the data source, picks the main
' title, copies header and signer texts from ReportModel for the graduation-review function, and
' counts passing students through a temporary row filter. It then calls Bindings, which ties each
' detail cell to a column of that same table.
Option Explicit On
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptZALTERIA_DanhSachXetTotNghiep
    Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        Me.DataSource = dt
        ' A configured title wins; otherwise the year of the first row's Ngay_xet is used, and
        ' with no rows or an empty date the designer's title stays.
        If ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep) <> "" Then
            Me.Tieu_de1.Text = ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep)
        Else
            If dt.Rows.Count > 0 Then
                If dt.Rows(0)("Ngay_xet").ToString() <> "" Then
                    Me.Tieu_de1.Text = "XÉT CÔNG NHẬN TỐT NGHIỆP NĂM " & CDate(dt.Rows(0)("Ngay_xet")).ToString("yyyy")
                End If
            End If
        End If

        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3(EnumNConst.ChucNang.XetTotNghiep)

        ' Rows.Count ignores the filter while DefaultView.Count obeys it, so 40 rows with 35
        ' marked 'Đạt' give 35 eligible and 5 not.
        dt.DefaultView.RowFilter = "Ket_qua = 'Đạt'"
        Me.lblTongSV.Text = "Tổng số sinh viên: " & dt.Rows.Count
        Me.lblTongSVDuDK.Text = "Số sinh viên đủ điều kiện xét tốt nghiệp: " & dt.DefaultView.Count
        Me.lblTongSVKhongDuDK.Text = "Số sinh viên không đủ điều kiện xét tốt nghiệp: " & (dt.Rows.Count - dt.DefaultView.Count)

        ' Clears the filter so the table's default view lists every row again, not only passing
        ' students.
        dt.DefaultView.RowFilter = ""

        ' Must run after DataSource is set, since every binding reads it.
        Me.Bindings()
    End Sub
    Private Sub Bindings()

        Me.Tieu_de2.Text = "K[Khoa_hoc] ([Nien_khoa]) Ngành [Ten_nganh] "
        Me.Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Me.Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Me.Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Shows dates as day/month/year, for example 05/09/2001.
        Me.Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Me.Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Me.Chung_chi_quoc_phong.DataBindings.Add("Text", DataSource, "Chung_chi_quoc_phong")
        Me.Chung_chi_tin_hoc.DataBindings.Add("Text", DataSource, "Chung_chi_tin_hoc")
        Me.Chung_chi_ngoai_ngu.DataBindings.Add("Text", DataSource, "Chung_chi_ngoai_ngu")
        Me.So_tin_chi_yeu_cau_CTrDT.DataBindings.Add("Text", DataSource, "So_tin_chi_yeu_cau_CTrDT")
        Me.TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10")
        Me.TBCHT.DataBindings.Add("Text", DataSource, "TBCHT")
        Me.So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        Me.Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        Me.Ket_qua.DataBindings.Add("Text", DataSource, "Ket_qua")
        Me.So_QD.DataBindings.Add("Text", DataSource, "So_QD")
        ' The note cell shows the Ly_do column, not a Ghi_chu column.
        Me.Ghi_chu.DataBindings.Add("Text", DataSource, "Ly_do")
    End Sub
End Class
End Namespace
