Namespace Global.Fennoren.Web.Util4TOPrint
    ''' <summary>
    ''' Reads a transfer-out for its print. The transfer is picked by the Hashtable keys FromStore,
    ''' ToStore, ToDate, ToNumber and ToSeries.
    ''' </summary>
    Public Class ToPrintHelper
        Private Const TransferJoin As String = " FROM TransferOut t JOIN TransferOutDetail d" & _
            " ON d.StoreCode = t.StoreCode AND d.TransferOutSeries = t.TransferOutSeries AND d.TransferOutNumber = t.TransferOutNumber" & _
            " WHERE t.StoreCode = @FromStore AND t.ToStoreCode = @ToStore AND t.TransferOutDate = @ToDate" & _
            " AND t.TransferOutNumber = @ToNumber AND t.TransferOutSeries = @ToSeries"

        ''' <summary>
        ''' The header as &lt;TransferOutCopy&gt;&lt;TransferOut .../&gt;&lt;/TransferOutCopy&gt;, with the
        ''' totals of its lines; an empty TransferOutCopy where no transfer is found.
        ''' </summary>
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal Con As System.Data.Common.DbConnection, ByVal ParamHash As Hashtable, ByVal Precision As String, ByVal PrecisionQty As String) As String
            Dim Copy As New XElement("TransferOutCopy")
            Using Reader As System.Data.Common.DbDataReader = TransferCommand(Con, ParamHash, _
                "SELECT to_char(t.TransferOutDate, 'DD/MM/YYYY'), to_char(t.TransferOutTime, 'HH24:MI'), t.UserName," & _
                " SUM(d.Quantity), SUM(d.MRPTotal), t.Remarks" & TransferJoin & _
                " GROUP BY t.StoreCode, t.TransferOutSeries, t.TransferOutNumber").ExecuteReader()
                If Reader.Read() Then
                    Copy.Add(New XElement("TransferOut", _
                        New XAttribute("TransferOutDate", Reader.GetString(0)), _
                        New XAttribute("TransferOutTime", Reader.GetString(1)), _
                        New XAttribute("UserName", Reader.GetString(2)), _
                        New XAttribute("NetQuantity", Format(Reader(3), PrecisionQty)), _
                        New XAttribute("MRPValue", Format(Reader(4), Precision)), _
                        New XAttribute("Remarks", Reader.GetString(5))))
                End If
            End Using
            Return Copy.ToString()
        End Function

        ''' <summary>
        ''' The lines as ProductDetail elements under a TransferOutCopy root, in line order. Amounts
        ''' take the Precision format and quantities the PrecisionQty one; ExpiryDate is yyyy-MM-dd,
        ''' or empty where the product has none.
        ''' </summary>
        Public Shared Function GetTransferOutCopyDetail4Print(ByVal Con As System.Data.Common.DbConnection, ByVal ParamHash As Hashtable, ByVal Unused As Integer, ByVal Precision As String, ByVal PrecisionQty As String) As String
            Dim Copy As New XElement("TransferOutCopy")
            Using Reader As System.Data.Common.DbDataReader = TransferCommand(Con, ParamHash, _
                "SELECT d.ProductCode, d.ProductName, d.BatchDescription, to_char(d.ExpiryDate, 'YYYY-MM-DD'), d.PurchaseUnit," & _
                " d.Quantity, d.MRP, d.UnitMRP, d.MRPTotal" & TransferJoin & " ORDER BY d.LineNumber").ExecuteReader()
                While Reader.Read()
                    Copy.Add(New XElement("ProductDetail", _
                        New XAttribute("ProductCode", Reader.GetString(0)), _
                        New XAttribute("ProductName", Reader.GetString(1)), _
                        New XAttribute("BatchDescription", Reader.GetString(2)), _
                        New XAttribute("ExpiryDate", Convert.ToString(Reader(3))), _
                        New XAttribute("PurchaseUnit", Reader(4)), _
                        New XAttribute("Quantity", Format(Reader(5), PrecisionQty)), _
                        New XAttribute("MRP", Format(Reader(6), Precision)), _
                        New XAttribute("UnitMRP", Format(Reader(7), Precision)), _
                        New XAttribute("MRPTotal", Format(Reader(8), Precision))))
                End While
            End Using
            Return Copy.ToString()
        End Function

        Private Shared Function TransferCommand(ByVal Con As System.Data.Common.DbConnection, ByVal ParamHash As Hashtable, ByVal Sql As String) As System.Data.Common.DbCommand
            Return Web.Help.Helper.CreateCommand(Con, Sql, "FromStore", ParamHash("FromStore"), "ToStore", ParamHash("ToStore"), _
                "ToDate", ParamHash("ToDate"), "ToNumber", ParamHash("ToNumber"), "ToSeries", ParamHash("ToSeries"))
        End Function
    End Class
End Namespace
