Imports Xunit

''' <summary>
''' CreatePrint as the host calls it, on rows that each test puts into the database (see .ci/database).
''' Each test uses stores of its own.
''' </summary>
Public Class TransferOutPrintTests
    ''' <summary>
    ''' Two stores and transfer TO125 of three lines from FromCode to ToCode on 2026-12-01, with the
    ''' named print options of the sending store on.
    ''' </summary>
    Private Shared Sub Seed(ByVal FromCode As Integer, ByVal ToCode As Integer, ByVal Address2 As String, ByVal Remarks As String, ByVal ParamArray OptionsOn() As String)
        Using Con As System.Data.Common.DbConnection = Fennoren.Web.Help.Helper.GetConnection()
            Con.Open()
            Fennoren.Web.Help.Helper.CreateCommand(Con, _
                "DELETE FROM TransferOutDetail WHERE StoreCode = @From; DELETE FROM TransferOut WHERE StoreCode = @From;" & _
                " DELETE FROM StoreOption WHERE StoreCode = @From; DELETE FROM Store WHERE StoreCode IN (@From, @To);" & _
                " INSERT INTO Store (StoreCode, StoreName, Address1, Address2, Address3, Pincode, DLNumber, GSTNumber) VALUES" & _
                " (@From, 'Main Store', '12 Market Road', @Address2, 'Chennai', '600020', 'DL-1', 'GST-1')," & _
                " (@To, 'Branch Store', '4 Lake View', @Address2, 'Madurai', '625001', 'DL-2', 'GST-2');" & _
                " INSERT INTO StoreOption SELECT @From, 'Print', unnest(@Options), -1;" & _
                " INSERT INTO TransferOut VALUES (@From, 'TO', 125, '2026-12-01', '10:45', @To, 'ravi', @Remarks);" & _
                " INSERT INTO TransferOutDetail VALUES (@From, 'TO', 125, 1, 'P300', 'Paracetamol 500mg', 'B2231', '2027-08-31', 10, 30, 25)," & _
                " (@From, 'TO', 125, 2, 'P120', 'Cough Syrup 100ml', 'CS77', '2027-03-31', 1, 5, 98.5)," & _
                " (@From, 'TO', 125, 3, 'P555', 'Bandage Roll', '', NULL, 1, 12, 15)", _
                "From", FromCode, "To", ToCode, "Address2", Address2, "Remarks", Remarks, "Options", OptionsOn).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function CreatePrint(ByVal FromCode As Integer, ByVal ToCode As Integer) As RJalvaLia
        Dim Print As Fennoren.Shopaid.Interfaces.ITOPrint = New JalvaLia()
        Print.StoreCode = FromCode
        Print.ToStoreCode = ToCode
        Print.TransactionDate = New Date(2026, 12, 1)
        Print.TransactionNumber = 125
        Print.TransactionSeries = "TO"
        Return CType(Print.CreatePrint(), RJalvaLia)
    End Function

    ''' <summary>The report's product lines, a row each, as the text export writes them.</summary>
    Private Shared Function ProductLines(ByVal Report As RJalvaLia) As String()
        Dim Stream As New IO.MemoryStream()
        Report.ExportToText(Stream)
        Return Text.Encoding.UTF8.GetString(Stream.ToArray()).Split({vbCrLf, vbLf}, StringSplitOptions.None) _
            .Where(Function(Line) Line Like "P### | *").ToArray()
    End Function

    <Fact>
    Public Sub CreatePrintFillsTheTransferOutCopy()
        Seed(101, 102, "Gandhi Nagar", "Urgent")
        Dim Report As RJalvaLia = CreatePrint(101, 102)

        Assert.Equal("TO125", Report.lblTONo.Text)
        Assert.Equal("01/12/2026", Report.lblTODate.Text)
        Assert.Equal("Main Store", Report.lblFrmStore.Text)
        Assert.Equal("Main Store" & vbNewLine & "12 Market Road ,Gandhi Nagar ,Chennai-600020", Report.CellFromStore.Text)
        Assert.Equal("Branch Store", Report.cellToStoreBrandName.Text)
        Assert.Equal("4 Lake View ," & vbNewLine & "Gandhi Nagar ," & vbNewLine & "Madurai" & vbNewLine, Report.CellToStore.Text)
        Assert.Equal({"DL-1", "GST-1", "DL-2", "GST-2"}, {Report.cellFDlno.Text, Report.cellFGSTNO.Text, Report.cellTSDLNO.Text, Report.cellTGSTNO.Text})
        ' 30 + 5 + 12 units; 30 x 25 / 10 + 5 x 98.50 + 12 x 15
        Assert.Equal({"47", "47", "747.50", "747.50"}, {Report.cellTotalQty.Text, Report.cellTQTY.Text, Report.cellTotalMRPValue.Text, Report.lblMRPValue.Text})
        Assert.Equal({"ravi", "10:45", "Urgent"}, {Report.cellUserName.Text, Report.cellTOTime.Text, Report.lblRemarks.Text})
        Dim Lines As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
        Assert.Equal({"Bandage Roll", "Cough Syrup 100ml", "Paracetamol 500mg"}, Lines.Rows.Cast(Of DataRow).Select(Function(Row) CStr(Row("ProductName"))))
        Assert.Equal("0.00", Report.Parameters("Precision").Value)
    End Sub

    <Theory>
    <InlineData(111, "MRP", "25.00", "IndicatorForSingleQuantity")>
    <InlineData(113, "UnitMRP", "2.50", "IndicatorForSingleQuantity", "UnitMrpInsteadOfMrp")>
    <InlineData(115, "MRP", "25.00", "UnitMrpInsteadOfMrp")>
    Public Sub MrpColumnFollowsThePrintOptions(ByVal FromCode As Integer, ByVal Caption As String, ByVal ParacetamolMrp As String, ByVal ParamArray OptionsOn() As String)
        Seed(FromCode, FromCode + 1, "Gandhi Nagar", "Urgent", OptionsOn)
        Dim Report As RJalvaLia = CreatePrint(FromCode, FromCode + 1)

        Assert.Equal(Caption, Report.CellMrpcaption.Text)
        Assert.Equal(ParacetamolMrp, ProductLines(Report).Last().Split({" | "}, StringSplitOptions.None)(6))
    End Sub

    <Fact>
    Public Sub RepeatedPrintsGiveTheirConnectionsBack()
        Seed(151, 152, "", "")

        ' One print more than the 100 connections of the pool.
        For Count As Integer = 1 To 101
            Assert.Equal("TO125", CreatePrint(151, 152).lblTONo.Text)
        Next
    End Sub

    <Fact>
    Public Sub EmptyAddressLinesAndRemarksLeaveNoText()
        Seed(121, 122, "", "")
        Dim Report As RJalvaLia = CreatePrint(121, 122)

        Assert.Equal("4 Lake View ," & vbNewLine & "Madurai" & vbNewLine, Report.CellToStore.Text)
        Assert.Equal("Main Store" & vbNewLine & "12 Market Road ,Chennai-600020", Report.CellFromStore.Text)
        Assert.Equal("", Report.lblRemarks.Text)
    End Sub

    <Fact>
    Public Sub ReceivingStoreWithoutStoreDetailsThrows()
        Seed(131, 132, "", "")

        Dim Failure As ApplicationException = Assert.Throws(Of ApplicationException)(Function() CreatePrint(131, 999))
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", Failure.Message)
    End Sub

    <Fact>
    Public Sub PrintedProductLinesShowExpiryAsMonthAndYear()
        Seed(141, 142, "", "")

        Assert.Equal({"P555 | Bandage Roll |  |  | 1 | 12 | 15.00 | 180.00", _
                      "P120 | Cough Syrup 100ml | CS77 | 03/27 | 1 | 5 | 98.50 | 492.50", _
                      "P300 | Paracetamol 500mg | B2231 | 08/27 | 10 | 30 | 25.00 | 75.00"}, ProductLines(CreatePrint(141, 142)))
    End Sub
End Class
