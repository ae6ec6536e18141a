''' <summary>
''' Handles before-print events for report cells, and rewrites the expiry-date cell's text as month
''' and two-digit year just before it prints.
''' </summary>
Public Class RJalvaLia
    Private Amount As Double = 0
    Private Sub cellTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    Private Sub cellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellMRPValue.BeforePrint
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CellExpDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CellExpDate.BeforePrint
        Try
            ' Text that cannot be parsed as a date throws here; the empty Catch swallows the
            ' exception, so the cell prints its original text unchanged.
            CellExpDate.Text = Format(Convert.ToDateTime(CellExpDate.Text), "MM/yy")
        Catch ex As Exception
        End Try
    End Sub

End Class
