Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBangDiem_TrungBinhChung

    Private _In_tu_chuc_nang_tong_hop As Boolean = False

    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String, Optional ByVal Lan_thi As Int32 = 0, Optional ByVal In_tu_chuc_nang_tong_hop As Boolean = False)
        InitializeComponent()
        ' DataSource must be set before Binding, which passes it to every binding.
        Me.DataSource = dt
        txtTieu_de.Text = Tieu_de
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4

        ' This must be set before Binding, because Binding picks its column names from this flag.
        _In_tu_chuc_nang_tong_hop = In_tu_chuc_nang_tong_hop

        Binding(Lan_thi)
    End Sub
    Private Sub Binding(Lan_thi As Int32)
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", DataSource, "Ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")

        ' The column names depend on the source screen and the attempt, and dt must contain the
        ' ones for the chosen branch. Any Lan_thi other than 1, including the default 0, takes the
        ' Else branch.
        If _In_tu_chuc_nang_tong_hop = True Then
            If Lan_thi = 1 Then 'In từ chức năng tổng hợp thi lần 1
                So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_tc_hoc_tap")
                So_hoc_trinh_tl.DataBindings.Add("Text", DataSource, "So_tc_tich_luy")

                TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
                TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
                TBCTL.DataBindings.Add("Text", DataSource, "TBCTL", "{0:n2}")
                TBCTL10.DataBindings.Add("Text", DataSource, "TBCTL10", "{0:n2}")
            Else 'In từ chức năng tổng hợp thi lần 2,3
                So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_tc_hoc_tap_Lan1")
                So_hoc_trinh_tl.DataBindings.Add("Text", DataSource, "So_tc_tich_luy_Lan1")

                TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10_Lan1", "{0:n2}")
                TBCHT.DataBindings.Add("Text", DataSource, "TBCHT_lan1", "{0:n2}")
                TBCTL.DataBindings.Add("Text", DataSource, "TBCTL_lan1", "{0:n2}")
                TBCTL10.DataBindings.Add("Text", DataSource, "TBCTL10_lan1", "{0:n2}")
            End If
        Else 'In từ chức năng nhập điểm quét form excel
            If Lan_thi = 1 Then 'In từ chức năng nhập điểm, quét form excel thi lần 1
                So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh_lan1")
                So_hoc_trinh_tl.DataBindings.Add("Text", DataSource, "So_hoc_trinh_tl_lan1")

                ' These four bindings have no format string, so the values print as stored rather
                ' than rounded to two decimals.
                TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10_lan1")
                TBCHT.DataBindings.Add("Text", DataSource, "TBCHT_lan1")
                TBCTL.DataBindings.Add("Text", DataSource, "TBCTL_lan1")
                TBCTL10.DataBindings.Add("Text", DataSource, "TBCTL10_lan1")
            Else 'In từ chức năng nhập điểm, quét form excel thi lần 2,3 (kể cả từ file riêng và theo tổng hợp)
                So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
                So_hoc_trinh_tl.DataBindings.Add("Text", DataSource, "So_hoc_trinh_tl")

                TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
                TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
                TBCTL.DataBindings.Add("Text", DataSource, "TBCTL", "{0:n2}")
                TBCTL10.DataBindings.Add("Text", DataSource, "TBCTL10", "{0:n2}")
            End If
        End If
    End Sub

    Private Sub TBCHT10_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TBCHT10.BeforePrint, TBCHT.BeforePrint, TBCTL10.BeforePrint, TBCTL.BeforePrint
        ' Each of the four grade cells runs this once its own value is bound, so all four get their
        ' "." turned into ",". For example, a cell formatted as "7.25" prints as "7,25".
        TBCHT10.Text = TBCHT10.Text.Replace(".", ",")
        TBCHT.Text = TBCHT.Text.Replace(".", ",")
        TBCTL10.Text = TBCTL10.Text.Replace(".", ",")
        TBCTL.Text = TBCTL.Text.Replace(".", ",")
    End Sub
End Class
End Namespace
