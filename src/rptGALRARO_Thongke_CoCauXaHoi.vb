' Builds a DevExpress statistical report whose labels and data columns come from the caller. The
' constructor fills the title, signature and header labels from its arguments, and uses
' GetReportDate for both the "as of" line and the signing date. Binding then groups rows by the
' Ten_he column and binds each label's Text to a column of the same or similar name. A caller
' constructs the report, assigns DataSource, and then calls Binding, because the bindings capture
' Me.DataSource at that moment.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptGALRARO_Thongke_CoCauXaHoi

    Public Sub New(Tieu_de_ten_bo As String, Tieu_de_ten_truong As String, Tieu_de_he_khoa As String, Tieu_de_noi_ky As String, _
                   Tieu_de_chuc_danh1 As String, Tieu_de_chuc_danh3 As String, Tieu_de_nguoi_ky1 As String, Tieu_de_nguoi_ky3 As String)
        InitializeComponent()

        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong

        Me.Tieu_de_trang_in.Text = "THỐNG KÊ HỌC SINH, SINH VIÊN THEO CƠ CẤU XÃ HỘI"
        ' Commas are stripped from the date text only in the "as of" line, so this label and the
        ' signing date below can differ in punctuation.
        Me.Tieu_de_thoi_gian.Text = "Tính đến " + Replace(GetReportDate, ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa

        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        ' The unmodified date string is used here, commas included.
        Me.Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3
    End Sub
    ''' <summary>
    ''' Call this only once, after DataSource is set: each call adds another group field and another
    ''' set of bindings.
    ''' </summary>
    Public Sub Binding()
        Dim ghTen_he As New GroupField("Ten_he")
        ' Registering Ten_he as a group field makes GroupHeader1 print once for each run of rows
        ' sharing a Ten_he value.
        GroupHeader1.GroupFields.Add(ghTen_he)

        ' These _he bindings feed the group-level totals, and each data member string must match a
        ' DataSource column name.
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Tong_SV_He.DataBindings.Add("Text", Me.DataSource, "Tong_SV_He")
        Nam_he.DataBindings.Add("Text", Me.DataSource, "Nam_he")
        Nu_he.DataBindings.Add("Text", Me.DataSource, "Nu_he")
        CNVC_he.DataBindings.Add("Text", Me.DataSource, "CNVC_he")
        ND_he.DataBindings.Add("Text", Me.DataSource, "ND_he")
        Khac_he.DataBindings.Add("Text", Me.DataSource, "Khac_he")
        Kinh_he.DataBindings.Add("Text", Me.DataSource, "Kinh_he")
        TieuSo_he.DataBindings.Add("Text", Me.DataSource, "TieuSo_he")
        Khong_he.DataBindings.Add("Text", Me.DataSource, "Khong_he")
        Co_he.DataBindings.Add("Text", Me.DataSource, "Co_he")
        KV1_He.DataBindings.Add("Text", Me.DataSource, "KV1_He")
        KV2_He.DataBindings.Add("Text", Me.DataSource, "KV2_He")
        NT_he.DataBindings.Add("Text", Me.DataSource, "NT_He")
        KV3_He.DataBindings.Add("Text", Me.DataSource, "KV3_He")
        KK_He.DataBindings.Add("Text", Me.DataSource, "KK_He")

        ' The _Nganh bindings fill the per-row detail labels beneath each group header.
        Ten_Nganh.DataBindings.Add("Text", Me.DataSource, "Ten_Nganh")
        Tong_SV_Nganh.DataBindings.Add("Text", Me.DataSource, "Tong_SV_Nganh")
        Nam_Nganh.DataBindings.Add("Text", Me.DataSource, "Nam_Nganh")
        Nu_Nganh.DataBindings.Add("Text", Me.DataSource, "Nu_Nganh")
        CNVC_Nganh.DataBindings.Add("Text", Me.DataSource, "CNVC_Nganh")
        ND_Nganh.DataBindings.Add("Text", Me.DataSource, "ND_Nganh")
        Khac_Nganh.DataBindings.Add("Text", Me.DataSource, "Khac_Nganh")
        Kinh_Nganh.DataBindings.Add("Text", Me.DataSource, "Kinh_Nganh")
        TieuSo_Nganh.DataBindings.Add("Text", Me.DataSource, "TieuSo_Nganh")
        Khong_Nganh.DataBindings.Add("Text", Me.DataSource, "Khong_Nganh")
        Co_Nganh.DataBindings.Add("Text", Me.DataSource, "Co_Nganh")
        KV1_Nganh.DataBindings.Add("Text", Me.DataSource, "KV1_Nganh")
        KV2_Nganh.DataBindings.Add("Text", Me.DataSource, "KV2_Nganh")
        NT_Nganh.DataBindings.Add("Text", Me.DataSource, "NT_Nganh")
        KV3_Nganh.DataBindings.Add("Text", Me.DataSource, "KV3_Nganh")
        KK_Nganh.DataBindings.Add("Text", Me.DataSource, "KK_Nganh")
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint

    End Sub
End Class
End Namespace
