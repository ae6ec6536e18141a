Namespace Global.Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' A transfer-out print. The host sets the stores and the transfer, then calls CreatePrint
    ''' and prints the report it returns.
    ''' </summary>
    Public Interface ITOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property ToStoreCode() As Integer
        Property Type() As String
    End Interface

    ''' <summary>
    ''' The groups of store options, as named in the StoreOption table.
    ''' </summary>
    Public Enum OptionGroup
        Print
    End Enum

    ''' <summary>
    ''' The print options, as named in the StoreOption table. A value of -1 means on.
    ''' </summary>
    Public Enum PrintOption
        A4
        IndicatorForSingleQuantity
        UnitMrpInsteadOfMrp
    End Enum
End Namespace
