' Fills a DevExpress report's header and signature captions from ReportModel, the current year and
' the caller's class list, then binds the detail and group controls to DataSource. The constructor
' must call InitializeComponent first, because every caption and binding targets controls it
' creates.
Namespace TorvoLor
Public Class rpt_MarkTongHopKLTN
    Sub New(ByVal title3 As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = TorvoLor.ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = TorvoLor.ReportModel.Tieu_de_ten_truong
        Tieu_de1.Text = "BẢNG TỔNG HỢP DANH SÁCH GIẢNG VIÊN THAM GIA"
        ' The year comes from the system clock when the report is built, not from the bound data.
        Tieu_de2.Text = "HỘI ĐỒNG CHẤM KHÓA LUẬN TỐT NGHIỆP NĂM " & Date.Now.Year.ToString()
        Tieu_de3.Text = "(Các lớp " & title3.ToString() & ")"

        Tieu_de_chuc_danh1.Text = TorvoLor.ReportModel.Tieu_de_chuc_danh3.ToUpper
        Tieu_de_nguoi_ky1.Text = TorvoLor.ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_ngay_ky.Text = TorvoLor.ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate

        ' Each binding captures the DataSource value at this moment.
        binding()

    End Sub

    Sub binding()
        Ho_Ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Chu_Tich.DataBindings.Add("Text", DataSource, "is_ct")
        ' Each role pairs a flag column (is_ct, is_pb, is_tk) with a separate count column bound
        ' to the neighbouring label.
        SL_KLTN1.DataBindings.Add("Text", DataSource, "Chu_tich")
        Phan_Bien.DataBindings.Add("Text", DataSource, "is_pb")
        SL_KLTN2.DataBindings.Add("Text", DataSource, "Phan_bien")
        Thu_Ky.DataBindings.Add("Text", DataSource, "is_tk")
        SL_KLTN3.DataBindings.Add("Text", DataSource, "Thu_ky")

        ' Rows are grouped by unit name here and by unit type below.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_dv"))
        ten_dv.DataBindings.Add("Text", DataSource, "Ten_dv")

        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Loai_dv"))
        Loai_dv.DataBindings.Add("Text", DataSource, "Loai_dv")

    End Sub
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub

End Class
End Namespace
