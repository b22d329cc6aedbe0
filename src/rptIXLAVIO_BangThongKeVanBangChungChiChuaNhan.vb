' Shows a DataTable's rows as a DevExpress report grouped by the Ten_he column, with header
' captions copied from ReportModel. The constructor sets the captions, stores the table as
' DataSource, then calls Binding to add the grouping and field bindings. A counter shared by two
' print handlers numbers the group headers.
Imports System.Drawing.Printing
Namespace TorvoLor
Public Class rptIXLAVIO_BangThongKeVanBangChungChiChuaNhan
    Public Sub New(dt As DataTable)

        ' Add initialization code after InitializeComponent().

        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki3

        ' On an empty table the title keeps its designer text; otherwise day and month are not
        ' zero-padded.
        If dt.Rows.Count > 0 Then
            Tieu_de.Text = "CÒN TỒN ĐẾN NGÀY " + Date.Now.Day.ToString + "." + Date.Now.Month.ToString + "." + Date.Now.Year.ToString
        End If
        ' Binding reads DataSource, so it must be assigned first.
        DataSource = dt
        Binding()


    End Sub
    Private Sub Binding()


        ' GroupHeader2 prints once for each Ten_he group.
        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_he"))

        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Ho_dem.DataBindings.Add("Text", DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", DataSource, "Ten")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Nganh_dt.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Xep_loai_tn.DataBindings.Add("Text", DataSource, "Xep_hang")
        Hinh_thuc_dt.DataBindings.Add("Text", DataSource, "Loai_dao_tao")

        So_hieu_vb.DataBindings.Add("Text", DataSource, "So_Hieu")
        Ngay_cap.DataBindings.Add("Text", DataSource, "Ngay_cap_bang")
        So_vao_so_goc.DataBindings.Add("Text", DataSource, "So_vao_so")


    End Sub

    ''' <summary>
    ''' Running group number, reset per document and raised per group header.
    ''' </summary>
    Dim count As Integer = 0
    Private Sub rptIXLAVIO_BangThongKeVanBangChungChiChuaNhan_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' Restarts numbering whenever the document is regenerated.
        count = 0
    End Sub

    Private Sub GroupHeader2_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeader2.BeforePrint
        count += 1
        ' The third group header shows ToRoman(3) followed by a period.
        STT.Text = ReportModel.ToRoman(count) & "."
    End Sub
End Class
End Namespace
