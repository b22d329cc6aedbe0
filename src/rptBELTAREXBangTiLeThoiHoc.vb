' Builds a DevExpress report from a DataTable, with one detail row per data row and eight count
' columns spread over four consecutive academic years. The constructor fills header labels from
' ReportModel and the year argument, sets the DataTable as the data source, and then binds the
' detail cells to its columns. As each detail cell prints, its BeforePrint handler adds the cell's
' number to a private running counter. GroupFooter1 then writes those counters out as totals and a
' percentage. Report_BeforePrint zeroes every counter, so each print run starts from zero.
Imports DevExpress.XtraReports.UI
Imports ESSConnect


Namespace TorvoLor
Public Class rptBELTAREXBangTiLeThoiHoc
    ''' <summary>
    ''' dt must contain every column named in Binding, and Nam is the starting year used in the
    ''' headings.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Nam As Integer)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.KhoaHoc.Text = "Số liệu thôi học" + " " + "Khóa" + " " + Nam.ToString + " " + "(Học vụ)"
        ' Each heading spans two calendar years, so Nam = 2020 gives 2020-2021, 2021-2022,
        ' 2022-2023 and 2023-2024.
        Me.NamHoc1.Text = Nam.ToString + "-" + (Nam + 1).ToString
        Me.NamHoc2.Text = (Nam + 1).ToString + "-" + (Nam + 2).ToString
        Me.NamHoc3.Text = (Nam + 2).ToString + "-" + (Nam + 3).ToString
        Me.NamHoc4.Text = (Nam + 3).ToString + "-" + (Nam + 4).ToString
        ' DataSource is set before Binding because each binding reads Me.DataSource, so calling
        ' Binding first would bind to Nothing.
        Me.DataSource = dt
        Binding()

    End Sub

    ''' <summary>
    ''' Links each detail cell's Text to a DataTable column, and the cell name differs from the
    ''' column name for Nganh and ChuaTN.
    ''' </summary>
    Private Sub Binding()
        Nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        N11.DataBindings.Add("Text", Me.DataSource, "N11")
        N12.DataBindings.Add("Text", Me.DataSource, "N12")
        N21.DataBindings.Add("Text", Me.DataSource, "N21")
        N22.DataBindings.Add("Text", Me.DataSource, "N22")
        N31.DataBindings.Add("Text", Me.DataSource, "N31")
        N32.DataBindings.Add("Text", Me.DataSource, "N32")
        N41.DataBindings.Add("Text", Me.DataSource, "N41")
        N42.DataBindings.Add("Text", Me.DataSource, "N42")
        TongTH.DataBindings.Add("Text", Me.DataSource, "TongTH")
        TongTHCaNhan.DataBindings.Add("Text", Me.DataSource, "TongTHCaNhan")
        Tong.DataBindings.Add("Text", Me.DataSource, "Tong")
        ChuaTN.DataBindings.Add("Text", Me.DataSource, "TongSVChuaTN")
        TyLe.DataBindings.Add("Text", Me.DataSource, "TyLe")
    End Sub

    ''' <summary>
    ''' Appends a percent sign to the bound value as it prints, and the value itself comes from the
    ''' data rather than being computed here.
    ''' </summary>
    Private Sub TyLe_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TyLe.BeforePrint
        Me.TyLe.Text = Me.TyLe.Text & "%"
    End Sub
    ''' <summary>
    ''' Holds the running sum of N11 over printed detail rows, and the s fields below follow the
    ''' same pattern for their own columns.
    ''' </summary>
    Dim s11 As Integer = 0
    Private Sub N11_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N11.BeforePrint
        ' Blank or non-numeric cells are skipped here, so Convert.ToInt32 never receives them.
        If IsNumeric(N11.Text) Then
            s11 += Convert.ToInt32(N11.Text)
        End If
    End Sub
    Dim s12 As Integer = 0
    Private Sub N12_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N12.BeforePrint
        If IsNumeric(N12.Text) Then
            s12 += Convert.ToInt32(N12.Text)
        End If
    End Sub

    Dim s21 As Integer = 0
    Private Sub N21_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N21.BeforePrint
        If IsNumeric(N21.Text) Then
            s21 += Convert.ToInt32(N21.Text)
        End If
    End Sub

    Dim s22 As Integer = 0
    Private Sub N22_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N22.BeforePrint
        If IsNumeric(N22.Text) Then
            s22 += Convert.ToInt32(N22.Text)
        End If
    End Sub

    Dim s31 As Integer = 0
    Private Sub N31_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N31.BeforePrint
        If IsNumeric(N31.Text) Then
            s31 += Convert.ToInt32(N31.Text)
        End If
    End Sub
    Dim s32 As Integer = 0

    Private Sub N32_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N32.BeforePrint
        If IsNumeric(N32.Text) Then
            s32 += Convert.ToInt32(N32.Text)
        End If
    End Sub

    Dim s41 As Integer = 0
    Private Sub N41_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N41.BeforePrint
        If IsNumeric(N41.Text) Then
            s41 += Convert.ToInt32(N41.Text)
        End If
    End Sub
    Dim s42 As Integer = 0

    Private Sub N42_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles N42.BeforePrint
        If IsNumeric(N42.Text) Then
            s42 += Convert.ToInt32(N42.Text)
        End If
    End Sub
    ''' <summary>
    ''' sTongHV is filled only in the footer as the sum of the eight column counters, while sChuaTN
    ''' and sTHCaNhan are summed by their own cell handlers.
    ''' </summary>
    Dim sTongHV As Integer = 0
    Dim sChuaTN As Integer = 0
    Dim sTHCaNhan As Integer = 0

    Private Sub GroupFooter1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        ' The bound Tong column is not summed, and its footer value is rebuilt from the counters
        ' instead.
        sTongHV = s11 + s12 + s21 + s22 + s31 + s32 + s41 + s42

        Gr11.Text = s11.ToString()
        Gr12.Text = s12.ToString()

        Gr21.Text = s21.ToString()
        Gr22.Text = s22.ToString()

        Gr31.Text = s31.ToString()
        Gr32.Text = s32.ToString()

        Gr41.Text = s41.ToString()
        Gr42.Text = s42.ToString()

        GrTongTH.Text = sTongHV.ToString()
        GrTongTHCanhan.Text = sTHCaNhan.ToString()
        ' GrTong is the eight-column total plus the TongTHCaNhan total, so 12 + 3 gives 15.
        GrTong.Text = (sTongHV + sTHCaNhan).ToString()
        GrChuaTN.Text = sChuaTN.ToString()

        ' Avoids dividing by zero when the ChuaTN total is zero. With sTongHV = 12 and sChuaTN =
        ' 48, 12 / 48 * 100 = 25 and the label shows 25%. Math.Round rounds halves to even, so
        ' 12.5 shows as 12%.
        If sChuaTN <> 0 Then
            GrTyLe.Text = Math.Round(((sTongHV / sChuaTN) * 100)).ToString() + "%"
        Else
            GrTyLe.Text = "0%"
        End If

    End Sub
    Private Sub ChuaTN_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles ChuaTN.BeforePrint
        If IsNumeric(ChuaTN.Text) Then
            sChuaTN += Convert.ToInt32(ChuaTN.Text)
        End If
    End Sub
    Private Sub TongTHCaNhan_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TongTHCaNhan.BeforePrint
        If IsNumeric(TongTHCaNhan.Text) Then
            sTHCaNhan += Convert.ToInt32(TongTHCaNhan.Text)
        End If
    End Sub
    ''' <summary>
    ''' Runs before rendering starts, so regenerating the document does not add to the previous
    ''' run's sums.
    ''' </summary>
    Private Sub Report_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        s11 = 0
        s12 = 0
        s21 = 0
        s22 = 0
        s31 = 0
        s32 = 0
        s41 = 0
        s42 = 0
        sTongHV = 0
        sChuaTN = 0
        sTHCaNhan = 0
    End Sub
End Class
End Namespace
