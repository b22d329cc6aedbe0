' Fills a DevExpress report's table cells from its data source. Binding attaches each cell's Text
' to a column of DataSource and formats the date columns as day/month/year. The cell fields must
' already be set when Binding runs, and DataSource must already be assigned, because each binding
' captures its current value.
Imports ESS.Utility
Imports ESS
Imports ESS.BO
Imports ESS.DA
Imports ESS.Security
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Partial Public Class rptGALRARO_SinhVienToanTruong_SvNamCu
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Each field is a report table cell. Binding ties it to the data column of nearly the same
    ''' name, and the cell prints that column's value for every row.
    ''' </summary>
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_nhap_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents MaKhung As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khung As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trang_thai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents dia_diem_dt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_qd_baoLuu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ngay_qd_baoLuu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_qd_thoiHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_qd_ThoiHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_QD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_QD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents NgayQuyetDinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_Hieu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_vao_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xep_hang As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' This cell and Ngay_qd_ThoiHoc1 read the same columns as So_qd_thoiHoc and Ngay_qd_ThoiHoc,
    ''' so the same number and date print twice.
    ''' </summary>
    Friend WithEvents So_qd_thoiHoc1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_qd_ThoiHoc1 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Call this after DataSource is assigned. It reads DataSource at call time and adds one
    ''' binding per cell, twenty-two in all.
    ''' </summary>
    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The space after the colon is part of the format, so 5 March 2001 prints as "
        ' 05/03/2001". The other date bindings use the same pattern.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0: dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Ma_sv.DataBindings.Add("Text", DataSource, "ma_sv")
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0: dd/MM/yyyy}")
        Ma_nganh.DataBindings.Add("Text", DataSource, "Ma_nganh")
        MaKhung.DataBindings.Add("Text", DataSource, "MaKhung")
        Ten_khung.DataBindings.Add("Text", DataSource, "Ten_khung")
        Trang_thai.DataBindings.Add("Text", DataSource, "Trang_thai")
        dia_diem_dt.DataBindings.Add("Text", DataSource, "dia_diem_dt")
        So_qd_baoLuu.DataBindings.Add("Text", DataSource, "So_qd_baoLuu")
        ngay_qd_baoLuu.DataBindings.Add("Text", DataSource, "ngay_qd_baoLuu", "{0: dd/MM/yyyy}")
        So_qd_thoiHoc.DataBindings.Add("Text", DataSource, "So_qd_thoiHoc")
        Ngay_qd_ThoiHoc.DataBindings.Add("Text", DataSource, "Ngay_qd_ThoiHoc", "{0: dd/MM/yyyy}")
        ' Ngay_QD and NgayQuyetDinh are bound to two separate columns, so each shows its own date.
        Ngay_QD.DataBindings.Add("Text", DataSource, "Ngay_QD", "{0: dd/MM/yyyy}")
        So_QD.DataBindings.Add("Text", DataSource, "So_QD")
        NgayQuyetDinh.DataBindings.Add("Text", DataSource, "NgayQuyetDinh", "{0: dd/MM/yyyy}")
        So_Hieu.DataBindings.Add("Text", DataSource, "So_Hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        So_qd_thoiHoc1.DataBindings.Add("Text", DataSource, "So_qd_thoiHoc")
        Ngay_qd_ThoiHoc1.DataBindings.Add("Text", DataSource, "Ngay_qd_ThoiHoc", "{0: dd/MM/yyyy}")
    End Sub

End Class
End Namespace
