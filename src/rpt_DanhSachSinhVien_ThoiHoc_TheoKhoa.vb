' Builds a DevExpress report that lists student rows from a DataTable, grouped on the Ten_khoa and
' Khoa_hoc columns, with header and signature text taken from ReportModel. The constructor fills
' the fixed labels, sets the table as the data source and then binds each cell to its column.
' While printing, the detail and group-header events share one counter, so a label can show how
' many students were printed since the last Ten_khoa group header.
Namespace TorvoLor
Public Class rpt_DanhSachSinhVien_ThoiHoc_TheoKhoa
    ''' <summary>
    ''' Running count of printed detail rows, changed only by the BeforePrint handlers below.
    ''' </summary>
    Dim mTong_sv_theo_khoa As Integer = 0
    Sub New(ByVal dt As DataTable, ByVal Quyet_dinh As String, ByVal Tieu_de As String)

        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' Place text and report date are joined into one label.
        Ngay_in.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate()

        ' Must come before Bindings, which passes Me.DataSource to every binding.
        Me.DataSource = dt
        Bindings()

        txtTieu_de.Text = Tieu_de
        lblQuyet_dinh.Text = Quyet_dinh


    End Sub
    Private Sub Bindings()
        Me.GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_khoa"))
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))

        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' Prints the date as day/month/year, so 7 May 2003 shows as 07/05/2003.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")

        Xep_hang_hoc_ky_truoc.DataBindings.Add("Text", Me.DataSource, "Xep_hang_hoc_ky_truoc")
        So_TCHT_Ky.DataBindings.Add("Text", Me.DataSource, "So_TCHT_Ky")
        TBCHT_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT_Ky")
        TBCHT10_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT10_Ky")
        Ket_qua_hoc_ky.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoc_ky")

        So_TCTL.DataBindings.Add("Text", Me.DataSource, "So_TCTL")
        TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL")

        XepHang_Nam_DaoTao.DataBindings.Add("Text", Me.DataSource, "XepHang_Nam_DaoTao")
        Xep_hang_toan_khoa.DataBindings.Add("Text", Me.DataSource, "Xep_hang_toan_khoa")
        So_lan_canh_bao_lien_tiep.DataBindings.Add("Text", Me.DataSource, "Muc_canh_bao_ky_truoc")


    End Sub
    Private Sub XrTableCell19_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell19.BeforePrint

    End Sub

    Private Sub lblSo_sv_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblSo_sv.BeforePrint

        ' D2 pads to at least two digits: a count of 7 shows as "07", while 123 stays "123".
        lblSo_sv.Text = String.Format("Danh sách này có ({0}) sinh viên", mTong_sv_theo_khoa.ToString("D2"))
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs once for each printed detail row.
        mTong_sv_theo_khoa += 1

    End Sub

    Private Sub GroupHeader2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        ' Resets at each new Ten_khoa group, so the shown total covers one faculty group, not the
        ' whole report.
        mTong_sv_theo_khoa = 0
    End Sub
End Class
End Namespace
