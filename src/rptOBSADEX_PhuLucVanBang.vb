' Fills a report whose header labels come from ReportModel values, whose detail fields are bound
' to columns of the first table, and whose subreport is fed from the second table. The constructor
' sets the header and signer labels, assigns dt as DataSource, keeps dtSub, then calls Binding. At
' print time, BeforePrint handlers reformat bound text and attach a subreport built from the kept
' table.
Imports ESS.Objects
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptOBSADEX_PhuLucVanBang

    ''' <summary>
    ''' Kept from the constructor until XrSubreport1 prints, when a fresh subreport is built from
    ''' it.
    ''' </summary>
    Dim mdtSub As DataTable
    Public Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable)
        InitializeComponent()

        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        ' Only row 0 supplies Ngay_QD; an empty table or a non-date value leaves the label's
        ' designer text in place.
        If dt.Rows.Count > 0 Then
            If IsDate(dt.Rows(0)("Ngay_QD")) Then
                Dim r_date As Date = dt.Rows(0)("Ngay_QD")
                ' Parts are not zero-padded, so day 5 of month 3 reads "ngày 5 tháng 3".
                Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", " & "ngày " & r_date.Day _
                & " tháng " & r_date.Month & " năm " & r_date.Year
                
            End If
        End If

        ' All four signer labels use the XetTotNghiep value of ChucNang.
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4(EnumNConst.ChucNang.XetTotNghiep)
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4(EnumNConst.ChucNang.XetTotNghiep)

        ' DataSource must be set before Binding runs, since Binding passes Me.DataSource to every
        ' binding.
        Me.DataSource = dt
        mdtSub = dtSub
        Binding()
    End Sub

    Private Sub Binding()
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Me.ThoiGianDaoTao.DataBindings.Add("Text", Me.DataSource, "ThoiGianDaoTao")
        Me.Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Me.Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao")
        Me.Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Me.So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Me.So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        ' Scores show two decimals, so 3.456 prints as 3.46 (separator follows culture).
        Me.TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        Me.TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
    End Sub

    Private Sub ThoiGianDaoTao_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles ThoiGianDaoTao.BeforePrint
        ' Appends to the bound value, so "4" prints as "4 năm".
        Me.ThoiGianDaoTao.Text &= " năm"
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim rpt As New rptOBSADEX_PhuLucVanBang_sub(mdtSub, 0)
        Me.XrSubreport1.ReportSource = rpt
    End Sub

    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ngay_sinh.BeforePrint
        If IsDate(Me.Report.GetCurrentColumnValue("Ngay_sinh")) Then
            Dim r_date As Date = CDate(Me.Report.GetCurrentColumnValue("Ngay_sinh"))
            ' Day and year are fixed width, but the month is padded only for months 1 and 2:
            ' "07/01/…" yet "07/3/…".
            Me.Ngay_sinh.Text = r_date.ToString("dd") & "/" & r_date.Month.ToString(IIf(r_date.Month <= 2, "D2", "")) & "/" & r_date.ToString("yyyy")
        End If
    End Sub
    Private Sub Ho_ten_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        ' Runs after binding has filled Ho_ten, so it rewrites the bound name.
        Me.Ho_ten.Text = ReportModel.VietHoaChuCaiDau(Me.Ho_ten.Text)
    End Sub
End Class
End Namespace
