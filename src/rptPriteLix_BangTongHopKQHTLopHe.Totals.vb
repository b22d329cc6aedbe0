' Fills the percentage and numbering cells of a report as it prints, working from running counters
' held in the class fields. Each T1, T2 and T3 percentage handler divides one category count by
' the matching total (Tong1, Tong2 or Tong3) and shows the result to one decimal place. The Detail
' band's handler advances the row counters that the STT cell displays and that GroupFooter1 checks
' to decide whether to hide itself. Every handler reads the fields at print time, so the counts
' must already hold the right values when each cell prints.
Namespace TorvoLor
Partial Public Class rptPriteLix_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents T3TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLTrung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLKem As DevExpress.XtraReports.UI.XRTableCell

    Dim sttGroup3 As Int32
    ''' <summary>
    ''' Denominators for the three sets of percentage cells; when one is zero, its cells print 0%
    ''' instead of dividing.
    ''' </summary>
    Dim Tong3, Tong2, Tong1 As Int32
    ''' <summary>
    ''' Numerators for the T1 cells, one count per category, each divided by Tong1; the T2 and T3
    ''' fields below pair with Tong2 and Tong3 the same way.
    ''' </summary>
    Dim Tong1Xuat_sac, Tong1Gioi, Tong1Kha, Tong1Trung_binh_kha, Tong1Trung_binh, Tong1Yeu, Tong1Kem As Int32
    Dim Tong2Xuat_sac, Tong2Gioi, Tong2Kha, Tong2Trung_binh_kha, Tong2Trung_binh, Tong2Yeu, Tong2Kem As Int32
    Dim Tong3Xuat_sac, Tong3Gioi, Tong3Kha, Tong3Trung_binh_kha, Tong3Trung_binh, Tong3Yeu, Tong3Kem As Int32
    ''' <summary>
    ''' Both counters start at zero, and this code only ever adds one to them per detail row.
    ''' </summary>
    Dim STTLop As Int32
    Dim STT_Detail As Int32


    ''' <summary>
    ''' The count times 100 is Int32 arithmetic, then VB's / operator gives a Double. For example, 7
    ''' of 30 gives 700 / 30 = 23.333..., which rounds to 23.3 and shows as 23.3%. Math.Round with
    ''' no mode rounds a midpoint to even.
    ''' </summary>
    Private Sub T3TLKha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLKha.BeforePrint
        If Tong3 > 0 Then
            T3TLKha.Text = Math.Round(Tong3Kha * 100 / Tong3, 1) & "%"
        Else
            ' The Double 0.0 converts to the string "0", so an empty total shows 0% rather than
            ' 0.0%.
            T3TLKha.Text = 0.0 & "%"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guarded formula as the Kha cell, with the T1 count over Tong1.
    ''' </summary>
    Private Sub T1TLTrung_binh_kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLTrung_binh_kha.BeforePrint
        If Tong1 > 0 Then
            T1TLTrung_binh_kha.Text = Math.Round(Tong1Trung_binh_kha * 100 / Tong1, 1) & "%"
        Else
            T1TLTrung_binh_kha.Text = 0.0 & "%"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same formula with Tong2; a zero Tong2 prints 0%.
    ''' </summary>
    Private Sub T2TLTrung_binh_kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLTrung_binh_kha.BeforePrint
        If Tong2 > 0 Then
            T2TLTrung_binh_kha.Text = Math.Round(Tong2Trung_binh_kha * 100 / Tong2, 1) & "%"
        Else
            T2TLTrung_binh_kha.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLTrung_binh_kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLTrung_binh_kha.BeforePrint
        If Tong3 > 0 Then
            T3TLTrung_binh_kha.Text = Math.Round(Tong3Trung_binh_kha * 100 / Tong3, 1) & "%"
        Else
            T3TLTrung_binh_kha.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLTrung_binh.BeforePrint
        If Tong1 > 0 Then
            T1TLTrung_binh.Text = Math.Round(Tong1Trung_binh * 100 / Tong1, 1) & "%"
        Else
            T1TLTrung_binh.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLTrung_binh.BeforePrint
        If Tong2 > 0 Then
            T2TLTrung_binh.Text = Math.Round(Tong2Trung_binh * 100 / Tong2, 1) & "%"
        Else
            T2TLTrung_binh.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLTrung_binh.BeforePrint
        If Tong3 > 0 Then
            T3TLTrung_binh.Text = Math.Round(Tong3Trung_binh * 100 / Tong3, 1) & "%"
        Else
            T3TLTrung_binh.Text = 0.0 & "%"
        End If
    End Sub

    ''' <summary>
    ''' For example, 3 of 40 gives 300 / 40 = 7.5, shown as 7.5%.
    ''' </summary>
    Private Sub T1TLYeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLYeu.BeforePrint
        If Tong1 > 0 Then
            T1TLYeu.Text = Math.Round(Tong1Yeu * 100 / Tong1, 1) & "%"
        Else
            T1TLYeu.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLYeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLYeu.BeforePrint
        If Tong2 > 0 Then
            T2TLYeu.Text = Math.Round(Tong2Yeu * 100 / Tong2, 1) & "%"
        Else
            T2TLYeu.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLYeu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLYeu.BeforePrint
        If Tong3 > 0 Then
            T3TLYeu.Text = Math.Round(Tong3Yeu * 100 / Tong3, 1) & "%"
        Else
            T3TLYeu.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T1TLKem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLKem.BeforePrint
        If Tong1 > 0 Then
            T1TLKem.Text = Math.Round(Tong1Kem * 100 / Tong1, 1) & "%"
        Else
            T1TLKem.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T2TLKem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLKem.BeforePrint
        If Tong2 > 0 Then
            T2TLKem.Text = Math.Round(Tong2Kem * 100 / Tong2, 1) & "%"
        Else
            T2TLKem.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub T3TLKem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLKem.BeforePrint
        If Tong3 > 0 Then
            T3TLKem.Text = Math.Round(Tong3Kem * 100 / Tong3, 1) & "%"
        Else
            T3TLKem.Text = 0.0 & "%"
        End If
    End Sub

    Private Sub XrTableCell40_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell40.BeforePrint
        ' The Roman numeral comes from sttGroup3, which GroupHeader3_BeforePrint advances.
        XrTableCell40.Text = "Tổng (" + ReportModel.ToRoman(sttGroup3) + ")"
    End Sub

    ''' <summary>
    ''' Runs once per detail row, so the class-row counter and the printed row number always advance
    ''' together.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        STTLop += 1
        STT_Detail += 1
    End Sub

    ''' <summary>
    ''' Hides the footer only when exactly one detail row has been counted at the moment the footer
    ''' prints.
    ''' </summary>
    Private Sub GroupFooter1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        If STTLop = 1 Then
            GroupFooter1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The integer is assigned to Text through implicit conversion, so after five detail rows the
    ''' cell shows 5.
    ''' </summary>
    Private Sub STT_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles STT.BeforePrint
        STT.Text = STT_Detail
    End Sub
End Class
End Namespace
