' Fills a report from a DataTable: the constructor stores it as the data source, sets the signing
' caption, then binds each text control to the column of the same name.
Namespace TorvoLor
Public Class rptThacSy_PhieuDangKyDeTai
    Public Sub New(ByVal dt As DataTable)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        ' Joins ReportModel.Tieu_de_noi_ki and GetReportDate with no separator.
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate
        ' Must run after DataSource is set, since Binding reads it back.
        Binding()

    End Sub

    Private Sub Binding()
        Dim ds = Me.DataSource
        Ho_ten.DataBindings.Add("Text", ds, "Ho_ten")
        ' For example, 5 March 1990 shows as 05/03/1990.
        Ngay_sinh.DataBindings.Add("Text", ds, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", ds, "Ten_lop")
        Khoa_hoc.DataBindings.Add("Text", ds, "Khoa_hoc")
        Nien_khoa.DataBindings.Add("Text", ds, "Nien_khoa")
        Co_quan_cong_tac.DataBindings.Add("Text", ds, "Co_quan_cong_tac")
        Chuc_vu_can_bo.DataBindings.Add("Text", ds, "Chuc_vu_can_bo")
        Cap_bac.DataBindings.Add("Text", ds, "Cap_bac")
        Dienthoai_canhan.DataBindings.Add("Text", ds, "Dienthoai_canhan")
        Dia_chi_bao_tin.DataBindings.Add("Text", ds, "Dia_chi_bao_tin")
        Email.DataBindings.Add("Text", ds, "Email")
    End Sub

End Class
End Namespace
