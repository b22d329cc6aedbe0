' Builds the printable minutes of a master's thesis defence from the caller's candidate details
' and a one-row council table. The constructor fills the header and body fields from shared
' ReportModel values and its own arguments. It then calls Binding, which turns that single input
' row into a three-row table of chairman and two reviewers. That table becomes the report's data
' source. While printing, Detail_BeforePrint numbers each detail band from the current row index.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rpt_NCS_BaoVe_BienBanDanhGiaTenDeTaiVaDeCuong

    ''' <summary>
    ''' Holds the row number last written to STT.
    ''' </summary>
    Private count As Integer = 0
    Dim subData As New DataTable
    Private chuyen_nganh As String = ""
    Private HoTenSv As String = ""
    Public Sub New(ByVal dt As DataTable, ho_ten_sv As String, tenDetai As String, chuyenNganh As String, MaSo As String, NguoiHuongDan As String, hoiDongDanhGia As String)
        InitializeComponent()
        ' Both fields must be set before Binding runs, because Binding reads them to build the
        ' closing sentence in rtEnd.
        chuyen_nganh = chuyenNganh
        HoTenSv = ho_ten_sv

        '==========================================================================
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        '=========================================================================
        rtTenHocVien.Text = ho_ten_sv
        lblTenDeTai.Text = tenDetai
        lblChuyenNganh.Text = chuyenNganh
        lblMaSo.Text = MaSo
        lblNguoiHuongDan.Text = NguoiHuongDan

        ' The place text and the report date are joined with no separator, so any spacing must
        ' already be in ReportModel.Tieu_de_noi_ki.
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()
        lbl_tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        lbl_tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        ' ---Databinding for table
        Binding(dt)
        rtHoiDongDanhGia.Html = hoiDongDanhGia
        rtDienBien1.Html = "1. Chủ tịch Hội đồng đọc Quyết định thành lập Hội đồng đánh giá luận văn của Hiệu trưởng " & ReportModel.Tieu_de_ten_truong & " và công bố chương trình làm việc. "
        rtDienBien4.Html = "4. Học viên " & ho_ten_sv & " trình bày luận văn thạc sĩ trong thời gian 15 phút"

        lblFooter.Text = "CỦA " & ReportModel.Tieu_de_ten_truong

        ' This is set last, after Binding has filled subData, so the detail band prints the three
        ' council rows.
        Me.DataSource = subData
    End Sub

    ''' <summary>
    ''' Reads only dt.Rows(0). An empty table makes that index throw, and any later rows are
    ''' ignored. The roles are added in a fixed order: Chủ tịch, Phản biện 1, Phản biện 2.
    ''' </summary>
    Private Sub Binding(ByVal dt As DataTable)
        subData.Columns.Add("Ho_ten", GetType(String))
        subData.Columns.Add("Co_quan_cong_tac", GetType(String))
        subData.Columns.Add("Trach_nhiem_cong_dong", GetType(String))

        Dim row1 As DataRow
        row1 = subData.NewRow()
        row1.Item("Ho_ten") = dt.Rows(0).Item("Ho_ten_chu_tich")
        row1.Item("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_chu_tich")
        row1.Item("Trach_nhiem_cong_dong") = "Chủ tịch"
        subData.Rows.Add(row1)

        Dim row2 As DataRow
        row2 = subData.NewRow()
        row2.Item("Ho_ten") = dt.Rows(0).Item("Ho_ten_phan_bien1")
        row2.Item("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_phan_bien1")
        row2.Item("Trach_nhiem_cong_dong") = "Phản biện 1"
        subData.Rows.Add(row2)

        Dim row3 As DataRow
        row3 = subData.NewRow()
        row3.Item("Ho_ten") = dt.Rows(0).Item("Ho_ten_phan_bien2")
        row3.Item("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_phan_bien2")
        row3.Item("Trach_nhiem_cong_dong") = "Phản biện 2"
        subData.Rows.Add(row3)

        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Co_quan_cong_tac.DataBindings.Add("Text", DataSource, "Co_quan_cong_tac")
        Trach_nhiem_hoi_dong.DataBindings.Add("Text", DataSource, "Trach_nhiem_cong_dong")

        rtEnd.Html = "Buổi bảo vệ luận văn thạc sĩ chuyên ngành <b>" & chuyen_nganh & "</b> của học viên <b>" & HoTenSv & "</b> kết thúc vào hồi................ cùng ngày./."

    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As PrintEventArgs) Handles Detail.BeforePrint
        ' count follows the current data row, so each new document starts again at 1.
        count = Me.CurrentRowIndex + 1
        ' With the three rows, STT prints 1, 2 and 3 for the chairman and the two reviewers.
        STT.Text = count
    End Sub

End Class
End Namespace
