''' <summary>
''' The host's part: Example.exe STORE TOSTORE DATE NUMBER SERIES, e.g. Example.exe 1 2 2026-12-01 125 TO.
''' Loads the transfer-out print, sets the transfer, calls CreatePrint and writes the report as text.
''' </summary>
Module Example
    Sub Main(ByVal Args() As String)
        Dim Print As Fennoren.Shopaid.Interfaces.ITOPrint = New JalvaLia()
        Print.StoreCode = CInt(Args(0))
        Print.ToStoreCode = CInt(Args(1))
        Print.TransactionDate = Date.Parse(Args(2), Globalization.CultureInfo.InvariantCulture)
        Print.TransactionNumber = CInt(Args(3))
        Print.TransactionSeries = Args(4)
        CType(Print.CreatePrint(), DevExpress.XtraReports.UI.XtraReport).ExportToText(Console.OpenStandardOutput())
    End Sub
End Module
