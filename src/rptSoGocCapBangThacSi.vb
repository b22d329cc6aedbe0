' Fills a DevExpress report from a DataTable: header labels come from shared ReportModel values
' and the three optional title arguments, twelve detail labels are bound to same-named columns,
' and a signing line carries today's date. The constructor must set DataSource before calling
' Binding, because each binding reads Me.DataSource at the moment it is added.
Imports TorvoLor
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptSoGocCapBangThacSi
    Public Sub New(ByVal dt As DataTable, Optional ByVal _Tieu_de1 As String = "", Optional ByVal _Tieu_de2 As String = "", Optional ByVal _Tieu_de3 As String = "")
        InitializeComponent()
        'Gan du lieu cho bao cao
        Me.DataSource = dt
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Runs after DataSource is assigned, so that the bindings capture the table rather than an
        ' empty source.
        Binding()
        Me.Tieu_de1.Text = _Tieu_de1
        Me.Tieu_de2.Text = _Tieu_de2
        Me.Tieu_de3.Text = _Tieu_de3
        ' Day and month get no leading zero, so the 5th of March yields "ngày 5 tháng 3 năm"
        ' followed by the year.
        Me.Ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & DateTime.Now.Day.ToString & " tháng " & DateTime.Now.Month.ToString & " năm " & DateTime.Now.Year

    End Sub
    Public Sub Binding()
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        Ngay_bao_ve.DataBindings.Add("Text", Me.DataSource, "Ngay_bao_ve", "{0:dd/MM/yyyy}")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")

    End Sub

    Private Sub Ngay_bao_ve_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ngay_bao_ve.BeforePrint

    End Sub
End Class
End Namespace
