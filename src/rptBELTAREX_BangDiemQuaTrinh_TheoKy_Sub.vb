' Prints a DevExpress subreport that lists course grades grouped by academic year and then term,
' with a results line after each term. The constructor can apply a row height from the first
' report row and keeps a table of conduct scores. Call binding after DataSource is set so that the
' cells get their fields. Each detail row adds to credit-weighted sums for the term and for the
' running total. The term's results label turns these sums into averages and then clears the term
' sums.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace TorvoLor
Public Class rptBELTAREX_BangDiemQuaTrinh_TheoKy_Sub
    Dim mHeightRowDiem As Double = 0.0
    Dim mdtDiemRL As DataTable
    Dim So_tin_chi_tl As Double = 0, Tong_diem_tl As Double = 0
    Dim So_tin_chi_ht_ky As Double = 0, So_tin_chi_hoc_lai_ky As Integer = 0, Tong_diem_hoc_ky As Double = 0
    Public Sub New(ByVal dtBaoCao As DataTable, ByVal dtDiemRL As DataTable)
        InitializeComponent()
        If dtBaoCao.Rows.Count > 0 Then
            ' The empty-string test comes first, so the numeric comparison is only reached when
            ' the column holds a value.
            If dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString() <> "" AndAlso dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString()
            End If
        End If
        If mHeightRowDiem > 0 Then
            Me.TableRow_Auto.HeightF = mHeightRowDiem
            Me.Detail.HeightF = mHeightRowDiem
        End If
        mdtDiemRL = dtDiemRL
        ' Groups sort ascending, so the cumulative totals build up term by term, in order.
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Nam_hoc", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("Hoc_ky", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
    End Sub
    Public Sub binding()
        Ky_hieu.DataBindings.Add("Text", DataSource, "Ky_hieu")
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        TBCMH.DataBindings.Add("Text", DataSource, "TBCMH", "{0:n1}")
        Diem_so.DataBindings.Add("Text", DataSource, "Diem_so")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
    End Sub

    Private Sub XrTable2_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrTable2.BeforePrint
        Hoc_ky_nam_hoc.Text = "HỌC KỲ " & Report.GetCurrentColumnValue("Hoc_ky") & " NĂM HỌC " & Report.GetCurrentColumnValue("Nam_hoc")
    End Sub

    Private Sub rptBELTAREX_BangDiemQuaTrinh_TheoKy_Sub_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' Only the cumulative totals reset here, once for each print; the results label clears the
        ' term totals.
        So_tin_chi_tl = 0
        Tong_diem_tl = 0
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As PrintEventArgs) Handles Detail.BeforePrint
        If IsNumeric(Report.GetCurrentColumnValue("So_hoc_trinh")) Then
            So_tin_chi_ht_ky += CDbl(Report.GetCurrentColumnValue("So_hoc_trinh"))
            ' Each row adds score × credits plus 0.00001. For example, a score of 7.5 with 3
            ' credits adds 22.50001.
            Tong_diem_hoc_ky += CDbl(Report.GetCurrentColumnValue("Diem_so")) * CDbl(Report.GetCurrentColumnValue("So_hoc_trinh")) + 0.00001
            ' Rows graded F or F+ count toward the term average but not toward the cumulative
            ' credits or average.
            If Not "F,F+".Split(",").Contains(CStr(Report.GetCurrentColumnValue("Diem_chu"))) Then
                So_tin_chi_tl += CDbl(Report.GetCurrentColumnValue("So_hoc_trinh"))
                Tong_diem_tl += CDbl(Report.GetCurrentColumnValue("Diem_so")) * CDbl(Report.GetCurrentColumnValue("So_hoc_trinh")) + 0.00001
            End If
        End If
    End Sub

    Private Sub Ket_qua_hoc_ky_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ket_qua_hoc_ky.BeforePrint
        If So_tin_chi_ht_ky > 0 Then
            Dim tongdiemRL = 0.0
            ' Finds the conduct score for this term, matching the year as text and the term as a
            ' number. It stays 0 when no row matches or the value is not numeric.
            Dim rows As DataRow() = mdtDiemRL.Select("Hoc_ky=" & Report.GetCurrentColumnValue("Hoc_ky") & " AND Nam_hoc='" & Report.GetCurrentColumnValue("Nam_hoc") & "'")
            If rows.Length > 0 AndAlso IsNumeric(rows(0).Item("Tong_diem")) Then
                tongdiemRL = rows(0).Item("Tong_diem")
            End If
            ' For example, (22.50001 + 16.00001) / 5 credits = 7.700004, which rounds to 7.7.
            Dim Diem_tbc_hoc_ky = Math.Round(Tong_diem_hoc_ky / So_tin_chi_ht_ky + 0.000001, 2, MidpointRounding.AwayFromZero)
            Dim Diem_tbc_tl As Object = ""
            ' The cumulative average stays blank until at least one credit has been passed.
            If So_tin_chi_tl > 0 Then Diem_tbc_tl = Math.Round(Tong_diem_tl / So_tin_chi_tl + 0.000001, 2, MidpointRounding.AwayFromZero)
            Ket_qua_hoc_ky.Text = String.Format("Kết quả: Khối lượng học tập: {0} TC, học lại: {1} TC; Điểm TBC: {2}; Số TC tích lũy từ đầu khóa: {3}; điểm TBCTL: {4}; điểm rèn luyện: {5}", So_tin_chi_ht_ky, So_tin_chi_hoc_lai_ky, Diem_tbc_hoc_ky, So_tin_chi_tl, Diem_tbc_tl, tongdiemRL)
        Else
            Ket_qua_hoc_ky.Text = "Kết quả: Khối lượng học tập:  TC, học lại:  TC; Điểm TBC: ; Số TC tích lũy từ đầu khóa: ; điểm TBCTL: ; điểm rèn luyện: "
        End If
        ' These are cleared after the label is written, so the next term's rows start from zero.
        So_tin_chi_ht_ky = 0
        Tong_diem_hoc_ky = 0
        So_tin_chi_hoc_lai_ky = 0
    End Sub
End Class
End Namespace
