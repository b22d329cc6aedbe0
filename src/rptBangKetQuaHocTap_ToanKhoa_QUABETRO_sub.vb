' Lays out subject results two per row (number, subject name, credits, 10-point and 4-point
' averages, letter grade) in a DevExpress report. The constructor can fix the row height from the
' first data row. binding attaches fields from the DataSource present at call time and records the
' expected row count. Detail_BeforePrint counts printed rows so the last one drops its horizontal
' lines and closes the table with a bottom border.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports ESS.Utils
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Utils.Drawing
Imports ESS.Data.Core

Namespace TorvoLor
Public Class rptBangKetQuaHocTap_ToanKhoa_QUABETRO_sub

    Dim Rowcount As Integer = 0
    Dim Index As Integer = 0
    Dim mHeightRowDiem As Double = 0
    Public Sub New(ByVal dtBaoCao As DataTable)
        InitializeComponent()

        If dtBaoCao.Rows.Count > 0 Then
            ' The value must be non-empty and positive; the comparison relies on late-bound
            ' conversion of the field to a number.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If

        ' Zero means no height was supplied, so the designer heights stay.
        If mHeightRowDiem > 0 Then
            TableRow_Auto.HeightF = mHeightRowDiem
            Detail.HeightF = mHeightRowDiem
        End If
    End Sub

    Public Sub binding(ByVal Count As Integer)
        So_thu_tu1.DataBindings.Add("Text", Me.DataSource, "STT1")
        Ten_mon1.DataBindings.Add("Text", Me.DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh1")
        Diem101.DataBindings.Add("Text", Me.DataSource, "TBCMH1", "{0:n1}")
        Diem41.DataBindings.Add("Text", Me.DataSource, "TBCMH41", "{0:n1}")
        DiemChu1.DataBindings.Add("Text", Me.DataSource, "Diem_chu1")

        So_thu_tu2.DataBindings.Add("Text", Me.DataSource, "STT2")
        Ten_mon2.DataBindings.Add("Text", Me.DataSource, "Ten_mon2")
        So_hoc_trinh2.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh2")
        Diem102.DataBindings.Add("Text", Me.DataSource, "TBCMH2", "{0:n1}")
        Diem42.DataBindings.Add("Text", Me.DataSource, "TBCMH42", "{0:n1}")
        DiemChu2.DataBindings.Add("Text", Me.DataSource, "Diem_chu2")

        ' Count should equal the number of detail rows, because Detail_BeforePrint compares its
        ' running Index against it.
        Rowcount = Count
    End Sub

  
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        'dong cuoi phia duoi ở phần bảng đã bị bỏ dòng horline disable
        Try
            Index += 1
            ' With Count 5, only the fifth printed row hides the lines and gets the closing
            ' border.
            If (Rowcount = Index) Then
                XrLine1.Visible = False
                XrLine2.Visible = False
                ' The flags are distinct bits, so adding them gives the same result as combining
                ' them with Or.
                XrTable7.Borders = BorderSide.Left + BorderSide.Bottom + BorderSide.Right
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' These handlers are empty; line visibility is set only in Detail_BeforePrint.
    ''' </summary>
    Private Sub XrLine2_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLine2.BeforePrint
    End Sub
    Private Sub XrLine1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLine1.BeforePrint
    End Sub
End Class
End Namespace
