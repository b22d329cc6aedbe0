' Builds a DevExpress report that lists students who have not met graduation requirements, from a
' DataTable passed to the constructor. The constructor fills the header and signature captions
' from ReportModel and the student count, then calls Binding to set grouping and bind the columns.
' BeforePrint handlers read the current row to rewrite the titles, and they build a per-student
' note that lists each requirement the student is missing. Binding must run after DataSource is
' assigned, because every binding it adds refers to DataSource.
Imports ESS.Objects.Report
Imports ESS.Util.Convert
Imports ESS.Bussines.Report
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports RDLC

Namespace TorvoLor
Public Class rptLANNERIA_DanhSachSinhVienNoChungChi_TongHop
    Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' Assigned before Binding() runs, because each DataBindings.Add call there passes this
        ' DataSource.
        Me.DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' Counts every row in the table across all groups, so a table of 45 rows prints "Danh sách
        ' này có 45 sinh viên".
        Tong_sv.Text = "Danh sách này có " & dt.Rows.Count & " sinh viên"
        Binding()

    End Sub

    Private Sub Binding()
        ' Rows are grouped on the Khoa_hoc and ID_khoa columns, and the group headers print once
        ' per distinct value.
        GroupHeader2.GroupFields.Add(New GroupField("Khoa_hoc"))
        GroupHeader1.GroupFields.Add(New GroupField("ID_khoa"))

        ' This text is kept only when the current row's Ngay_xet is empty; otherwise
        ' Tieu_de_2_BeforePrint replaces it.
        Tieu_de_2.Text = "Danh sách sinh vien khóa tuyển sinh [Khoa_hoc] chưa hoàn thành các chuẩn đầu ra và chứng chỉ GDTC + GDQP"
        Ten_khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Thieu_tin_chi.DataBindings.Add("Text", DataSource, "Thieu_tin_chi")
        Thieu_chung_chi_the_chat.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_the_chat")
        Thieu_chung_chi_quoc_phong.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_quoc_phong")
        Thieu_chung_chi_ngoai_ngu1.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_ngoai_ngu1")
        Thieu_chung_chi_ngoai_ngu2.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_ngoai_ngu2")
        Thieu_chung_chi_tin_hoc.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_tin_hoc")
        Thieu_chung_chi_ngoai_ngu.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_ngoai_ngu")

        ' These z-prefixed controls bind to the same seven columns as the detail controls above.
        zThieu_tin_chi.DataBindings.Add("Text", DataSource, "Thieu_tin_chi")
        zThieu_chung_chi_the_chat.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_the_chat")
        zThieu_chung_chi_quoc_phong.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_quoc_phong")
        zThieu_chung_chi_ngoai_ngu1.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_ngoai_ngu1")
        zThieu_chung_chi_ngoai_ngu2.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_ngoai_ngu2")
        zThieu_chung_chi_tin_hoc.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_tin_hoc")
        zThieu_chung_chi_ngoai_ngu.DataBindings.Add("Text", DataSource, "Thieu_chung_chi_ngoai_ngu")
    End Sub

    Private Sub Tieu_de_2_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tieu_de_2.BeforePrint
        ' Convert.ToString turns a null or DBNull value into "", so a row with no review date
        ' keeps the default title.
        Dim Ngay_xet As String = Convert.ToString(Report.GetCurrentColumnValue("Ngay_xet"))
        If Ngay_xet <> "" Then
            ' CDate parses Ngay_xet with the current culture, and the title ends with its
            ' two-digit month and four-digit year.
            Tieu_de_2.Text = "Danh sách sinh viên khóa tuyển sinh " & Report.GetCurrentColumnValue("Khoa_hoc") & " chưa hoàn thành các chuẩn đầu ra và chứng chỉ GDTC + GDQP+NN+TIN đợt xét tốt nghiệp " & CDate(Ngay_xet).ToString("MM") & "/" & CDate(Ngay_xet).ToString("yyyy")
        End If
    End Sub

    Private Sub Tieu_de3_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tieu_de3.BeforePrint
        ' Uses the row that is current when the title prints, so the round and school year come
        ' from that row.
        Tieu_de3.Text = "DANH SÁCH SINH VIÊN NỢ CHỨNG CHỈ ĐỢT " & Report.GetCurrentColumnValue("Lan_xet") & " NĂM HỌC " & Report.GetCurrentColumnValue("Nam_xet_tot_nghiep")
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As PrintEventArgs) Handles Detail.BeforePrint
        Dim sThieu As String = ""
        ' CInt throws if either credit count is DBNull; for example, 120 accumulated against 130
        ' required adds "Tín chỉ tl".
        If CInt(Report.GetCurrentColumnValue("So_tin_chi_tl")) < CInt(Report.GetCurrentColumnValue("So_tin_chi_yeu_cau_CTrDT")) Then
            sThieu = "Tín chỉ tl"
        End If
        ' Only the exact value "X" counts as missing; any other value, including a lowercase x, is
        ' ignored.
        If Report.GetCurrentColumnValue("Thieu_chung_chi_the_chat").ToString = "X" Then
            ' The IIf call adds "; " only when earlier items exist, so credits plus GDTC plus NN1
            ' gives "Tín chỉ tl; GDTC; NN1".
            sThieu = IIf(sThieu <> "", sThieu & "; ", "") & "GDTC"
        End If
        If Report.GetCurrentColumnValue("Thieu_chung_chi_quoc_phong").ToString = "X" Then
            sThieu = IIf(sThieu <> "", sThieu & "; ", "") & "GDQP"
        End If
        If Report.GetCurrentColumnValue("Thieu_chung_chi_tin_hoc").ToString = "X" Then
            sThieu = IIf(sThieu <> "", sThieu & "; ", "") & "Tin học"
        End If
        If Report.GetCurrentColumnValue("Thieu_chung_chi_ngoai_ngu1").ToString = "X" Then
            sThieu = IIf(sThieu <> "", sThieu & "; ", "") & "NN1"
        End If
        If Report.GetCurrentColumnValue("Thieu_chung_chi_ngoai_ngu2").ToString = "X" Then
            sThieu = IIf(sThieu <> "", sThieu & "; ", "") & "NN2"
        End If
        ' The note leaves out the Thieu_tin_chi and Thieu_chung_chi_ngoai_ngu columns, and it is
        ' blank when nothing is missing.
        Ghi_chu.Text = IIf(sThieu <> "", "Thiếu " & sThieu, "")

    End Sub


    Private Sub GroupHeader1_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeader1.BeforePrint

    End Sub


End Class
End Namespace
