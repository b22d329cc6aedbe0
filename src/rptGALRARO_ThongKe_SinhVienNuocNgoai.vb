' Sets up a DevExpress report of foreign-student figures grouped by the Quoc_tich field. The
' constructor fills the heading and signature labels from its arguments and the report date.
' Binding then links the detail and group-header labels to data-source columns. Binding reads
' Me.DataSource when it runs, so the caller must assign DataSource before calling it.
Imports TorvoLor.ReportModel
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptGALRARO_ThongKe_SinhVienNuocNgoai
    Sub New(ByVal Tieu_de_ten_bo As String _
            , ByVal Tieu_de_ten_truong As String _
            , ByVal Tieu_de_he_khoa As String _
            , ByVal Tieu_de_noi_ky As String _
            , ByVal Tieu_de_chuc_danh1 As String _
            , ByVal Tieu_de_chuc_danh3 As String _
            , ByVal Tieu_de_nguoi_ky1 As String _
            , ByVal Tieu_de_nguoi_ky3 As String)
        InitializeComponent()

        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Tieu_de_trang_in.Text = "BÁO CÁO SỐ LIỆU HỌC SINH, SINH VIÊN NƯỚC NGOÀI"
        ' The period label uses the report date with every comma removed, while the signing-date
        ' label below shows it unchanged.
        Tieu_de_thoi_gian.Text = "Tính đến " & Replace(GetReportDate(), ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3

    End Sub

    Public Sub Binding()
        ' Rows that share a Quoc_tich value form one group, so the header labels bound below print
        ' once per Quoc_tich value.
        Dim lst As New GroupField("Quoc_tich")
        GroupHeader1.GroupFields.Add(lst)

        'Detail
        Ten_Nganh.DataBindings.Add("Text", Me.DataSource, "Ten_Nganh")
        Tong_Nganh.DataBindings.Add("Text", Me.DataSource, "Tong_Nganh")
        Nam_Nganh.DataBindings.Add("Text", Me.DataSource, "Nam_Nganh")
        Nu_Nganh.DataBindings.Add("Text", Me.DataSource, "Nu_Nganh")
        'GroupHeader1
        Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        ' These header labels show plain row columns rather than report summaries.
        Tong_QTich.DataBindings.Add("Text", Me.DataSource, "Tong_QTich")
        Nam_QT.DataBindings.Add("Text", Me.DataSource, "Nam_QT")
        Nu_QT.DataBindings.Add("Text", Me.DataSource, "Nu_QT")

    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint

    End Sub
End Class
End Namespace
