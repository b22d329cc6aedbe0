' Builds a DevExpress report that lists courses with their credit counts from the given table,
' switching captions and the course-name column between Vietnamese and English. The same table
' feeds the row bindings and the student header line.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_PCQ_MonMien
    Sub New(dt As DataTable, dtBaoCao As DataTable, isTieng_anh As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt

        If isTieng_anh = True Then
            Me.lblTieuDe.Text = "Courses exemption and Credits regconition".ToUpper
            Me.lblSTT.Text = "No."
            Me.lblTen_mon.Text = "Course name"
            Me.lblSo_tin_chi.Text = "Number of credit hours"
            Me.lblGhi_chu.Text = "Note"
            ' In English mode the name cell binds to Ten_tieng_anh, so that column must exist.
            Me.Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_tieng_anh")
        Else
            Me.Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        End If

        Me.So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")

        ' The header uses only the first row, so an empty table leaves lblThongTin unchanged.
        If dt.Rows.Count > 0 Then
            If isTieng_anh = True Then
                lblThongTin.Text = ReportModel.ChuyenSangKhongDau(dt.Rows(0)("Ho_ten").ToString) & " - Student ID: " & dt.Rows(0)("Ma_sv").ToString
            Else
                lblThongTin.Text = dt.Rows(0)("Ho_ten").ToString & " - Mã SV: " & dt.Rows(0)("Ma_sv").ToString
            End If
        End If
    End Sub

End Class
End Namespace
