' Builds the printable transfer-out copy for a stock transfer between two stores as a filled
' RJalvaLia report, returned through the ITOPrint interface. The caller first sets the properties,
' which only store values in the private fields, and then calls CreatePrint. CreatePrint opens a
' connection and fetches the header and detail XML for the transfer. It then sorts the detail
' lines by product name and loads the address XML of both stores through a stored procedure.
' Finally it writes these values into report cells and binds the detail rows through a DataSet,
' and the connection is closed in Finally whether or not building succeeds.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
''' <summary>
''' JalvaLia.vb
''' </summary>
''' 
Public Class JalvaLia
    Implements ITOPrint


    ''' <summary>
    ''' Opened at the start of CreatePrint and closed in its Finally block, so it is only open while
    ''' a print is being built.
    ''' </summary>
    Private Con As System.Data.Common.DbConnection
    Private Cmd As System.Data.Common.DbCommand

    ''' <summary>
    ''' Backing fields for the interface properties; CreatePrint reads the store codes and the
    ''' transaction date, number and series from them.
    ''' </summary>
    Private Print_FilePath As String
    Private Print_ImagePath As String
    Private Print_Mode As String
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_ToStoreCode As Integer
    ''' <summary>
    ''' Builds and returns the filled RJalvaLia report. StoreCode, ToStoreCode, TransactionDate,
    ''' TransactionNumber and TransactionSeries must be set first, since they pick the stores and
    ''' the transfer. Any failure is passed on to the caller.
    ''' </summary>
    Public Function CreatePrint() As Object Implements ITOPrint.CreatePrint
        Try
            ' Open is called only when the connection is not already open, so a connection handed
            ' back open is used as it is.
            Con = Web.Help.Helper.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()

            Dim Tostr, TPhone, FromAdd, FrmState, Frmcountry, FromPhone As String
            Dim FromLicenseNo As String
            Dim clientname As String
            Dim toLicenseNo, FromStore, FromStorenew, FromAdd1, FromAdd2, FromAdd3, FromPin As String
            Dim toAdd1, toPh, toAdd2, toAdd3, toArea As String
            Dim FromTinNo, ToTinNo As String
            Dim ToGstNo, FromStoreGstNo As String
            Dim Bname, FBname As String

            Dim ds1 As DataSet
            Dim OutputForDetail As String
            Dim TONo, Output As String

            ' The store is loaded with a filter string, so store code 12 gives "StoreCode=12"; its
            ' Precision value sets the amount format string.
            Dim StoreObj As New Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)

            Dim Precision As String
            Dim PrecisionQty As String

            Precision = Web.Help.Helper.GetPrecision4FormatFnc(StoreObj.Precision)

            ' Both precision strings go into the header and detail helpers, so amounts and
            ' quantities come back already formatted as text.
            PrecisionQty = Web.Help.Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode)

            Dim transactionNumberAndSeries As String
            ' Series and number are joined with no separator, so series "TO" and number 45 show as
            ' "TO45" in lblTONo.
            transactionNumberAndSeries = Print_TransactionSeries + Print_TransactionNumber.ToString

            Dim OptionValue As Integer, StoreOptionValue As Integer, Quantityindicator As Integer

            ' The same keyed values are passed to both the header and the detail helper, so both
            ' read the same transfer.
            Dim ParamHash As Hashtable
            ParamHash = New Hashtable
            ParamHash.Add("ToDate", Print_TransactionDate)
            ParamHash.Add("ToNumber", Print_TransactionNumber)
            ParamHash.Add("ToStore", Print_ToStoreCode)
            ParamHash.Add("FromStore", Print_StoreCode)
            ParamHash.Add("ToSeries", Print_TransactionSeries)
            Output = Web.Util4TOPrint.ToPrintHelper.GetTransferOutCopyHeader4Print(Con, ParamHash, Precision, PrecisionQty)
            OutputForDetail = Web.Util4TOPrint.ToPrintHelper.GetTransferOutCopyDetail4Print(Con, ParamHash, 0, Precision, PrecisionQty)

            'Sort the product lines by product name
            Dim DetailDoc As System.Xml.Linq.XDocument
            ' Every child element of the detail root must carry a ProductName attribute, or the
            ' sort below fails on a missing attribute.
            DetailDoc = System.Xml.Linq.XDocument.Parse(OutputForDetail)
            Dim SortedDetailDoc As System.Xml.Linq.XDocument = New System.Xml.Linq.XDocument()
            ' Adding an element that already has a parent copies it, so the new root keeps the
            ' original name and attributes. RemoveNodes then clears only its children before they
            ' are added back in order.
            SortedDetailDoc.Add(DetailDoc.Root)
            SortedDetailDoc.Root.RemoveNodes()
            ' OrderBy is stable and compares the names as strings, so "Zinc" and "Aloe" print as
            ' Aloe then Zinc, and lines with the same name keep their original order.
            SortedDetailDoc.Root.Add(DetailDoc.Root.Elements().OrderBy(Function(el) el.Attribute("ProductName").Value))

            Dim StoreDetails As String
            Dim StoreDetailsDoc As System.Xml.XmlDocument
            Dim StoreDetailsNode As System.Xml.XmlNode

            ' A result without "<StoreDetails>" is taken as an error text and thrown with the
            ' procedure name added, so a reply "X" becomes the message
            ' "X-ssp_GetStoreDetails4PrintOut".
            StoreDetails = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            If StoreDetails.Contains("<StoreDetails>") Then
                StoreDetailsDoc = New System.Xml.XmlDocument
                StoreDetailsDoc.LoadXml(StoreDetails)
            Else
                Throw New ApplicationException(StoreDetails & "-" & "ssp_GetStoreDetails4PrintOut")
            End If
            ' Only the first Store node is used, and each attribute read below throws if that node
            ' or the attribute is missing.
            StoreDetailsNode = StoreDetailsDoc.SelectSingleNode("//StoreDetails/Store")

            FromAdd1 = StoreDetailsNode.Attributes("Address1").Value
            FromAdd2 = StoreDetailsNode.Attributes("Address2").Value
            FromAdd3 = StoreDetailsNode.Attributes("Address3").Value
            FromPhone = StoreDetailsNode.Attributes("LandLine").Value
            clientname = Shopaid.Data4Sql.Setup.GetClientName(Con)
            FromStorenew = StoreDetailsNode.Attributes("StoreName").Value
            FromStore = StoreDetailsNode.Attributes("StoreName").Value
            FromTinNo = StoreDetailsNode.Attributes("TINNumber").Value
            FromLicenseNo = StoreDetailsNode.Attributes("DLNumber").Value
            FromStoreGstNo = StoreDetailsNode.Attributes("GSTNumber").Value

            Dim ToStore As String
            Dim ToStoreDetails As String
            Dim ToStoreDetailsDoc As System.Xml.XmlDocument
            Dim ToStoreDetailsNode As System.Xml.XmlNode

            ' The destination store is looked up the same way as the source store, with the same
            ' error rule.
            ToStoreDetails = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)
            If ToStoreDetails.Contains("<StoreDetails>") Then
                ToStoreDetailsDoc = New System.Xml.XmlDocument
                ToStoreDetailsDoc.LoadXml(ToStoreDetails)
            Else
                Throw New ApplicationException(ToStoreDetails & "-" & "ssp_GetStoreDetails4PrintOut")
            End If
            ToStoreDetailsNode = ToStoreDetailsDoc.SelectSingleNode("//StoreDetails/Store")

            toAdd1 = ToStoreDetailsNode.Attributes("Address1").Value
            toAdd2 = ToStoreDetailsNode.Attributes("Address2").Value
            toAdd3 = ToStoreDetailsNode.Attributes("Address3").Value
            ToStore = ToStoreDetailsNode.Attributes("StoreName").Value
            ToTinNo = ToStoreDetailsNode.Attributes("TINNumber").Value
            toLicenseNo = ToStoreDetailsNode.Attributes("DLNumber").Value
            toPh = ToStoreDetailsNode.Attributes("LandLine").Value
            Tostr = ToStoreDetailsNode.Attributes("StoreName").Value
            ToGstNo = ToStoreDetailsNode.Attributes("GSTNumber").Value

            Dim HeaderDoc As System.Xml.XmlDocument
            HeaderDoc = New System.Xml.XmlDocument
            HeaderDoc.LoadXml(Output)
            ' The "//" path searches the whole document, so the match does not depend on which
            ' element is the root.
            Dim HeaderNode As System.Xml.XmlNode = HeaderDoc.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")

            Dim ClientPan As String
            ClientPan = CType(Web.Help.Helper.GetOptionValue(OptionGroup.Print, PrintOption.A4, Print_StoreCode, Con), String)

            ' The report's Precision parameter gets the same format string that was used to format
            ' the amounts.
            Dim rd As RJalvaLia = New RJalvaLia()
            rd.Parameters("Precision").Value = Precision
            'to store address 
            Dim sbToAddress As System.Text.StringBuilder = New System.Text.StringBuilder()
            ' Empty parts are skipped and each kept part ends with a newline, so "12 Main", "" and
            ' "Town" give "12 Main ," on one line and "Town" on the next.
            If toAdd1 <> "" Then
                sbToAddress.Append(toAdd1 & " ,")
                sbToAddress.Append(vbNewLine)
            End If
            If toAdd2 <> "" Then
                sbToAddress.Append(toAdd2 & " ,")
                sbToAddress.Append(vbNewLine)
            End If
            If toAdd3 <> "" Then
                sbToAddress.Append(toAdd3)
                sbToAddress.Append(vbNewLine)

            End If
            rd.CellToStore.Text = sbToAddress.ToString
            rd.cellToStoreBrandName.Text = Tostr
            'FromStore
            Dim sbFromAddress As System.Text.StringBuilder = New System.Text.StringBuilder()
            ' The store name is on the first line, and the address parts follow on a single line.
            ' For example "A1", "A2", "" with pincode "123" give "A1 ,A2 ,-123".
            sbFromAddress.Append(FromStorenew)
            sbFromAddress.Append(vbNewLine)
            If FromAdd1 <> "" Then
                sbFromAddress.Append(FromAdd1 & " ,")
            End If
            If FromAdd2 <> "" Then
                sbFromAddress.Append(FromAdd2 & " ,")
            End If
            If FromAdd3 <> "" Then
                sbFromAddress.Append(FromAdd3)
            End If
            If Not StoreDetailsNode.Attributes("Pincode").Value = "" Then
                sbFromAddress.Append("-" & StoreDetailsNode.Attributes("Pincode").Value)
            End If
            rd.CellFromStore.Text = sbFromAddress.ToString
            rd.cellFDlno.Text = FromLicenseNo
            rd.cellFGSTNO.Text = FromStoreGstNo
            rd.cellTGSTNO.Text = ToGstNo
            rd.cellTSDLNO.Text = toLicenseNo
            rd.lblTONo.Text = transactionNumberAndSeries
            ' The date is shown as the header text gives it, with no reformatting here.
            rd.lblTODate.Text = HeaderNode.Attributes("TransferOutDate").Value
            rd.lblFrmStore.Text = FromStore

            'CONFIGURE DATASET SETTINGS
            ds1 = New DataSet("ProductDetail")

            ' ReadXml builds the tables from the element names of the sorted XML. DataMember and
            ' the "ProductDetail." binding paths therefore need detail rows named ProductDetail
            ' with these attributes.
            Dim objStringReader As System.IO.StringReader = _
                New System.IO.StringReader(SortedDetailDoc.ToString())
            ds1.ReadXml(objStringReader)
            rd.DataSource = ds1
            rd.DataMember = "ProductDetail"

            'BIND DATA  
            rd.cellPCode.DataBindings.Add("Text", ds1, "ProductDetail.ProductCode")
            rd.cellPName.DataBindings.Add("Text", ds1, "ProductDetail.ProductName")
            rd.cellBatch.DataBindings.Add("Text", ds1, "ProductDetail.BatchDescription")
            rd.CellExpDate.DataBindings.Add("Text", ds1, "ProductDetail.ExpiryDate")
            rd.cellPUnit.DataBindings.Add("Text", ds1, "ProductDetail.PurchaseUnit")
            rd.CellQty.DataBindings.Add("Text", ds1, "ProductDetail.Quantity")
            rd.cellMRPValue.DataBindings.Add("Text", ds1, "ProductDetail.MRPTotal")

            ' An option value of -1 (the integer value of True) turns the single-quantity
            ' indicator on, and only then is the unit-MRP option checked.
            Quantityindicator = Web.Help.Helper.GetOptionValue(OptionGroup.Print, PrintOption.IndicatorForSingleQuantity, Print_StoreCode, Con)

            If (Quantityindicator = -1) Then
                StoreOptionValue = Web.Help.Helper.GetOptionValue(OptionGroup.Print, PrintOption.UnitMrpInsteadOfMrp, Print_StoreCode, Con)

                ' With both options at -1 the MRP column shows UnitMRP under a "UnitMRP" caption.
                ' In the outer Else branch the caption is left as the report defines it.
                If StoreOptionValue = -1 Then
                    rd.CellMrpcaption.Text = "UnitMRP"
                    rd.CellMRP.DataBindings.Add("Text", ds1, "ProductDetail.UnitMRP")
                Else
                    rd.CellMrpcaption.Text = "MRP"
                    rd.CellMRP.DataBindings.Add("Text", ds1, "ProductDetail.MRP")
                End If
            Else
                rd.CellMRP.DataBindings.Add("Text", ds1, "ProductDetail.MRP")
            End If


            'For single quantity
            OptionValue = Not Quantityindicator

            ' The totals come from the header record and are not summed from the bound rows;
            ' NetQuantity and MRPValue each fill two cells.
            rd.cellTotalQty.Text = HeaderNode.Attributes("NetQuantity").Value
            rd.cellTotalMRPValue.Text = HeaderNode.Attributes("MRPValue").Value
            rd.cellUserName.Text = HeaderNode.Attributes("UserName").Value
            rd.cellTOTime.Text = HeaderNode.Attributes("TransferOutTime").Value

            rd.lblMRPValue.Text = HeaderNode.Attributes("MRPValue").Value
            rd.cellTQTY.Text = HeaderNode.Attributes("NetQuantity").Value

            ' The Remarks attribute must exist in the header, because its value is read before the
            ' comparison.
            If (HeaderNode.Attributes("Remarks").Value <> "") Then
                rd.lblRemarks.Text = HeaderNode.Attributes("Remarks").Value
            Else
                rd.lblRemarks.Text = ""
            End If
            ' The report is returned as Object, as the interface requires, so callers cast it to
            ' use it as a report.
            Return rd
        Catch ex As Exception
            ' Every exception goes to the caller, and the Finally block still closes the
            ' connection first.
            Throw ex
        Finally
            ' The connection opened above goes back to the pool, whether the print was built or not.
            If Con IsNot Nothing Then Con.Close()
        End Try

    End Function

#Region "Interfaces"

    ''' <summary>
    ''' These properties only store and return values with no checks; CreatePrint reads them when it
    ''' runs, so they must be set before it is called.
    ''' </summary>
    Public Property FilePath() As String Implements ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property ImagePath() As String Implements ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal Value As String)
            Print_ImagePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property


    ''' <summary>
    ''' The source store code drives the precision, the print options, the source address lookup and
    ''' the "FromStore" key.
    ''' </summary>
    Public Property StoreCode() As Integer Implements ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property


    Public Property TerminalNumber() As Integer Implements ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property


    ''' <summary>
    ''' Passed to the helpers under the "ToDate" key to pick the transfer.
    ''' </summary>
    Public Property TransactionDate() As Date Implements ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property


    ''' <summary>
    ''' Passed under "ToNumber" and also shown, after the series, as the transfer number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property


    Public Property TransactionSeries() As String Implements ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property
    ''' <summary>
    ''' Selects the destination store for its address lookup and for the "ToStore" key.
    ''' </summary>
    Public Property ToStoreCode() As Integer Implements ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_ToStoreCode = Value
        End Set
    End Property

    Public Property Type() As String Implements ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

#End Region


End Class
