' Builds a report page whose subject columns are created at run time from a subject table, with
' each grade cell bound to a data-source field named "M" plus that subject's ID_mon. The
' constructor stores the student rows as the data source, keeps the subject table and the per-page
' subject count, then calls Bindings. Bindings adds subject columns under semester header cells
' and then binds the fixed student columns.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBELTAREX_BangDiemTongHopToanKhoa_TrangDau

    Private mSTT_trang As Integer = 0, mSo_mon_1_trang As Integer = 0
    Private mdtMon As DataTable

    Sub New(ByVal dt As DataTable, ByVal dtMon As DataTable, ByVal STT_Trang As Integer, ByVal So_mon_1_trang As Integer, ByVal Tieu_de As String)
        InitializeComponent()
        Me.DataSource = dt
        mdtMon = dtMon
        mSTT_trang = STT_Trang
        mSo_mon_1_trang = So_mon_1_trang

        ' The page index is shown plus one, so index 0 prints as 1.
        lblSTT_trang.Text = STT_Trang + 1
        Me.Tieu_de.Text = Tieu_de

        Bindings()
    End Sub

    Private Sub Bindings()
        ' New cells go in at index 9 and after, in subject order.
        Dim chisoKT As Integer = 9, chiso As Integer = 9
        ' Each subject column gets an equal share of cellKy's width: for example, 300 wide with 6
        ' subjects per page gives 50.
        Dim wMon As Double = cellKy.WidthF / mSo_mon_1_trang

        Dim n As Integer = 0, i As Integer = 0
        ' n is seeded from the first row, so no header is closed at i = 0 and Rows(i - 1) stays in
        ' range.
        If mdtMon.Rows.Count > 0 Then n = mdtMon.Rows(0)("Ky_thu")
        Dim k As Integer = 0
        For i = 0 To mdtMon.Rows.Count - 1
            ' Subjects past the per-page limit are skipped on this page.
            If i < mSo_mon_1_trang Then
                ' When Ky_thu changes, a header is added for the finished group, spanning k
                ' columns: semesters 1, 1, 2 give "Kỳ thứ 1" at 2 × wMon.
                If n <> mdtMon.Rows(i)("Ky_thu") Then
                    Dim cellKT As New XRTableCell
                    cellKT.Text = "Kỳ thứ " & mdtMon.Rows(i - 1)("Ky_thu")
                    rowKyThu.InsertCell(cellKT, chisoKT)
                    cellKT.WidthF = wMon * k
                    chisoKT += 1
                    k = 0
                End If
                k += 1
                n = mdtMon.Rows(i)("Ky_thu")

                ' The page's last subject reuses the existing cells rather than adding new ones,
                ' and cellKy names its group.
                If i = mSo_mon_1_trang - 1 Or i = mdtMon.Rows.Count - 1 Then
                    cellKy.Text = "Kỳ thứ " & mdtMon.Rows(i)("Ky_thu")

                    ' Subjects flagged Khong_tinh_TBCHT are wrapped in extra parentheses.
                    If CBool(mdtMon.Rows(i)("Khong_tinh_TBCHT")) = True Then
                        cellMon.Text = "( " + mdtMon.Rows(i)("Ten_viet_tat").ToString + " (" & mdtMon.Rows(i)("So_hoc_trinh") & ") )"
                    Else
                        cellMon.Text = mdtMon.Rows(i)("Ten_viet_tat").ToString + " (" & mdtMon.Rows(i)("So_hoc_trinh") & ")"
                    End If

                    cellSTT.Text = (i + 1).ToString
                    cellData.DataBindings.Add("Text", DataSource, "M" & mdtMon.Rows(i)("ID_mon"))
                Else

                    Dim cellMonHoc As New XRTableCell
                    If CBool(mdtMon.Rows(i)("Khong_tinh_TBCHT")) = True Then
                        cellMonHoc.Text = "( " + mdtMon.Rows(i)("Ten_viet_tat").ToString + " (" & mdtMon.Rows(i)("So_hoc_trinh") & ") )"
                    Else
                        cellMonHoc.Text = mdtMon.Rows(i)("Ten_viet_tat").ToString + " (" & mdtMon.Rows(i)("So_hoc_trinh") & ")"
                    End If
                    ' Subject names are rotated to read vertically.
                    cellMonHoc.Angle = 90
                    rowTenMon.InsertCell(cellMonHoc, chiso)
                    cellMonHoc.WidthF = wMon

                    Dim cellSTT As New XRTableCell
                    cellSTT.Text = (i + 1).ToString
                    rowSTT.InsertCell(cellSTT, chiso)
                    cellSTT.WidthF = wMon

                    Dim cellData As New XRTableCell
                    cellData.DataBindings.Add("Text", DataSource, "M" & mdtMon.Rows(i)("ID_mon"))
                    XrTableRow2.InsertCell(cellData, chiso)
                    cellData.WidthF = wMon
                End If
                chiso += 1
            End If
        Next

        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The date is shown day/month/year, and the averages below use two decimals.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        So_hoc_trinh_tl.DataBindings.Add("Text", DataSource, "So_hoc_trinh_tl")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCTL", "{0:n2}")
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCTL10", "{0:n2}")
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_loai")
    End Sub
End Class
End Namespace
