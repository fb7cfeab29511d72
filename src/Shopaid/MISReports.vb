Namespace Shopaid
    ''' <summary>
    ''' The MIS reports that the bill print lookups serve.
    ''' </summary>
    Public Enum MISReports
        MIS_BILL
    End Enum

    ''' <summary>
    ''' The same reports by their plain names, reachable wherever Fennoren.Shopaid is imported.
    ''' </summary>
    Public Module MISReportNames
        Public Const MIS_BILL As MISReports = MISReports.MIS_BILL
    End Module
End Namespace
