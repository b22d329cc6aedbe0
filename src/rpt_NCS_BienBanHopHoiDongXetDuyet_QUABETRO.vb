' Fills a report from one DataTable and scalar arguments. The constructor sets header labels from
' ReportModel and its parameters, then calls Binding. Binding builds a three-row member table from
' the first source row, and the constructor attaches that table as the report's DataSource.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports ESS.Utils
Imports ESS.Utils.Resource

Namespace TorvoLor
Public Class rpt_NCS_BienBanHopHoiDongXetDuyet_QUABETRO
    Dim count As Integer = 0
    ''' <summary>
    ''' Filled only by Binding and then used as the report's DataSource; its columns are added in
    ''' Binding, so a second Binding call would add duplicate columns.
    ''' </summary>
    Dim subData As New DataTable
    Dim chuyen_nganh As String = ""
    Dim HoTenSv As String = ""
    Public Sub New(ByVal dt As DataTable, ho_ten_sv As String, tenDetai As String, chuyenNganh As String, MaSo As String, NguoiHuongDan As String, hoiDongDanhGia As String, soQuyetDinh As String, NgayQuyetDinh As String, Tieu_de2 As String)
        InitializeComponent()
        chuyen_nganh = chuyenNganh
        HoTenSv = ho_ten_sv
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.lblHoTenHocVien.Text = ho_ten_sv
        Me.lblTenDeTai.Text = "2. Tên đề tài luận văn đăng ký: " & tenDetai
        ' CDate parses NgayQuyetDinh three times with the current culture; an empty or unparseable
        ' string throws. Day and month are zero-padded, so day 7 prints "07".
        Me.lblSoQuyetDinh.Text = "3. Quyết định thành lập Hội đồng: Số: " & soQuyetDinh & "/QĐ-HVSM " & "ngày " & CDate(NgayQuyetDinh).ToString("dd") & " tháng " & CDate(NgayQuyetDinh).ToString("MM") & " năm " & CDate(NgayQuyetDinh).ToString("yyyy") & " của Hiệu trưởng Học viện Sao Mai – HVSM."
        Me.lblChuyenNganh.Text = chuyenNganh
        Me.lblNoiKy.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate
        Me.txtTieu_de2.Text = Tieu_de2
        rtHoiDongDanhGia.Html = hoiDongDanhGia
        ' Fills subData before it is attached as the DataSource.
        Binding(dt)
        Me.DataSource = subData
    End Sub
    ''' <summary>
    ''' Reads only dt.Rows(0), so an empty dt throws. It always yields three rows in a fixed order:
    ''' chair, reviewer 1, reviewer 2.
    ''' </summary>
    Private Sub Binding(ByVal dt As DataTable)
        subData.Columns.Add("Ho_ten", GetType(System.String))
        subData.Columns.Add("Co_quan_cong_tac", GetType(System.String))
        subData.Columns.Add("Trach_nhiem_cong_dong", GetType(System.String))

        Dim row = subData.NewRow

        row("Ho_ten") = dt.Rows(0)("Ho_ten_chu_tich")
        ' The chair's name also fills the signature label; a DBNull value fails the conversion to
        ' String.
        Me.Tieu_de_nguoi_ky2.Text = dt.Rows(0)("Ho_ten_chu_tich")
        row("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_chu_tich")
        row("Trach_nhiem_cong_dong") = "Chủ tịch"
        subData.Rows.Add(row)

        ' Each reviewer row repeats the chair's pattern with its own source columns and role
        ' label.
        Dim row2 = subData.NewRow
        row2("Ho_ten") = dt.Rows(0)("Ho_ten_phan_bien1")
        row2("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_phan_bien1")
        row2("Trach_nhiem_cong_dong") = "Phản biện 1"
        subData.Rows.Add(row2)

        Dim row3 = subData.NewRow
        row3("Ho_ten") = dt.Rows(0)("Ho_ten_phan_bien2")
        row3("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_phan_bien2")
        row3("Trach_nhiem_cong_dong") = "Phản biện 2"
        subData.Rows.Add(row3)

    End Sub
End Class
End Namespace
