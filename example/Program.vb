''' <summary>
''' Plays the loading program's part: creates IxnoLio as an IInvoicePrint, sets what the
''' arguments give, calls CreatePrint and prints the report that comes back.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: InvoicePrintExample STORECODE SERIES NUMBER yyyy-MM-dd [MODE] [TEMPGRN True|False]")
            Return 2
        End If
        Dim invoicePrint As IInvoicePrint = New IxnoLio()
        invoicePrint.StoreCode = CInt(args(0))
        invoicePrint.TransactionSeries = args(1)
        invoicePrint.TransactionNumber = CInt(args(2))
        invoicePrint.TransactionDate = Date.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        invoicePrint.Mode = If(args.Length > 4, args(4), "")
        invoicePrint.isTempGRN = args.Length > 5 AndAlso CBool(args(5))
        Try
            CType(invoicePrint.CreatePrint(), XtraReport).Print()
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module
