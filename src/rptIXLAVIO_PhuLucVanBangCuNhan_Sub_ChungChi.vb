' A DevExpress sub-report that prints certificate rows from a DataTable in English or Vietnamese.
' The constructor binds the table and sets the language flag. The Detail band's BeforePrint
' handler then reads the current row's columns and fills the certificate and rank labels.
Imports ESS.Data.Core
Imports ESS.Data
Imports ESS.Data.Utils
Imports ESS.Data.Pattern
Imports ESS.Data.OrgStructure
Imports ESS.Data.ProfileBusiness
Imports ESS.Utilities
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi
    ''' <summary>
    ''' Language flag, set only in the constructor; it picks the header text and which columns each
    ''' row reads.
    ''' </summary>
    Dim _isTiengAnh As Boolean = False

    Public Sub New(ByVal dt As DataTable, Optional ByVal isTiengAnh As Boolean = False)
        InitializeComponent()
        Me.DataSource = dt
        _isTiengAnh = isTiengAnh

        If _isTiengAnh Then
            lblTieu_de.Text = "* Required subject:"
        Else
            lblTieu_de.Text = "* Môn điều kiện:"
            ' Only the Vietnamese branch narrows this label; English keeps its designer width.
            Ten_chung_chi.WidthF = 290

        End If
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim dt As DataTable = Me.DataSource

        ' Column reads run only when the bound table has rows.
        If dt.Rows.Count > 0 Then
            Dim isLayTinChi = CBool(Me.Report.GetCurrentColumnValue("isLayTinChi"))
            ' The value is padded with D2 and parsed back, so the padding is lost: 5 gives "05",
            ' then 5.
            Dim SoTin_SoTiet_Str = CInt(Me.Report.GetCurrentColumnValue("SoTin_SoTiet")).ToString("D2")
            Dim SoTin_SoTiet = CInt(SoTin_SoTiet_Str)
            Dim chuoi_Tin_Tiet As String = ""
            If _isTiengAnh Then
                Dim Name As String = Me.Report.GetCurrentColumnValue("Loai_chung_chi_en").ToString()
                If isLayTinChi Then
                    ' With 3 credits this yields "- Name (3 credit hours)".
                    chuoi_Tin_Tiet = " (" & SoTin_SoTiet & " credit hours)"
                Else
                    chuoi_Tin_Tiet = " (" & SoTin_SoTiet & " period)"
                End If
                Xep_loai.Text = "Rank: " & Me.Report.GetCurrentColumnValue("Xep_hang_en").ToString()

                Ten_chung_chi.Text = "- " + Name + chuoi_Tin_Tiet
            Else
                Dim Name As String = Me.Report.GetCurrentColumnValue("Loai_chung_chi").ToString()
                If isLayTinChi Then
                    chuoi_Tin_Tiet = " (" & SoTin_SoTiet & " tín chỉ)"
                Else
                    chuoi_Tin_Tiet = " (" & SoTin_SoTiet & " tiết)"
                End If
                Xep_loai.Text = "Xếp loại: " & Me.Report.GetCurrentColumnValue("Xep_hang").ToString()

                Ten_chung_chi.Text = "- " + Name + chuoi_Tin_Tiet
            End If
        End If

    End Sub
End Class
End Namespace
