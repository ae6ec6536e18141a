Namespace Global.Fennoren.Shopaid.Data4Sql
    ''' <summary>
    ''' A store, loaded from the Store table.
    ''' </summary>
    Public Class Store
        Private Store_Precision As Integer

        ''' <summary>
        ''' Loads the store that the filter picks, given as "Column=Value", e.g. "StoreCode=1".
        ''' </summary>
        Public Sub New(ByVal Filter As String, ByVal Con As System.Data.Common.DbConnection)
            Dim Parts() As String = Filter.Split("="c)
            Dim Cmd As System.Data.Common.DbCommand = Web.Help.Helper.CreateCommand(Con, _
                "SELECT ValueDecimals FROM Store WHERE CAST(" & Parts(0).Trim() & " AS text) = @Value", "Value", Parts(1).Trim())
            Store_Precision = CInt(Cmd.ExecuteScalar())
        End Sub

        ''' <summary>
        ''' The store's number of decimals for values.
        ''' </summary>
        Public ReadOnly Property Precision() As Integer
            Get
                Return Store_Precision
            End Get
        End Property
    End Class

    Public Class Setup
        ''' <summary>
        ''' The client's name, from the Setup table.
        ''' </summary>
        Public Shared Function GetClientName(ByVal Con As System.Data.Common.DbConnection) As String
            Return Convert.ToString(Web.Help.Helper.CreateCommand(Con, "SELECT ClientName FROM Setup").ExecuteScalar())
        End Function
    End Class
End Namespace
