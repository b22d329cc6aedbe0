' Builds a DevExpress report that lists study statistics for each major, with per-major subtotals
' and grand totals. The constructor sets the data table and title, then binds detail cells and
' groups rows by major ID. Each detail cell's BeforePrint handler adds its numeric text to two
' running totals: one for the current group and one for the whole report. The group-header and
' report BeforePrint handlers reset those totals. The footer cells then print the sums, and they
' compute the rates from them.
Namespace TorvoLor
Public Class rptPriteLix_ThongKe_SoLuotHoc_TheoNganh
    ''' <summary>
    ''' Per-major subtotals. The group-header handler clears them at each new major, and the
    ''' detail-cell handlers add to them. The T-prefixed footer cells read them, so they only hold
    ''' the current group's rows.
    ''' </summary>
    Dim Group_Tong_sv As Integer = 0, Group_So_mon_hoc As Integer = 0, Group_So_luot_hoc As Integer = 0, Group_So_luot_thi_lai As Integer = 0, Group_Ty_le_thi_lai As Double = 0, Group_So_luot_hoc_lai As Integer = 0, Group_Ty_le_hoc_lai As Double = 0
    ''' <summary>
    ''' These grand totals are reset only when each document starts. They sum every detail row in
    ''' the report.
    ''' </summary>
    Dim Tong_Tong_sv As Integer = 0, Tong_So_mon_hoc As Integer = 0, Tong_So_luot_hoc As Integer = 0, Tong_So_luot_thi_lai As Integer = 0, Tong_Ty_le_thi_lai As Double = 0, Tong_So_luot_hoc_lai As Integer = 0, Tong_Ty_le_hoc_lai As Double = 0
    ''' <summary>
    ''' A positive cohort value hides the per-major footer band. With zero or a negative value, the
    ''' subtotals still print. Binding must run after DataSource is set, because it binds each cell
    ''' to Me.DataSource.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de_HKNH As String, ByVal Khoa_hoc As Integer)
        InitializeComponent()
        Me.DataSource = dt
        Me.Tieu_de_HKNH.Text = Tieu_de_HKNH
        If Khoa_hoc > 0 Then
            Me.GroupFooter1.Visible = False
        End If
        Binding()
    End Sub

    Private Sub Binding()
        ' Each change in ID_nganh starts a new group. That fires GroupHeader1's BeforePrint, which
        ' resets the Group_ subtotals before that major's rows accumulate.
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("ID_nganh"))
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        So_mon_hoc.DataBindings.Add("Text", Me.DataSource, "So_mon_hoc")
        So_luot_hoc.DataBindings.Add("Text", Me.DataSource, "So_luot_hoc")
        So_luot_thi_lai.DataBindings.Add("Text", Me.DataSource, "So_luot_thi_lai")
        Ty_le_thi_lai.DataBindings.Add("Text", Me.DataSource, "Ty_le_thi_lai")
        So_luot_hoc_lai.DataBindings.Add("Text", Me.DataSource, "So_luot_hoc_lai")
        Ty_le_hoc_lai.DataBindings.Add("Text", Me.DataSource, "Ty_le_hoc_lai")
    End Sub

    ''' <summary>
    ''' Clearing the grand totals when the document starts means a second render of the same report
    ''' starts from zero again. Without this reset, the totals from the first render would be added
    ''' again.
    ''' </summary>
    Private Sub rptPriteLix_ThongKe_SoLuotHoc_TheoNganh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Tong_Tong_sv = 0
        Tong_So_mon_hoc = 0
        Tong_So_luot_hoc = 0
        Tong_So_luot_thi_lai = 0
        Tong_So_luot_hoc_lai = 0
    End Sub

    ''' <summary>
    ''' This runs before any detail row of the group is printed, so each major's subtotals start
    ''' from zero and do not carry over from the previous major.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Group_Tong_sv = 0
        Group_So_mon_hoc = 0
        Group_So_luot_hoc = 0
        Group_So_luot_thi_lai = 0
        Group_Ty_le_thi_lai = 0
        Group_So_luot_hoc_lai = 0
        Group_Ty_le_hoc_lai = 0
    End Sub
    ''' <summary>
    ''' Footer cells like this one copy the subtotal into their text. They depend on every detail
    ''' row of the group having printed first, so that the sums are complete.
    ''' </summary>
    Private Sub TTong_sv_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TTong_sv.BeforePrint
        TTong_sv.Text = Group_Tong_sv
    End Sub

    Private Sub TSo_mon_hoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TSo_mon_hoc.BeforePrint
        TSo_mon_hoc.Text = Group_So_mon_hoc
    End Sub

    Private Sub TSo_luot_hoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TSo_luot_hoc.BeforePrint
        TSo_luot_hoc.Text = Group_So_luot_hoc
    End Sub

    Private Sub TSo_luot_thi_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TSo_luot_thi_lai.BeforePrint
        TSo_luot_thi_lai.Text = Group_So_luot_thi_lai
    End Sub

    ''' <summary>
    ''' The rate is retakes per 100 enrolments, rounded to 2 places. For example, 37 of 450 gives
    ''' 3700 / 450 = 8.2222, shown as 8.22. With no enrolments, the cell prints 0 (not the rate of
    ''' the previous major).
    ''' </summary>
    Private Sub TTy_le_thi_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TTy_le_thi_lai.BeforePrint
        If Group_So_luot_hoc > 0 Then
            TTy_le_thi_lai.Text = Math.Round((Group_So_luot_thi_lai * 100) / Group_So_luot_hoc, 2)
        Else
            TTy_le_thi_lai.Text = 0
        End If
    End Sub

    Private Sub TSo_luot_hoc_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TSo_luot_hoc_lai.BeforePrint
        TSo_luot_hoc_lai.Text = Group_So_luot_hoc_lai
    End Sub

    ''' <summary>
    ''' The rate is repeats per 100 enrolments, rounded to 2 places. It is 0 when the major has no
    ''' enrolments.
    ''' </summary>
    Private Sub TTy_le_hoc_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TTy_le_hoc_lai.BeforePrint
        If Group_So_luot_hoc > 0 Then
            TTy_le_hoc_lai.Text = Math.Round((Group_So_luot_hoc_lai * 100) / Group_So_luot_hoc, 2)
        Else
            TTy_le_hoc_lai.Text = 0
        End If
    End Sub

    Private Sub ZTong_sv_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZTong_sv.BeforePrint
        ZTong_sv.Text = Tong_Tong_sv
    End Sub

    Private Sub ZSo_mon_hoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZSo_mon_hoc.BeforePrint
        ZSo_mon_hoc.Text = Tong_So_mon_hoc
    End Sub

    Private Sub ZSo_luot_hoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZSo_luot_hoc.BeforePrint
        ZSo_luot_hoc.Text = Tong_So_luot_hoc
    End Sub

    Private Sub ZSo_luot_thi_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZSo_luot_thi_lai.BeforePrint
        ZSo_luot_thi_lai.Text = Tong_So_luot_thi_lai
    End Sub

    ''' <summary>
    ''' The grand retake rate uses the same formula as the group rate. For example, 120 retakes over
    ''' 3000 enrolments gives 12000 / 3000 = 4. When there are no enrolments at all, no text is
    ''' assigned, and the cell keeps whatever text it already had.
    ''' </summary>
    Private Sub ZTy_le_thi_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZTy_le_thi_lai.BeforePrint
        If Tong_So_luot_hoc > 0 Then
            ZTy_le_thi_lai.Text = Math.Round((Tong_So_luot_thi_lai * 100) / Tong_So_luot_hoc, 2)
        End If
    End Sub

    Private Sub zSo_luot_hoc_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZSo_luot_hoc_lai.BeforePrint
        ZSo_luot_hoc_lai.Text = Tong_So_luot_hoc_lai
    End Sub

    ''' <summary>
    ''' Same as the grand retake rate, but with repeat enrolments in the numerator. When the total
    ''' enrolment count is zero, the cell's text is left unchanged.
    ''' </summary>
    Private Sub ZTy_le_hoc_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ZTy_le_hoc_lai.BeforePrint
        If Tong_So_luot_hoc > 0 Then
            ZTy_le_hoc_lai.Text = Math.Round((Tong_So_luot_hoc_lai * 100) / Tong_So_luot_hoc, 2)
        End If
    End Sub

    ''' <summary>
    ''' The detail-cell handlers all follow this pattern. When the bound text is numeric, it is
    ''' implicitly converted and added to both the group total and the grand total. Blank or
    ''' non-numeric text is skipped, so it counts as nothing.
    ''' </summary>
    Private Sub Tong_sv_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tong_sv.BeforePrint
        If IsNumeric(Tong_sv.Text) Then
            Group_Tong_sv += Tong_sv.Text
            Tong_Tong_sv += Tong_sv.Text
        End If
    End Sub

    Private Sub So_mon_hoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_mon_hoc.BeforePrint
        If IsNumeric(So_mon_hoc.Text) Then
            Group_So_mon_hoc += So_mon_hoc.Text
            Tong_So_mon_hoc += So_mon_hoc.Text
        End If
    End Sub

    Private Sub So_luot_thi_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_luot_thi_lai.BeforePrint
        If IsNumeric(So_luot_thi_lai.Text) Then
            Group_So_luot_thi_lai += So_luot_thi_lai.Text
            Tong_So_luot_thi_lai += So_luot_thi_lai.Text
        End If
    End Sub

    ''' <summary>
    ''' This enrolment sum is the denominator for both rate columns, at group level and at report
    ''' level. If it stays 0, the rate cells do not divide.
    ''' </summary>
    Private Sub So_luot_hoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_luot_hoc.BeforePrint
        If IsNumeric(So_luot_hoc.Text) Then
            Group_So_luot_hoc += So_luot_hoc.Text
            Tong_So_luot_hoc += So_luot_hoc.Text
        End If
    End Sub

    Private Sub So_luot_hoc_lai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_luot_hoc_lai.BeforePrint
        If IsNumeric(So_luot_hoc_lai.Text) Then
            Group_So_luot_hoc_lai += So_luot_hoc_lai.Text
            Tong_So_luot_hoc_lai += So_luot_hoc_lai.Text
        End If
    End Sub
End Class
End Namespace
