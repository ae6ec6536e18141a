Namespace Global.Fennoren.Web.Help
    ''' <summary>
    ''' Database and format helpers shared by the prints.
    ''' </summary>
    Public Class Helper
        ''' <summary>
        ''' A new, closed connection to the database named by the "Shopaid" connection string of
        ''' the host's .config file.
        ''' </summary>
        Public Shared Function GetConnection() As System.Data.Common.DbConnection
            Return New Npgsql.NpgsqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' The format string for a number with that many decimals, e.g. "0.00" for 2 and "0" for 0.
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Decimals As Integer) As String
            If Decimals <= 0 Then Return "0"
            Return "0." & New String("0"c, Decimals)
        End Function

        ''' <summary>
        ''' The format string for the store's quantity decimals.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal Con As System.Data.Common.DbConnection, ByVal Flag As Boolean, ByVal StoreCode As Integer) As String
            Dim Cmd As System.Data.Common.DbCommand = CreateCommand(Con, "SELECT QuantityDecimals FROM Store WHERE StoreCode = @StoreCode", "StoreCode", StoreCode)
            Return GetPrecision4FormatFnc(CInt(Cmd.ExecuteScalar()))
        End Function

        ''' <summary>
        ''' Calls the database function with the one value on a connection of its own and returns
        ''' its text; where the call fails, the error's message.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Try
                Using Con As System.Data.Common.DbConnection = GetConnection()
                    Con.Open()
                    ' The one parameter has no name, so it is passed by position.
                    Dim Cmd As System.Data.Common.DbCommand = CreateCommand(Con, ProcedureName, "", Value)
                    Cmd.CommandType = CommandType.StoredProcedure
                    Return Convert.ToString(Cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' The store's value of the option, 0 where the store has none. -1 means on.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal Group As Shopaid.Interfaces.OptionGroup, ByVal Opt As Shopaid.Interfaces.PrintOption, ByVal StoreCode As Integer, ByVal Con As System.Data.Common.DbConnection) As Integer
            Dim Cmd As System.Data.Common.DbCommand = CreateCommand(Con, _
                "SELECT OptionValue FROM StoreOption WHERE StoreCode = @StoreCode AND OptionGroup = @OptionGroup AND OptionName = @OptionName", _
                "StoreCode", StoreCode, "OptionGroup", Group.ToString(), "OptionName", Opt.ToString())
            Return CInt(Cmd.ExecuteScalar())
        End Function

        ''' <summary>
        ''' A command on the connection, with the parameters given as name, value, name, value...
        ''' </summary>
        Friend Shared Function CreateCommand(ByVal Con As System.Data.Common.DbConnection, ByVal Sql As String, ByVal ParamArray NamesAndValues() As Object) As System.Data.Common.DbCommand
            Dim Cmd As System.Data.Common.DbCommand = Con.CreateCommand()
            Cmd.CommandText = Sql
            For Index As Integer = 0 To NamesAndValues.Length - 2 Step 2
                Dim Param As System.Data.Common.DbParameter = Cmd.CreateParameter()
                Param.ParameterName = CStr(NamesAndValues(Index))
                Param.Value = NamesAndValues(Index + 1)
                Cmd.Parameters.Add(Param)
            Next
            Return Cmd
        End Function
    End Class
End Namespace
