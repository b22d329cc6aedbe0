' Builds a graduation-certificate register report from a DataTable. The constructor sets the data
' source and fills the header labels, first from ReportModel and then from the first row. Binding
' then ties each detail label to a column, so those labels repeat for every row. Binding must run
' after DataSource is set, because each binding is given the DataSource value at the moment it is
' added.
Namespace TorvoLor
Public Class rptQUADEDEX_SoGocCapVanBangCuNhan
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        InitializeComponent()
        Me.DataSource = dt
        Me.Tieu_de.Text = Tieu_de
        Ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        ' When the table is empty or Ngay_QD in row 0 is not a date, the decision label keeps its
        ' designer text.
        If dt.Rows.Count > 0 Then
            If IsDate(dt.Rows(0)("Ngay_QD")) Then
                Dim Ngay_qd As Date = CDate(dt.Rows(0)("Ngay_QD"))
                ' Day and month are written as two zero-padded digits and the year as four.
                Quyet_dinh.Text = "Quyết định công nhận tốt nghiệp số " & dt.Rows(0)("So_QD").ToString & " ngày " & Ngay_qd.ToString("dd") & " tháng " & Ngay_qd.ToString("MM") & " năm " & Ngay_qd.ToString("yyyy")
            End If
        End If
        Binding()
    End Sub

    Private Sub Binding()
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")

        Ho_dem.DataBindings.Add("Text", DataSource, "Ho_dem")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Huyen_Tinh_NS.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", DataSource, "Quoc_tich")
        Ma_chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        ' Only the year part of Ngay_xet is printed.
        Nam_TN.DataBindings.Add("Text", DataSource, "Ngay_xet", "{0:yyyy}")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ten.DataBindings.Add("Text", DataSource, "Ten")
        ' The CCCD label is filled from the CMND column.
        CCCD.DataBindings.Add("Text", DataSource, "CMND")
        Ngay_nhan_bang.DataBindings.Add("Text", DataSource, "Ngay_cap_bang", "{0:dd/MM/yyyy}")
    End Sub

End Class
End Namespace
