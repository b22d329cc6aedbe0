' Builds a DevExpress report page from a DataTable of student graduation records. The constructor
' sets the data source and fills the title and signer labels from ReportModel. It then writes the
' graduation-decision caption from the first row and binds each label to a column. Just before
' printing, the birthplace text has its province and city prefixes removed.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBELTAREX_SoGocCapBang_Page

    Public Sub New(dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' The decision caption uses only the first row's So_QD and Ngay_QD. It is left unchanged
        ' when the table is empty or Ngay_QD does not parse as a date.
        If dt.Rows.Count > 0 AndAlso IsDate(dt.Rows(0)("Ngay_QD").ToString) Then
            Me.lblQuyetDinhTotNghiep.Text = String.Format("Quyết định công nhận tốt nghiệp số {0} {1}", dt.Rows(0)("So_QD").ToString, ReportModel.GetReportDateChuan(CDate(dt.Rows(0)("Ngay_QD").ToString)))
        End If

        ' Binding must run after DataSource is assigned, because each binding passes
        ' Me.DataSource.
        Binding()
    End Sub

    Private Sub Binding()

        Me.Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Me.Loai_dao_dao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")

        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")

        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Huyen_Tinh_NS.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Me.Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        ' Only the year of Ngay_xet is shown, so 15/06/2023 prints as 2023.
        Me.Nam_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Ngay_xet", "{0:yyyy}")
        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Me.So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Me.So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")

    End Sub

    ''' <summary>
    ''' Runs for each printed row after the binding has set the text, so "Huyện A, Tỉnh B" prints as
    ''' "Huyện A, B".
    ''' </summary>
    Private Sub Huyen_Tinh_NS_BeforePrint(sender As Object, e As PrintEventArgs) Handles Huyen_Tinh_NS.BeforePrint
        Me.Huyen_Tinh_NS.Text = Me.Huyen_Tinh_NS.Text.Replace("Tỉnh ", "")
        Me.Huyen_Tinh_NS.Text = Me.Huyen_Tinh_NS.Text.Replace("Thành phố ", "")
    End Sub
End Class
End Namespace
