namespace TorvoLor
{
    /// <summary>
    /// The marks of one year's semester II in the graduation transcripts: the same table as
    /// semester I's (rptMARK_BangDiemSinhVien_SubI), filled with the semester II rows the parent
    /// passes for the year it prints.
    /// </summary>
    public class rptMARK_BangDiemSinhVien_SubII : rptMARK_BangDiemSinhVien_SubI
    {
    }
}
