' Builds a DevExpress report listing warned students from a DataTable. The constructor fills the
' header and signature labels from ReportModel, attaches the table, binds each cell to a column,
' and sets up grouping on Ten_khoa and Khoa_hoc. While printing, a shared counter is reset at each
' GroupHeader2, increased for each detail row, and written into the student-count label.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rpt_DanhSachSinhVien_CanhBao_TheoKhoaHoc
    ''' <summary>
    ''' Number of detail rows printed since the last GroupHeader2 reset; only lblSo_sv reads it.
    ''' </summary>
    Dim mTong_sv_theo_khoa As Integer = 0
    Public Sub New(dt As DataTable, Tieu_de As String, Ma_truong As String)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Ngay_in.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()
        ' DataSource must be set before Bindings runs, because each binding there passes this
        ' DataSource.
        Me.DataSource = dt
        Bindings()
        txtTieu_de.Text = Tieu_de
    End Sub
    Private Sub Bindings()
        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_khoa"))
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        ' Bindings go by column name, so each name used below must exist in the DataTable.
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Xep_hang_hoc_ky_truoc.DataBindings.Add("Text", DataSource, "Xep_hang_hoc_ky_truoc")
        So_TCHT_Ky.DataBindings.Add("Text", DataSource, "So_TCHT_Ky")
        TBCHT_Ky.DataBindings.Add("Text", DataSource, "TBCHT_Ky")
        TBCHT10_Ky.DataBindings.Add("Text", DataSource, "TBCHT10_Ky")
        Ket_qua_hoc_ky.DataBindings.Add("Text", DataSource, "Ket_qua_hoc_ky")
        So_TCTL.DataBindings.Add("Text", DataSource, "So_TCTL")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCTL")
        XepHang_Nam_DaoTao.DataBindings.Add("Text", DataSource, "XepHang_Nam_DaoTao")
        Xep_hang_toan_khoa.DataBindings.Add("Text", DataSource, "Xep_hang_toan_khoa")
        ' This cell shows the Muc_canh_bao_ky_truoc column, not a column named after the cell.
        So_lan_canh_bao_lien_tiep.DataBindings.Add("Text", DataSource, "Muc_canh_bao_ky_truoc")
        ' Shows the same Ket_qua_hoc_ky column that the Ket_qua_hoc_ky cell above shows.
        Ket_qua_hoc_tap.DataBindings.Add("Text", DataSource, "Ket_qua_hoc_ky")
    End Sub
    Private Sub XrTableCell19_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell19.BeforePrint

    End Sub

    Private Sub lblSo_sv_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblSo_sv.BeforePrint
        ' D2 pads the count to two digits, so 7 students print as (07); the text is whatever the
        ' counter holds when this label prints.
        lblSo_sv.Text = String.Format("Danh sách này có ({0}) sinh viên", mTong_sv_theo_khoa.ToString("D2"))
    End Sub
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Adds one for each detail row as it prints.
        mTong_sv_theo_khoa += 1
    End Sub

    Private Sub GroupHeader2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        ' Resets the count at each new Ten_khoa group so totals don't carry from one group into
        ' the next.
        mTong_sv_theo_khoa = 0
    End Sub

    Private Sub XrLabel4_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel4.BeforePrint
        ' Uppercases the label's current text at print time.
        XrLabel4.Text = XrLabel4.Text.ToUpper
    End Sub
End Class
End Namespace
