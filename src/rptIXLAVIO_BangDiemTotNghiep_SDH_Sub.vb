Namespace TorvoLor
''' <summary>
''' The course list of the postgraduate transcript: one line per row of dt (columns Ky_thu, Ten_mon,
''' So_tin_chi, TBCMH_CaoNhat, DiemChu_CaoNhat, DiemSo_CaoNhat), numbered in order.
''' </summary>
Public Class rptIXLAVIO_BangDiemTotNghiep_SDH_Sub
    ''' <param name="HeightRow">Zero or less keeps the designer row height.</param>
    Public Sub New(ByVal dt As DataTable, ByVal HeightRow As Double)
        InitializeComponent()
        Me.DataSource = dt
        Me.Ky_thu.DataBindings.Add("Text", Me.DataSource, "Ky_thu")
        Me.Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        Me.So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        Me.TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:n1}")
        Me.DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
        Me.DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat")
        If HeightRow > 0 Then
            Me.TableRowDiem.HeightF = HeightRow
            Me.Detail.HeightF = HeightRow
        End If
    End Sub

    Private Sub Ky_thu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ky_thu.BeforePrint
        ' The semester prints as a Roman numeral, once for its run of courses (Merge).
        If IsNumeric(Ky_thu.Text) Then Ky_thu.Text = ReportModel.ToRoman(CInt(Ky_thu.Text))
    End Sub
End Class
End Namespace
