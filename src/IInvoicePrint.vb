Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' What the loading program sets on an invoice print module before it calls CreatePrint, which
    ''' returns the report to print.
    ''' </summary>
    Public Interface IInvoicePrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property isTempGRN() As Boolean
        Property ImagePath() As String
    End Interface

End Namespace
