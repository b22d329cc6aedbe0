Namespace TorvoLor
''' <summary>
''' The course list of the postgraduate transcript: the degree appendix's list
''' (rptIXLAVIO_PhuLucVanBangCuNhan_Sub), one line per row of dt, numbered in order.
''' </summary>
Public Class rptIXLAVIO_BangDiemTotNghiep_SDH_Sub
    Inherits rptIXLAVIO_PhuLucVanBangCuNhan_Sub
    ''' <param name="HeightRow">Zero or less keeps the designer row height.</param>
    Public Sub New(ByVal dt As DataTable, ByVal HeightRow As Double)
        MyBase.New(dt, True, HeightRow)
    End Sub
End Class
End Namespace
