' Builds one continuation page of a faculty-wide score summary, in which each student row from the
' data source gets one score column per subject taken from a slice of the subject table. The
' constructor stores the page settings and then calls Bindings, which works out this page's slice
' of subjects, adds a column for each, groups the columns under term headers and binds the student
' fields. The footer is turned on only on the page that holds the last subject.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBELTAREX_BangDiemTongHopToanKhoa_TrangCuoi
    Dim mSTT_trang As Integer = 0
    Dim mSo_mon_1_trang As Integer = 0
    Dim mSo_mon_trang_dau As Integer = 0
    Dim mdtMon As DataTable
    ''' <summary>
    ''' STT_Trang is the zero-based index among continuation pages, and So_mon_trang_dau is the
    ''' number of subjects already placed on the first page.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal dtMon As DataTable, ByVal STT_Trang As Integer, ByVal So_mon_trang_dau As Integer, _
                   ByVal So_mon_1_trang As Integer, ByVal Tieu_de As String)
        MyBase.New()
        InitializeComponent()
        Me.DataSource = dt
        mdtMon = dtMon
        mSTT_trang = STT_Trang
        mSo_mon_1_trang = So_mon_1_trang
        mSo_mon_trang_dau = So_mon_trang_dau
        lblSTT_trang.Text = STT_Trang + 1
        Me.Tieu_de.Text = Tieu_de

        Ngay_in.Text = ReportModel.Tieu_de_ngay_ki()

        Bindings()
    End Sub

    Private Sub Bindings()
        Dim iColumn As Integer = 4
        Dim iColumnCurrent As Integer = 4
        Dim widthColumnData As Double = cellKy.WidthF / mSo_mon_1_trang
        Dim Ky_thu As Integer = 0
        Dim iKyCount As Integer = 0
        ' For example, with page index 1, 10 subjects per page and 8 on the first page, this page
        ' covers subject rows 18 up to but not including 28.
        Dim i_min As Integer = mSTT_trang * mSo_mon_1_trang + mSo_mon_trang_dau
        Dim i_max As Integer = (mSTT_trang + 1) * mSo_mon_1_trang + mSo_mon_trang_dau
        ' When the slice runs past the table, the fixed width is shared among fewer columns: with
        ' 23 subjects and i_min 18, each column gets a fifth of cellKy's width.
        If i_max > mdtMon.Rows.Count Then widthColumnData = cellKy.WidthF / (mdtMon.Rows.Count - i_min)
        If mdtMon.Rows.Count > i_min Then Ky_thu = mdtMon.Rows(i_min)("Ky_thu")
        For i As Integer = i_min To mdtMon.Rows.Count - 1
            If i < (i_max) Then
                If i = mdtMon.Rows.Count - 1 Then ReportFooter.Visible = True
                ' A change of Ky_thu closes the previous term's group, so a header cell is
                ' inserted for it, spanning one column width for each subject counted in that
                ' group.
                If Ky_thu <> mdtMon.Rows(i)("Ky_thu") Then
                    Dim cellKyCurent As New XRTableCell
                    cellKyCurent.Text = "Kỳ thứ " & mdtMon.Rows(i - 1)("Ky_thu")
                    rowKyThu.InsertCell(cellKyCurent, iColumn)
                    cellKyCurent.WidthF = widthColumnData * iKyCount
                    iColumn = iColumn + 1
                    iKyCount = 0
                End If
                iKyCount = iKyCount + 1
                Ky_thu = mdtMon.Rows(i)("Ky_thu")
                ' The last subject on the page reuses the existing designer cells, and cellKy
                ' receives the header of the term that is still open.
                If i = (i_max - 1) Or i = (mdtMon.Rows.Count - 1) Then
                    cellKy.Text = "Kỳ thứ " & mdtMon.Rows(i)("Ky_thu")
                    ' Subjects flagged Khong_tinh_TBCHT are shown wrapped in parentheses.
                    If mdtMon.Rows(i)("Khong_tinh_TBCHT") Then
                        cellMon.Text = "( " & mdtMon.Rows(i)("Ten_viet_tat").ToString & " (" & mdtMon.Rows(i)("So_hoc_trinh") & ") )"
                    Else
                        cellMon.Text = mdtMon.Rows(i)("Ten_viet_tat").ToString & " (" & mdtMon.Rows(i)("So_hoc_trinh") & ")"
                    End If
                    cellSTT.Text = i + 1
                    ' Scores come from the column named "M" followed by the subject ID and are
                    ' shown with one decimal place.
                    cellData.DataBindings.Add("Text", DataSource, "M" & mdtMon.Rows(i)("ID_mon"), "{0:n1}")
                Else
                    Dim cellMonCurect As New XRTableCell
                    If mdtMon.Rows(i)("Khong_tinh_TBCHT") Then
                        cellMonCurect.Text = "( " & mdtMon.Rows(i)("Ten_viet_tat").ToString & " (" & mdtMon.Rows(i)("So_hoc_trinh") & ") )"
                    Else
                        cellMonCurect.Text = mdtMon.Rows(i)("Ten_viet_tat").ToString & " (" & mdtMon.Rows(i)("So_hoc_trinh") & ")"
                    End If
                    cellMonCurect.Angle = 90
                    rowTenMon.InsertCell(cellMonCurect, iColumnCurrent)
                    cellMonCurect.WidthF = widthColumnData

                    ' This local cellSTT hides the designer field of the same name, which is set
                    ' only in the branch above.
                    Dim cellSTT As New XRTableCell
                    cellSTT.Text = i + 1
                    rowSTT.InsertCell(cellSTT, iColumnCurrent)
                    cellSTT.WidthF = widthColumnData

                    Dim cell As New XRTableCell
                    cell.DataBindings.Add("Text", DataSource, "M" & mdtMon.Rows(i)("ID_mon"), "{0:n1}")
                    Me.XrTableRow2.InsertCell(cell, iColumnCurrent)
                    cell.WidthF = widthColumnData
                End If
                iColumnCurrent = iColumnCurrent + 1
            End If
        Next
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        ' The footer is suppressed once the printing system already has more than one page.
        e.Cancel = Me.PrintingSystem.PageCount > 1
    End Sub
End Class
End Namespace
