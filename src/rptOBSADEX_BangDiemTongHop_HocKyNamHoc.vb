' Builds a DevExpress report with one row per student and score columns generated at run time from
' a subject table. The constructor binds the report to the student table and fills the title and
' signature labels from ReportModel. It then inserts header and data cells after the fixed
' student-code columns: three score cells for each subject, then two overall-average cells. The
' header and data insertion positions advance in step, so every header cell lines up with its data
' cell.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports ESS.ReportObject
Namespace TorvoLor
Public Class rptOBSADEX_BangDiemTongHop_HocKyNamHoc
    Public Sub New(dt As DataTable, dtMonHoc As DataTable, Tieu_de1 As String, Tieu_de2 As String)

        InitializeComponent()

        ' Set first, because every later binding passes Me.DataSource.
        Me.DataSource = dt

        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2


        Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        Me.Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' The counters start at the fixed cells' indices and are incremented before each insert,
        ' so each new cell goes just after the previous one.
        Dim vitri_head_tuvong = Me.headerMa_sv.Index
        Dim vitri_head_socap = Me.headerSoTinChi.Index
        Dim vitri_head_thang_diem = Me.headerThangDiem.Index

        Dim vitri_tuvong = Me.Ma_sv.Index

        ' The summary header width is split into one slot per subject plus one extra slot, and
        ' each slot is split into three score cells; for example, a width of 500 with 4 subjects
        ' gives widthMon 100 and widthDiem about 33.3.
        Dim widthMon As Double = headerTongKet.WidthF / (dtMonHoc.Rows.Count + 1)
        Dim widthDiem As Double = headerTongKet.WidthF / ((dtMonHoc.Rows.Count + 1) * 3)

        For i = 0 To dtMonHoc.Rows.Count - 1
            vitri_head_tuvong = vitri_head_tuvong + 1
            Dim cell1 As New XRTableCell
            cell1.Text = dtMonHoc.Rows(i)("Ten_mon").ToString()
            ' The subject-name and credit rows get one wide cell per subject, while the scale row
            ' gets three narrow cells per subject.
            Me.rowTenMon.InsertCell(cell1, vitri_head_tuvong)
            cell1.WidthF = widthMon

            vitri_head_socap = vitri_head_socap + 1
            Dim cell1_5 As New XRTableCell
            cell1_5.Text = dtMonHoc.Rows(i)("So_hoc_trinh").ToString()
            Me.rowSoTinChi.InsertCell(cell1_5, vitri_head_socap)
            cell1_5.WidthF = widthMon

            vitri_head_thang_diem = vitri_head_thang_diem + 1
            Dim cell1_6 As New XRTableCell
            cell1_6.Text = "Thang 10"
            Me.rowThangDiem.InsertCell(cell1_6, vitri_head_thang_diem)
            cell1_6.WidthF = widthDiem


            vitri_tuvong = vitri_tuvong + 1
            Dim cell2 As New XRTableCell
            ' The column names are built from the subject ID with the prefixes M, MC and MS, so dt
            ' must contain all three for every subject row; the M and MS values show one decimal
            ' place, and MC is unformatted.
            cell2.DataBindings.Add("Text", Me.DataSource, "M" & dtMonHoc.Rows(i)("ID_mon"), "{0:N1}")
            Me.rowData.InsertCell(cell2, vitri_tuvong)
            cell2.WidthF = widthDiem

            vitri_head_thang_diem = vitri_head_thang_diem + 1
            Dim cell7 As New XRTableCell
            cell7.Text = "Điểm chữ"
            Me.rowThangDiem.InsertCell(cell7, vitri_head_thang_diem)
            cell7.WidthF = widthDiem

            vitri_tuvong = vitri_tuvong + 1
            Dim cell2_5 As New XRTableCell
            cell2_5.DataBindings.Add("Text", Me.DataSource, "MC" & dtMonHoc.Rows(i)("ID_mon"))
            Me.rowData.InsertCell(cell2_5, vitri_tuvong)
            cell2_5.WidthF = widthDiem

            vitri_head_thang_diem = vitri_head_thang_diem + 1
            Dim cell8 As New XRTableCell
            cell8.Text = "Điểm số"
            Me.rowThangDiem.InsertCell(cell8, vitri_head_thang_diem)
            cell8.WidthF = widthDiem

            vitri_tuvong = vitri_tuvong + 1
            Dim cell2_6 As New XRTableCell
            cell2_6.DataBindings.Add("Text", Me.DataSource, "MS" & dtMonHoc.Rows(i)("ID_mon"), "{0:N1}")
            Me.rowData.InsertCell(cell2_6, vitri_tuvong)
            cell2_6.WidthF = widthDiem
        Next

        ' After the subject loop, two more header/data pairs add the overall averages TBCHT10 and
        ' TBCHT, which are bound without a format string.
        vitri_head_thang_diem = vitri_head_thang_diem + 1
        Dim cell3_6 As New XRTableCell
        cell3_6.Text = "Thang 10"
        Me.rowThangDiem.InsertCell(cell3_6, vitri_head_thang_diem)
        cell3_6.WidthF = widthDiem

        vitri_tuvong = vitri_tuvong + 1
        Dim cell3_6_2 As New XRTableCell
        cell3_6_2.DataBindings.Add("Text", Me.DataSource, "TBCHT10")
        Me.rowData.InsertCell(cell3_6_2, vitri_tuvong)
        cell3_6_2.WidthF = widthDiem

        vitri_head_thang_diem = vitri_head_thang_diem + 1
        Dim cell3_6_3 As New XRTableCell
        cell3_6_3.Text = "Thang 4"
        Me.rowThangDiem.InsertCell(cell3_6_3, vitri_head_thang_diem)
        cell3_6_3.WidthF = widthDiem

        vitri_tuvong = vitri_tuvong + 1
        Dim cell3_6_3_2 As New XRTableCell
        cell3_6_3_2.DataBindings.Add("Text", Me.DataSource, "TBCHT")
        Me.rowData.InsertCell(cell3_6_3_2, vitri_tuvong)
        cell3_6_3_2.WidthF = widthDiem

        Me.Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")

        ' This sums credits over every subject row; with no subjects, Compute returns DBNull and
        ' the cell shows nothing.
        cellTongSoHocTrinh.Text = dtMonHoc.Compute("SUM(So_hoc_trinh)", "").ToString()

        ' The fixed student columns are bound by name, so dt must also contain these fields.
        Me.Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Me.Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")

    End Sub
End Class
End Namespace
