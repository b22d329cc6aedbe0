' Builds a class grade report. The constructor fills the signature and title labels from
' ReportModel and the two title arguments. It then adds one header cell and one detail cell per
' subject row and sets the per-student score table as the data source. Binding then ties the fixed
' cells and each added subject cell to data columns. The subject table is kept in a field so that
' Binding and both subreport handlers can reuse it, and the two handlers split the subjects by
' STT.
Imports TorvoLor

Namespace TorvoLor
Public Class rptBangDiemHocPhan_Lop
    Dim _dtMonHoc As DataTable
    Dim isThang10 As Boolean
    Sub New(ByVal dtDiemTH As DataTable, ByVal dtMonhoc As DataTable _
            , ByVal Thang_10 As Boolean _
            , ByVal Tieu_de1 As String _
            , ByVal Tieu_de2 As String)
        InitializeComponent()

        '================================= Khai bao cac truong ky ======================================='
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_nguoi_ky3.Text = ReportModel.Tieu_de_nguoi_ki3
        Hocky_Namhoc.Text = Tieu_de1
        Ten_lop.Text = Tieu_de2
        '================================= Khai bao cac truong du lieu ======================================='

        _dtMonHoc = dtMonhoc
        ' Tao du lieu chi tiết mon hoc
        Dim widthTotal As Single = headerDTB.WidthF
        ' The DTB header width is divided into n+1 equal shares. For example, a 120-wide header
        ' with 3 subjects gives each new cell a width of 30.
        Dim countColumn As Integer = _dtMonHoc.Rows.Count + 1
        For i = 0 To _dtMonHoc.Rows.Count - 1
            Dim cellHeader As New DevExpress.XtraReports.UI.XRTableCell
            ' Header cells start at index 4 and detail cells at index 5. Each later subject goes
            ' one position further right.
            Me.XrTableRow1.InsertCell(cellHeader, 4 + i)
            cellHeader.Text = _dtMonHoc.Rows(i)("STT")
            cellHeader.WidthF = widthTotal / countColumn

            Dim cellDetail As New DevExpress.XtraReports.UI.XRTableCell
            Me.XrTableRow2.InsertCell(cellDetail, 5 + i)
            ' The name uses the same M+ID_mon form as the data column, but Binding finds the cell
            ' by its position, not by this name.
            cellDetail.Name = "M" & _dtMonHoc.Rows(i)("ID_mon")
            cellDetail.WidthF = widthTotal / countColumn
        Next

        ' Datasource
        Me.DataSource = dtDiemTH
        ' This must be set before Binding runs, since Binding reads it to choose the total column.
        isThang10 = Thang_10
        ' Binding
        Binding()
    End Sub
    Private Sub Binding()
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        HoDem.DataBindings.Add("Text", Me.DataSource, "Ho_Dem")
        Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        ' The birth date is shown as day/month/year.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

        DTB.DataBindings.Add("Text", Me.DataSource, "TBCHT10")
        DTBTL.DataBindings.Add("Text", Me.DataSource, "TBCTL10")
        TB4.DataBindings.Add("Text", Me.DataSource, "TBCHT")
        TBTL4.DataBindings.Add("Text", Me.DataSource, "TBCTL")

        TCTL.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_tl")
        TCHK.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
        DTBHB.DataBindings.Add("Text", Me.DataSource, "TBCHB")
        Phan_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")

        Tong_Diem.DataBindings.Add("Text", Me.DataSource, "Tong_Diem")
        '''''''''''''''''''''''''''
        ' Mon hoc
        If isThang10 Then
            Tong_Diem.DataBindings.Add("Text", Me.DataSource, "Tong_Diem10")
            For i = 0 To _dtMonHoc.Rows.Count - 1
                ' Each subject binds to a column named M plus its ID_mon, so dtDiemTH needs one
                ' such column per subject row.
                Dim row_text As String = "M" & _dtMonHoc.Rows(i)("ID_mon").ToString
                Dim cel As New DevExpress.XtraReports.UI.XRTableCell
                ' This starts at the cell just before DTB and steps back n-1-i more cells. With
                ' n=3 and DTB at 8, i=0 walks 7→6→5 and i=2 stays at 7. That reaches the i-th
                ' inserted detail cell when those cells sit directly before DTB.
                cel = DTB.PreviousCell
                For k As Integer = 0 To _dtMonHoc.Rows.Count - 2 - i
                    Dim cel1 As DevExpress.XtraReports.UI.XRTableCell
                    cel1 = cel.PreviousCell
                    cel = cel1
                Next
                cel.DataBindings.Add("Text", Me.DataSource, row_text)
            Next
        Else
            ' This uses the same positional walk as the other branch and differs only in the total
            ' column bound.
            Tong_Diem.DataBindings.Add("Text", Me.DataSource, "Tong_Diem4")
            For i = 0 To _dtMonHoc.Rows.Count - 1
                Dim row_text As String = "M" & _dtMonHoc.Rows(i)("ID_mon").ToString

                Dim cel As New DevExpress.XtraReports.UI.XRTableCell

                cel = DTB.PreviousCell
                For k As Integer = 0 To _dtMonHoc.Rows.Count - 2 - i
                    Dim cel1 As DevExpress.XtraReports.UI.XRTableCell
                    cel1 = cel.PreviousCell
                    cel = cel1
                Next
                cel.DataBindings.Add("Text", Me.DataSource, row_text)
            Next
        End If
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) _
	Handles XrSubreport1.BeforePrint
        Dim sub_report As New rptBangDiemHocPhan_Lop_sub()
        XrSubreport1.ReportSource = sub_report
        ' CInt rounds halves to even. For 5 subjects the split point is 2, so STT 1–2 go here and
        ' 3–5 go to the second subreport. For 7 subjects it is 4.
        Dim numberColumn As Integer = CInt(_dtMonHoc.Rows.Count / 2)
        Dim dt As DataView
        ' The filter is applied to a copy, so _dtMonHoc's own default view stays unfiltered.
        dt = _dtMonHoc.Copy.DefaultView
        dt.RowFilter = "STT <= " & numberColumn

        sub_report.DataSource = dt
        sub_report.Binding()
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) _
	Handles XrSubreport2.BeforePrint
        Dim sub_report As New rptBangDiemHocPhan_Lop_sub()
        XrSubreport2.ReportSource = sub_report
        Dim numberColumn As Integer = CInt(_dtMonHoc.Rows.Count / 2)
        Dim dt As DataView
        dt = _dtMonHoc.Copy.DefaultView
        ' This filter is the complement of the first subreport's filter, so each subject with STT
        ' numbered 1 to n appears in exactly one subreport.
        dt.RowFilter = "STT > " & numberColumn

        sub_report.DataSource = dt
        sub_report.Binding()
    End Sub
End Class
End Namespace
