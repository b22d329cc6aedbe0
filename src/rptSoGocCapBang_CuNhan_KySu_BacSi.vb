' Builds a DevExpress report printing one graduate record per row of the given DataTable, with
' headings from ReportModel and three optional caller titles. The constructor sets the table as
' data source before Binding ties each label to a column of it.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptSoGocCapBang_CuNhan_KySu_BacSi
    Sub New(dt As DataTable, Optional ByVal _Tieu_de1 As String = "", Optional ByVal _Tieu_de2 As String = "", Optional ByVal _Tieu_de3 As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt

        ' Data header & Columns
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Must run after DataSource is set, since Binding reads Me.DataSource when creating each
        ' binding.
        Binding()

        Me.Tieu_de1.Text = _Tieu_de1
        Me.Tieu_de2.Text = _Tieu_de2
        Me.Tieu_de3.Text = _Tieu_de3

        ' Uses the clock at construction, not print time; day and month are unpadded, so the
        ' seventh of March gives 7 and 3.
        Me.Ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString() & " tháng " & Date.Now.Month.ToString() & " năm " & Date.Now.Year
    End Sub

    Public Sub Binding()
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        ' Column names here and below differ from label names; the table must supply Nam_hoc and
        ' Xep_hang.
        Nam_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Nam_hoc")
        Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
    End Sub

End Class
End Namespace
