' Builds a report from a table of records plus a layout table whose first row can move individual
' labels. The constructor sets the data source, binds labels to columns through Binding, fills the
' day, month and year labels from today or from the first record's Ngay_QD, loads signer titles
' from ReportModel, and then applies label coordinates. Three BeforePrint handlers rewrite the
' name and birth-date text for each record at print time.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptOBSADEX_BangTotNghiep
    Public Sub New(dt As DataTable, dtViTri As DataTable)
        InitializeComponent()
        ' DataSource must be assigned before Binding runs, because every binding there is created
        ' against DataSource.
        DataSource = dt
        Binding()
        Dim rptInfo = ReportModel.GetReportTheoChucNang(123526)
        Ngay.Text = System.DateTime.Now.Day
        ' Only months 1 and 2 are zero-padded, so February gives "02" while March gives "3" and
        ' December "12".
        Thang.Text = IIf(System.DateTime.Now.Month <= 2, System.DateTime.Now.Month.ToString("D2"), System.DateTime.Now.Month)
        Nam.Text = System.DateTime.Now.Year
        ' The month name is always in English.
        Ngay_en.Text = System.DateTime.Now.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        ' Only the first record is checked; if the table is empty or Ngay_QD is not a date, the
        ' current date set above stays on the labels.
        If dt.Rows.Count > 0 AndAlso IsDate(dt.Rows(0)("Ngay_QD")) Then
            Dim d = CDate(dt.Rows(0)("Ngay_QD"))
            Ngay.Text = d.Day
            Thang.Text = IIf(d.Month <= 2, d.Month.ToString("D2"), d.Month)
            Nam.Text = d.Year
            Ngay_en.Text = d.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        End If
        ' All three signer titles are looked up for the same XetTotNghiep function value.
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3(EnumNConst.ChucNang.XetTotNghiep)
        ' Only row 0 of dtViTri is read, and an empty cell leaves that label at its designer
        ' position.
        If dtViTri.Rows.Count > 0 Then
            If dtViTri.Rows.Count > 0 Then
                ' Each cell holds "x,y", so "120,340" moves the label to PointF(120, 340) through
                ' implicit string-to-Single conversion; a non-empty cell must contain a comma, or
                ' index 1 of the Split result does not exist and an exception is thrown.
                If dtViTri.Rows(0)("Ho_ten").ToString <> "" Then Ho_ten.LocationF = New PointF(dtViTri.Rows(0)("Ho_ten").ToString.Split(",")(0), dtViTri.Rows(0)("Ho_ten").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Ho_ten_En").ToString <> "" Then Ho_ten_En.LocationF = New PointF(dtViTri.Rows(0)("Ho_ten_En").ToString.Split(",")(0), dtViTri.Rows(0)("Ho_ten_En").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Ngay_sinh").ToString <> "" Then Ngay_sinh.LocationF = New PointF(dtViTri.Rows(0)("Ngay_sinh").ToString.Split(",")(0), dtViTri.Rows(0)("Ngay_sinh").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Ngay_sinh_En").ToString <> "" Then Ngay_sinh_en.LocationF = New PointF(dtViTri.Rows(0)("Ngay_sinh_En").ToString.Split(",")(0), dtViTri.Rows(0)("Ngay_sinh_En").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Xep_hang").ToString <> "" Then Xep_loai.LocationF = New PointF(dtViTri.Rows(0)("Xep_hang").ToString.Split(",")(0), dtViTri.Rows(0)("Xep_hang").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Xep_hang_En").ToString <> "" Then Xep_loai_en.LocationF = New PointF(dtViTri.Rows(0)("Xep_hang_En").ToString.Split(",")(0), dtViTri.Rows(0)("Xep_hang_En").ToString.Split(",")(1))
                ' Day, month and year are positioned independently, so each part of the date can
                ' sit in its own place.
                If dtViTri.Rows(0)("Ngay").ToString <> "" Then Ngay.LocationF = New PointF(dtViTri.Rows(0)("Ngay").ToString.Split(",")(0), dtViTri.Rows(0)("Ngay").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Ngay_En").ToString <> "" Then Ngay_en.LocationF = New PointF(dtViTri.Rows(0)("Ngay_En").ToString.Split(",")(0), dtViTri.Rows(0)("Ngay_En").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Thang").ToString <> "" Then Thang.LocationF = New PointF(dtViTri.Rows(0)("Thang").ToString.Split(",")(0), dtViTri.Rows(0)("Thang").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Nam").ToString <> "" Then Nam.LocationF = New PointF(dtViTri.Rows(0)("Nam").ToString.Split(",")(0), dtViTri.Rows(0)("Nam").ToString.Split(",")(1))
                If dtViTri.Rows(0)("So_vao_so").ToString <> "" Then So_vao_so.LocationF = New PointF(dtViTri.Rows(0)("So_vao_so").ToString.Split(",")(0), dtViTri.Rows(0)("So_vao_so").ToString.Split(",")(1))
                If dtViTri.Rows(0)("So_vao_so_En").ToString <> "" Then So_vao_so_En.LocationF = New PointF(dtViTri.Rows(0)("So_vao_so_En").ToString.Split(",")(0), dtViTri.Rows(0)("So_vao_so_En").ToString.Split(",")(1))
                ' The layout column names do not match the control names here: Tieu_de_nguoi_ki
                ' moves Tieu_de_nguoi_ki4 and Tieu_de_chuc_danh moves Tieu_de_chuc_danh4.
                If dtViTri.Rows(0)("Tieu_de_nguoi_ki").ToString <> "" Then Tieu_de_nguoi_ki4.LocationF = New PointF(dtViTri.Rows(0)("Tieu_de_nguoi_ki").ToString.Split(",")(0), dtViTri.Rows(0)("Tieu_de_nguoi_ki").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Tieu_de_chuc_danh").ToString <> "" Then Tieu_de_chuc_danh4.LocationF = New PointF(dtViTri.Rows(0)("Tieu_de_chuc_danh").ToString.Split(",")(0), dtViTri.Rows(0)("Tieu_de_chuc_danh").ToString.Split(",")(1))
                If dtViTri.Rows(0)("Tieu_de_chuc_danh3").ToString <> "" Then Tieu_de_chuc_danh3.LocationF = New PointF(dtViTri.Rows(0)("Tieu_de_chuc_danh3").ToString.Split(",")(0), dtViTri.Rows(0)("Tieu_de_chuc_danh3").ToString.Split(",")(1))
            End If
        End If
    End Sub

    Sub Binding()
        ' The English name label is bound to the same Ho_ten column as the Vietnamese one; its
        ' text is converted only at print time.
        Ho_ten_En.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format here uses the current culture; Ngay_sinh_en_BeforePrint replaces it with
        ' invariant month names whenever the value is a date.
        Ngay_sinh_en.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd MMMM yyyy}")
        Xep_loai_en.DataBindings.Add("Text", DataSource, "Xep_hang_En")

        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_hang")
        ' Both So_vao_so labels show the same column.
        So_vao_so_En.DataBindings.Add("Text", DataSource, "So_vao_so")
        So_Hieu.DataBindings.Add("Text", DataSource, "So_Hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub

    Private Sub Ho_ten_en_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ho_ten_En.BeforePrint
        ' Runs on each record, after the binding has filled in the name.
        Ho_ten_En.Text = ReportModel.ChuyenSangKhongDau(Ho_ten_En.Text)
    End Sub
    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ngay_sinh.BeforePrint
        ' When the value is not a date, the label is left blank.
        If (IsDate(Report.GetCurrentColumnValue("Ngay_sinh"))) Then
            Dim dt As Date = CDate(Report.GetCurrentColumnValue("Ngay_sinh"))
            ' For example, 5 February 1999 prints "05/02/1999" but 7 March 2000 prints
            ' "07/3/2000", because only months up to 2 get the D2 format.
            Ngay_sinh.Text = dt.ToString("dd") & "/" & dt.Month.ToString(IIf(dt.Month <= 2, "D2", "")) & "/" & dt.ToString("yyyy")
        Else
            Ngay_sinh.Text = ""
        End If
    End Sub
    Private Sub Ngay_sinh_en_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ngay_sinh_en.BeforePrint
        If (IsDate(Report.GetCurrentColumnValue("Ngay_sinh"))) Then
            ' When the value is not a date, the text left by the binding is kept rather than
            ' cleared.
            Ngay_sinh_en.Text = CDate(Report.GetCurrentColumnValue("Ngay_sinh")).ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub
End Class
End Namespace
