' Prints one report from a DataTable: the constructor stores the table as the data source, then
' binds labels to its columns, and a print-time handler turns the conclusion column into a pass or
' fail word.
Namespace TorvoLor
Public Class rptThacSy_KetQuaRaSoatLuanVan
    Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        ' Must follow the DataSource assignment, since each binding reads DataSource.
        Call Binding()
    End Sub
    Private Sub Binding()
        ' Dates print as zero-padded day/month/four-digit year.
        Ngay_nhan.DataBindings.Add("Text", DataSource, "Ngay_nhan", "{0:dd/MM/yyyy}")
        Ngay_thong_bao_ket_qua.DataBindings.Add("Text", DataSource, "Ngay_thong_bao_ket_qua", "{0:dd/MM/yyyy}")
        Ten_luan_van_VN.Text = "Tên đề tài luận văn, luận án: [Ten_de_tai]"
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        ' This label reads the Ho_ten_huong_dan column, not a column named after itself.
        Ho_ten_cb1.DataBindings.Add("Text", DataSource, "Ho_ten_huong_dan")
        Ty_le_trung_lap.DataBindings.Add("Text", DataSource, "Ty_le_trung_lap")
    End Sub

    Private Sub Ket_luan_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ket_luan.BeforePrint
        Dim val As String
        val = Convert.ToString(Report.GetCurrentColumnValue("Ket_luan"))

        ' Only the exact text "True", which a Boolean True converts to, prints as passed; null or
        ' any other value prints as not passed.
        If val = "True" Then
            Ket_luan.Text = "Đạt"
        Else
            Ket_luan.Text = "Không đạt"
        End If
    End Sub
End Class
End Namespace
