' Keeps a running sum of the amount cell as rows print and writes that sum, formatted, into the
' total cell, starting from zero on each printout of the report.
Imports DevExpress.XtraReports.UI
Public Class RBill4Cyravio
    ''' <summary>
    ''' Shared by both BeforePrint handlers and carried from row to row.
    ''' </summary>
    Dim TotalAmt As Double = 0
    Private Sub RBill4Cyravio_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Each printout of the report sums its amounts afresh.
        TotalAmt = 0
    End Sub

    Private Sub cellTotal_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotal.BeforePrint

    End Sub

    Private Sub CellAmount_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles CellAmount.AfterPrint

    End Sub

    Private Sub CellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CellAmount.BeforePrint
        ' Val reads only the leading number, so "12.50" adds 12.5 and non-numeric text adds 0.
        TotalAmt += Val(Me.CellAmount.Text)
        ' "FIXED" always shows two decimals, e.g. 1234.5 becomes "1234.50".
        Me.cellTotal.Text = Format(TotalAmt, "FIXED")
    End Sub

    Private Sub CellAmount_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles CellAmount.SummaryCalculated

    End Sub

    Private Sub CellAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CellAmount.TextChanged

    End Sub
End Class
