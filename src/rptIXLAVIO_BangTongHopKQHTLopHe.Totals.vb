' Keeps running totals for a DevExpress banded report at three levels and writes them, with their
' percentages, into total cells as each cell is about to print. Detail rows feed the counters
' through BeforePrint handlers on the Trung_binh, Yeu and Kem cells, and each handler adds its
' value to the level 1, 2 and 3 counters at once. Level 1 is cleared by GroupHeader1, level 2 by
' GroupHeader3, and level 3 once per document by the report's own BeforePrint, so each level
' restarts only at its own boundary. The T1, T2 and T3 cells read the counters at print time, so
' they show whatever the rows printed before them have added. Separate counters number the detail
' rows, label each GroupHeader3 total, and decide whether GroupFooter1 is shown.
Imports ESSBussines.Controllers.Common
Imports ESSObjects.Models
Imports DevExpress.XtraReports.UI
Imports ESSBussines.Controllers

Namespace TorvoLor
Partial Public Class rptIXLAVIO_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to their BeforePrint events.
    ''' </summary>
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kem As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' The suffix 1, 2 or 3 names the level: 1 spans a GroupHeader1 group, 2 spans a GroupHeader3
    ''' group, and 3 spans the whole document. Tong1, Tong2 and Tong3 are the divisors for the
    ''' percentage cells of their level. As fields, they keep their values between events.
    ''' </summary>
    Dim Tong3, Tong2, Tong1, Tong1Xuat_sac, Tong1Gioi, Tong1Kha, Tong1Trung_binh, Tong1Yeu, Tong1Kem As Integer
    Dim Tong2Xuat_sac, Tong2Gioi, Tong2Kha, Tong2Trung_binh, Tong2Yeu, Tong2Kem As Integer
    Dim Tong3Xuat_sac, Tong3Gioi, Tong3Kha, Tong3Trung_binh, Tong3Yeu, Tong3Kem As Integer

    Private Sub Trung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Trung_binh.BeforePrint
        ' Text that IsNumeric rejects, such as an empty cell, adds nothing. CInt rounds accepted
        ' fractional text to even, so "2.5" adds 2 and "3.5" adds 4.
        If IsNumeric(Trung_binh.Text) Then
            ' The same value goes into all three levels because each row belongs to one group of
            ' every level at once.
            Tong1Trung_binh += CInt(Trung_binh.Text)
            Tong2Trung_binh += CInt(Trung_binh.Text)
            Tong3Trung_binh += CInt(Trung_binh.Text)
        End If
    End Sub

    Private Sub Yeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Yeu.BeforePrint
        If IsNumeric(Yeu.Text) Then
            Tong1Yeu += CInt(Yeu.Text)
            Tong2Yeu += CInt(Yeu.Text)
            Tong3Yeu += CInt(Yeu.Text)
        End If
    End Sub

    Private Sub Kem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Kem.BeforePrint
        If IsNumeric(Kem.Text) Then
            Tong1Kem += CInt(Kem.Text)
            Tong2Kem += CInt(Kem.Text)
            Tong3Kem += CInt(Kem.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs when the document starts building, so a second build of the same report instance, such
    ''' as a preview refresh, starts the grand totals and the subtotal numbering from zero. Levels 1
    ''' and 2 are not cleared here because their group headers clear them before any row of the
    ''' group is counted.
    ''' </summary>
    Private Sub rptIXLAVIO_BangTongHopKQHTLopHe_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Tong3 = 0
        Tong3Xuat_sac = 0
        Tong3Gioi = 0
        Tong3Kha = 0
        Tong3Trung_binh = 0
        Tong3Yeu = 0
        Tong3Kem = 0
        sttGroup3 = 0
    End Sub

    ''' <summary>
    ''' Clears level 1 before the group's first detail row and restarts STTLop, which GroupFooter1
    ''' reads to decide whether to show itself.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Tong1 = 0
        Tong1Xuat_sac = 0
        Tong1Gioi = 0
        Tong1Kha = 0
        Tong1Trung_binh = 0
        Tong1Yeu = 0
        Tong1Kem = 0
        STTLop = 0
        ' Must be set back to True here. GroupFooter1 hides itself for one-row groups, and without
        ' this line one hidden footer would stay hidden for every later group.
        GroupFooter1.Visible = True
    End Sub

    ''' <summary>
    ''' Restarts only the row number shown in STT, so GroupHeader2 groups restart their numbering
    ''' but not their sums.
    ''' </summary>
    Private Sub GroupHeader2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        STT_Detail = 0
    End Sub

    ''' <summary>
    ''' Clears level 2 at the start of each GroupHeader3 group, while levels 1 and 3 keep adding
    ''' across it.
    ''' </summary>
    Private Sub GroupHeader3_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader3.BeforePrint
        Tong2 = 0
        Tong2Xuat_sac = 0
        Tong2Gioi = 0
        Tong2Kha = 0
        Tong2Trung_binh = 0
        Tong2Yeu = 0
        Tong2Kem = 0
        ' The counter is reset only when each document starts, so the Roman numeral on each subtotal
        ' label keeps counting through the whole report: the third GroupHeader3 is labelled III.
        sttGroup3 += 1

    End Sub

    ''' <summary>
    ''' The Integer is implicitly converted to text, so 42 prints as "42". The value reflects only
    ''' the rows processed before this cell prints.
    ''' </summary>
    Private Sub T1So_luong_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1So_luong.BeforePrint
        T1So_luong.Text = Tong1
    End Sub

    Private Sub T2So_luong_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2So_luong.BeforePrint
        T2So_luong.Text = Tong2
    End Sub

    ''' <summary>
    ''' Level 3 is not cleared between groups, so this cell shows the running document total at the
    ''' point where it prints.
    ''' </summary>
    Private Sub T3So_luong_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3So_luong.BeforePrint
        T3So_luong.Text = Tong3
    End Sub

    Private Sub T1Xuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Xuat_sac.BeforePrint
        T1Xuat_sac.Text = Tong1Xuat_sac
    End Sub

    Private Sub T2Xuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Xuat_sac.BeforePrint
        T2Xuat_sac.Text = Tong2Xuat_sac
    End Sub

    Private Sub T3Xuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Xuat_sac.BeforePrint
        T3Xuat_sac.Text = Tong3Xuat_sac
    End Sub

    Private Sub T1Gioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Gioi.BeforePrint
        T1Gioi.Text = Tong1Gioi
    End Sub

    Private Sub T2Gioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Gioi.BeforePrint
        T2Gioi.Text = Tong2Gioi
    End Sub

    Private Sub T3Gioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Gioi.BeforePrint
        T3Gioi.Text = Tong3Gioi
    End Sub

    Private Sub T1Kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Kha.BeforePrint
        T1Kha.Text = Tong1Kha
    End Sub

    Private Sub T2Kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Kha.BeforePrint
        T2Kha.Text = Tong2Kha
    End Sub

    Private Sub T3Kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Kha.BeforePrint
        T3Kha.Text = Tong3Kha
    End Sub

    Private Sub T1Trung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Trung_binh.BeforePrint
        T1Trung_binh.Text = Tong1Trung_binh
    End Sub

    Private Sub T2Trung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Trung_binh.BeforePrint
        T2Trung_binh.Text = Tong2Trung_binh
    End Sub

    Private Sub T3Trung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Trung_binh.BeforePrint
        T3Trung_binh.Text = Tong3Trung_binh
    End Sub

    Private Sub T1Yeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Yeu.BeforePrint
        T1Yeu.Text = Tong1Yeu
    End Sub

    Private Sub T2Yeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Yeu.BeforePrint
        T2Yeu.Text = Tong2Yeu
    End Sub

    Private Sub T3Yeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Yeu.BeforePrint
        T3Yeu.Text = Tong3Yeu
    End Sub

    Private Sub T1Kem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Kem.BeforePrint
        T1Kem.Text = Tong1Kem
    End Sub

    Private Sub T2Kem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Kem.BeforePrint
        T2Kem.Text = Tong2Kem
    End Sub

    Private Sub T3Kem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Kem.BeforePrint
        T3Kem.Text = Tong3Kem
    End Sub

    ''' <summary>
    ''' Gives the share of the level 1 total to one decimal. With Tong1Xuat_sac = 3 and Tong1 = 7,
    ''' 300 / 7 = 42.857…, which rounds to 42.9 and shows as "42.9%". VB's / yields a Double, so the
    ''' quotient is not truncated.
    ''' </summary>
    Private Sub T1TLXuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLXuat_sac.BeforePrint
        If Tong1 > 0 Then
            ' Math.Round without a mode rounds midpoints to even: 49 of 400 gives exactly 12.25,
            ' which becomes 12.2, not 12.3. The decimal separator follows the current culture when
            ' the Double is concatenated.
            T1TLXuat_sac.Text = Math.Round((Tong1Xuat_sac * 100) / Tong1, 1) & "%"
        Else
            ' Reached when the level has no count, because dividing by zero would put NaN or
            ' Infinity into the text. The Double 0.0 concatenates as "0", so the cell reads "0%",
            ' not "0.0%".
            T1TLXuat_sac.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLXuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLXuat_sac.BeforePrint
        If Tong2 > 0 Then
            T2TLXuat_sac.Text = Math.Round((Tong2Xuat_sac * 100) / Tong2, 1) & "%"
        Else
            T2TLXuat_sac.Text = 0.0 & "%"
        End If
    End Sub

    ''' <summary>
    ''' Level 3 rates divide by the document-wide count, so they compare against everything printed
    ''' so far, not against one group.
    ''' </summary>
    Private Sub T3TLXuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLXuat_sac.BeforePrint
        If Tong3 > 0 Then
            T3TLXuat_sac.Text = Math.Round((Tong3Xuat_sac * 100) / Tong3, 1) & "%"
        Else
            T3TLXuat_sac.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLGioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLGioi.BeforePrint
        If Tong1 > 0 Then
            T1TLGioi.Text = Math.Round((Tong1Gioi * 100) / Tong1, 1) & "%"
        Else
            T1TLGioi.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLGioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLGioi.BeforePrint
        If Tong2 > 0 Then
            T2TLGioi.Text = Math.Round((Tong2Gioi * 100) / Tong2, 1) & "%"
        Else
            T2TLGioi.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLGioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLGioi.BeforePrint
        If Tong3 > 0 Then
            T3TLGioi.Text = Math.Round((Tong3Gioi * 100) / Tong3, 1) & "%"
        Else
            T3TLGioi.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLKha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLKha.BeforePrint
        If Tong1 > 0 Then
            T1TLKha.Text = Math.Round((Tong1Kha * 100) / Tong1, 1) & "%"
        Else
            T1TLKha.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLKha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLKha.BeforePrint
        If Tong2 > 0 Then
            T2TLKha.Text = Math.Round((Tong2Kha * 100) / Tong2, 1) & "%"
        Else
            T2TLKha.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLKha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLKha.BeforePrint
        If Tong3 > 0 Then
            T3TLKha.Text = Math.Round((Tong3Kha * 100) / Tong3, 1) & "%"
        Else
            T3TLKha.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLTrung_binh.BeforePrint
        If Tong1 > 0 Then
            T1TLTrung_binh.Text = Math.Round((Tong1Trung_binh * 100) / Tong1, 1) & "%"
        Else
            T1TLTrung_binh.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLTrung_binh.BeforePrint
        If Tong2 > 0 Then
            T2TLTrung_binh.Text = Math.Round((Tong2Trung_binh * 100) / Tong2, 1) & "%"
        Else
            T2TLTrung_binh.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLTrung_binh.BeforePrint
        If Tong3 > 0 Then
            T3TLTrung_binh.Text = Math.Round((Tong3Trung_binh * 100) / Tong3, 1) & "%"
        Else
            T3TLTrung_binh.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLYeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLYeu.BeforePrint
        If Tong1 > 0 Then
            T1TLYeu.Text = Math.Round((Tong1Yeu * 100) / Tong1, 1) & "%"
        Else
            T1TLYeu.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLYeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLYeu.BeforePrint
        If Tong2 > 0 Then
            T2TLYeu.Text = Math.Round((Tong2Yeu * 100) / Tong2, 1) & "%"
        Else
            T2TLYeu.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLYeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLYeu.BeforePrint
        If Tong3 > 0 Then
            T3TLYeu.Text = Math.Round((Tong3Yeu * 100) / Tong3, 1) & "%"
        Else
            T3TLYeu.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLKem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLKem.BeforePrint
        If Tong1 > 0 Then
            T1TLKem.Text = Math.Round((Tong1Kem * 100) / Tong1, 1) & "%"
        Else
            T1TLKem.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLKem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLKem.BeforePrint
        If Tong2 > 0 Then
            T2TLKem.Text = Math.Round((Tong2Kem * 100) / Tong2, 1) & "%"
        Else
            T2TLKem.Text = 0.0 & "%"
        End If
    End Sub

    ''' <summary>
    ''' Each rate is rounded on its own, so the rates of one level need not add to exactly 100%. For
    ''' example, three equal thirds print as 33.3% each, which adds to 99.9%.
    ''' </summary>
    Private Sub T3TLKem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLKem.BeforePrint
        If Tong3 > 0 Then
            T3TLKem.Text = Math.Round((Tong3Kem * 100) / Tong3, 1) & "%"
        Else
            T3TLKem.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub XrTableCell40_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell40.BeforePrint
        ' Reads sttGroup3 after its GroupHeader3 has incremented it, so the value is at least 1
        ' while a group prints. The label keeps that number until the next GroupHeader3 runs.
        XrTableCell40.Text = "Tổng (" & ReportModel.ToRoman(sttGroup3) & ")"
    End Sub
    ''' <summary>
    ''' Runs once per detail row, before the row's cells print, so STT sees the incremented value
    ''' and the first row of a GroupHeader2 group shows 1. STTLop counts the rows since the last
    ''' GroupHeader1 and is not reset by GroupHeader2.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        STTLop += 1
        STT_Detail += 1
    End Sub

    Private Sub GroupFooter1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        ' STTLop is 1 only when exactly one detail row has printed since GroupHeader1. That
        ' group's subtotal would repeat its row, so the footer is hidden. Groups with zero rows or
        ' with two or more rows keep the footer visible.
        If STTLop = 1 Then
            GroupFooter1.Visible = False
        End If
    End Sub
    Private Sub STT_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles STT.BeforePrint
        ' Shows the row number within the current GroupHeader2 group, with the Integer implicitly
        ' converted to text.
        STT.Text = STT_Detail
    End Sub
End Class
End Namespace
