' Builds a DevExpress report from a DataTable. The constructor fills the header labels from
' ReportModel and from the table's first row. It then binds the detail controls to columns so that
' every row prints, grouped by Nhom_mon. A group counter is reset before each print run and
' advanced in each group header, and ReportModel.ToRoman turns it into the group's label.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptZALTERIA_PhuLucVanBangThacSi
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Group ordinal shared by the two BeforePrint handlers; it counts the groups printed in the
    ''' current run.
    ''' </summary>
    Private STTGroup As Integer = 0
    Public Sub New(dt As DataTable)
        InitializeComponent()

        Me.DataSource = dt

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Ngay_ky.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' Every header value comes from row 0 only, so the table must hold at least one row or
        ' Rows(0) throws.
        So_hieu.Text = "(Kèm theo bằng tốt nghiệp Thạc sĩ số hiệu " + dt.Rows(0).Item("So_hieu").ToString + "; số vào sổ: " + dt.Rows(0).Item("So_vao_so").ToString + ")"
        ' An empty or DBNull value (DBNull.ToString gives "") leaves the label blank; otherwise
        ' CDate parses the text with the current culture.
        If dt.Rows(0).Item("Ngay_qd").ToString <> "" Then
            So_qd.Text = "Tốt nghiệp theo Quyết định số: " + dt.Rows(0).Item("So_qd").ToString + " ngày " + CDate(dt.Rows(0).Item("Ngay_qd").ToString()).ToString("dd") + " tháng " + CDate(dt.Rows(0).Item("Ngay_qd").ToString()).ToString("MM") + " năm " + CDate(dt.Rows(0).Item("Ngay_qd").ToString()).ToString("yyyy") + " của Học viện Mẫu."
        End If

        Ho_ten.Text = dt.Rows(0).Item("Ho_ten").ToString
        If dt.Rows(0).Item("Ngay_sinh").ToString <> "" Then
            Ngay_sinh.Text = CDate(dt.Rows(0).Item("Ngay_sinh").ToString()).ToString("dd/MM/yyyy")
        End If
        Gioi_tinh.Text = dt.Rows(0).Item("Gioi_tinh").ToString

        If dt.Rows(0).Item("Ngay_nhap_hoc").ToString <> "" Then
            Ngay_nhap_hoc.Text = CDate(dt.Rows(0).Item("Ngay_nhap_hoc").ToString()).ToString("dd/MM/yyyy")
        End If

        Chuyen_nganh.Text = dt.Rows(0).Item("Chuyen_nganh").ToString
        Ma_sv.Text = dt.Rows(0).Item("Ma_sv").ToString
        Nien_khoa.Text = dt.Rows(0).Item("Nien_khoa").ToString
        Ten_bac_hoc.Text = dt.Rows(0).Item("Ten_bac_hoc").ToString

        Ngon_ngu_dao_tao.Text = dt.Rows(0).Item("Ngon_ngu_dao_tao").ToString
        Loai_dao_tao.Text = dt.Rows(0).Item("Loai_dao_tao").ToString

        Ten_luan_van.Text = dt.Rows(0).Item("Ten_luan_van").ToString
        Diem_luan_van.Text = dt.Rows(0).Item("Diem_luan_van").ToString


        ' GroupHeader1 prints once per Nhom_mon value, and each print raises the handler that
        ' numbers the groups.
        GroupHeader1.GroupFields.Add(New GroupField("Nhom_mon"))

        Nhom_mon.DataBindings.Add("Text", Me.DataSource, "Nhom_mon")
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        ' The "{0:n1}" format shows one decimal, e.g. 7.46 prints as "7.5".
        TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:n1}")
        DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
        DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat", "{0:n1}")

        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")

        ' The "{0:n2}" format shows two decimals, e.g. 3.456 prints as "3.46".
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
    End Sub

    Private Sub rptZALTERIA_PhuLucVanBangThacSi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' The reset makes a repeated print or export start counting from 1 again rather than
        ' continuing.
        STTGroup = 0
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' Example: the third group raises STTGroup to 3, and ToRoman(3) supplies its label.
        STTGroup += 1
        STTNhom.Text = ReportModel.ToRoman(STTGroup)
    End Sub

End Class
End Namespace
