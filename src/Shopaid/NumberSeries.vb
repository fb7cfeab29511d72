Imports System.Data.Common
Imports Fennoren.Shopaid.Data4Sql
Namespace Shopaid
    ''' <summary>
    ''' The number series row that the filter selects.
    ''' </summary>
    Public Class NumberSeries
        Private SeriesRow As DataRow

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            SeriesRow = LoadRow("NumberSeries", Filter, Con)
        End Sub
    End Class
End Namespace
