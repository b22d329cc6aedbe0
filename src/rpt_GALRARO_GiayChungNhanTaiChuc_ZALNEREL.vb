' Builds a certificate report whose constructor fills the fourth signer's title and name, the
' signing place and the report date into fixed labels. binding then ties the student name, birth
' date and birthplace labels to fields of DataSource, so it should run after DataSource is
' assigned.
Namespace TorvoLor
Public Class rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL
    Public Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, _
                   ByVal Tieu_de_phong_ban As String, ByVal Tieu_de_chuc_danh1 As String, _
                   ByVal Tieu_de_chuc_danh2 As String, ByVal Tieu_de_chuc_danh3 As String, _
                   ByVal Tieu_de_chuc_danh4 As String, ByVal Tieu_de_nguoi_ky1 As String, _
                   ByVal Tieu_de_nguoi_ky2 As String, ByVal Tieu_de_nguoi_ky3 As String, _
                   ByVal Tieu_de_nguoi_ky4 As String, ByVal Tieu_de_noi_ky As String, _
                   Optional ByVal Tieu_de1 As String = "", Optional ByVal Tieu_de2 As String = "", Optional ByVal Tieu_de3 As String = "", _
                   Optional ByVal Tieu_de4 As String = "", Optional ByVal Tieu_de5 As String = "", _
                   Optional ByVal Tieu_de6 As String = "", Optional ByVal Tieu_de7 As String = "")
        InitializeComponent()
        Me.Tieu_de_chuc_danh4.Text = Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ky4.Text = Tieu_de_nguoi_ky4

        Noi_ky.Text = Tieu_de_noi_ky
        ngay_thang_nam.Text = ReportModel.GetReportDate()
    End Sub
    Sub binding()
        ' Each binding is created against DataSource as it stands when binding runs.
        ten_sv.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format string renders a birth date of 5 March 2001 as 05.03.2001.
        ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd.MM.yyyy}")
        noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
    End Sub

End Class
End Namespace
