Namespace TorvoLor
''' <summary>
''' The English course list of the degree appendix: one line per row of dt (columns Ky_thu, Ten_tieng_anh,
''' So_tin_chi, TBCMH_CaoNhat, DiemChu_CaoNhat, DiemSo_CaoNhat), numbered in order.
''' </summary>
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_ENG_Sub
    ''' <param name="isTinChi">Every caller passes True; the list does not depend on it.</param>
    ''' <param name="HeightRow">Zero or less keeps the designer row height.</param>
    Public Sub New(ByVal dt As DataTable, ByVal isTinChi As Boolean, ByVal HeightRow As Double)
        InitializeComponent()
        Me.DataSource = dt
        Me.Ky_thu.DataBindings.Add("Text", Me.DataSource, "Ky_thu")
        Me.Ten_tieng_anh.DataBindings.Add("Text", Me.DataSource, "Ten_tieng_anh")
        Me.So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        Me.TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:n2}")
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
