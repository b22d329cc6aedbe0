Namespace TorvoLor
''' <summary>The marks table of the bachelor's diploma supplement (rptZALTERIA_PhuLucVanBangCuNhan and
''' _ChinhQuy): one row a course, numbered in print order.</summary>
Public Class rptZALTERIA_PhuLucVanBangCuNhan_sub
    ''' <summary>Call after DataSource is set: it needs the columns Ten_mon, So_tin_chi, TBCMH
    ''' (mark out of 10), Diem_so (out of 4) and Diem_chu (letter).</summary>
    Public Sub binding()
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_tin_chi")
        TBCMH.DataBindings.Add("Text", DataSource, "TBCMH")
        Diem_so.DataBindings.Add("Text", DataSource, "Diem_so")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
    End Sub
End Class
End Namespace
