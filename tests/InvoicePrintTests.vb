''' <summary>
''' Loads the GRNs that only the tests use (TestData.sql) into the database that db/start loaded.
''' </summary>
Public Class TestData
    Public Sub New()
        Using con As DbConnection = Fennoren.Web.Help.Helper.GetConnection()
            con.Open()
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class

''' <summary>
''' Each test does what the loading program does: creates IxnoLio as an IInvoicePrint, sets its
''' properties, calls CreatePrint, and reads the pages of the report that comes back.
''' </summary>
Public Class InvoicePrintTests
    Implements IClassFixture(Of TestData)

    Private Shared Function Print(ByVal storeCode As Integer, ByVal series As String, ByVal number As Integer, ByVal day As String, Optional ByVal mode As String = "", Optional ByVal tempGRN As Boolean = False) As List(Of Page)
        Dim invoicePrint As IInvoicePrint = New IxnoLio()
        invoicePrint.StoreCode = storeCode
        invoicePrint.TerminalNumber = 1
        invoicePrint.TransactionSeries = series
        invoicePrint.TransactionNumber = number
        invoicePrint.TransactionDate = Date.Parse(day)
        invoicePrint.Mode = mode
        invoicePrint.isTempGRN = tempGRN
        Return CType(invoicePrint.CreatePrint(), XtraReport).Pages
    End Function

    Private Shared Function HSNPageIndex(ByVal pages As List(Of Page)) As Integer
        Return pages.FindIndex(Function(p) p.Lines.Contains("(Tax Analysis)"))
    End Function

    <Fact>
    Public Sub PrintsTheGRNTaxInvoice()
        Dim invoice As List(Of String) = Print(1, "GRN", 1, "2026-12-01")(0).Lines
        Assert.Contains("Sunrise Foods Pvt Ltd", invoice)
        Assert.Contains("Green Basket", invoice)
        Assert.Contains("GSTIN  : 27AAACG1234K1Z5", invoice)
        Assert.Contains(": AAECS4321M", invoice)
        Assert.Contains("GRN1", invoice)
        Assert.Contains("01/12/2026", invoice)
        Assert.Contains("PO-4711", invoice)
        Assert.Contains("1 | Basmati Rice 5kg | 1006 | 12% | BR-2611- | 01/11/2026 | 31/10/2027 | 10 | 420.00 | Bag | 4200.00", invoice)
        Assert.Contains("4 | Detergent Powder 1kg | 3402 | 18% | DP-12 |  |  | 12 | 110.00 | Packet | 1320.00", invoice)
        Assert.Contains(" | Sub Total |  |  |  |  |  |  |  |  | 12072.00", invoice)
        Assert.Contains(" | Total |  |  |  |  |  | 82 |  |  | ₹ 13783.44", invoice)
        Assert.Contains("Rupees Thirteen Thousand Seven Hundred Eighty Three and Forty Four Paise Only", invoice)
        Assert.Contains("for Green Basket", invoice)
        Assert.Contains("Authorised Signatory", invoice)
    End Sub

    <Fact>
    Public Sub PrintsATemporaryGRNFromTheTemporaryProcedures()
        Dim invoice As List(Of String) = Print(1, "TGRN", 1, "2026-12-02", tempGRN:=True)(0).Lines
        Assert.Contains("TGRN1", invoice)
        Assert.Contains("1 | Green Tea 100g | 0902 | 18% | GT-5 | 20/11/2026 | 19/11/2027 | 6 | 199.00 | Box | 1194.00", invoice)
        Dim regular = Assert.Throws(Of ApplicationException)(Function() Print(1, "TGRN", 1, "2026-12-02"))
        Assert.Contains("not found", regular.Message)
    End Sub

    <Theory>
    <InlineData("", "(ORIGINAL FOR RECIPIENT)")>
    <InlineData("0", "(ORIGINAL FOR RECIPIENT)")>
    <InlineData("1", "(DUPLICATE FOR RECIPIENT)")>
    <InlineData("2", "(TRIPLICATE FOR RECIPIENT)")>
    <InlineData("EXTRA COPY", "EXTRA COPY")>
    Public Sub PrintsTheCopyLabelThatModeNames(ByVal mode As String, ByVal label As String)
        Dim pages As List(Of Page) = Print(1, "GRN", 1, "2026-12-01", mode)
        Assert.Contains(label, pages(0).Lines)
        Assert.Contains(label, pages(HSNPageIndex(pages)).Lines)
    End Sub

    <Fact>
    Public Sub AppendsTheHSNPagesAfterTheInvoice()
        Dim pages As List(Of Page) = Print(1, "GRN", 1, "2026-12-01")
        Assert.Equal(1, HSNPageIndex(pages))
        Dim hsn As List(Of String) = pages(1).Lines
        Assert.Equal(New String() {"0713 | 3492.00 | 12% | 419.04 | 419.04", "1006 | 4200.00 | 12% | 504.00 | 504.00", "3401 | 3060.00 | 18% | 550.80 | 550.80", "3402 | 1320.00 | 18% | 237.60 | 237.60", "Total | 12072.00 |  | 1711.44 | 1711.44"},
                     hsn.SkipWhile(Function(l) Not l.StartsWith("0713")).Take(5).ToArray())
        Assert.Contains("Rupees One Thousand Seven Hundred Eleven and Forty Four Paise Only", hsn)
        Assert.Contains("Green Basket", hsn)
    End Sub

    <Fact>
    Public Sub CaptionsEveryInvoicePageAfterTheFirst()
        Dim pages As List(Of Page) = Print(1, "TEST", 1, "2026-12-03")
        Assert.Equal(2, HSNPageIndex(pages))
        Assert.DoesNotContain(pages(0).Lines, Function(l) l.StartsWith("(Page"))
        Assert.Contains("(Page 2) ", pages(1).Lines)
        Assert.Contains("60 | Item 60 | 1006 | 12% |  |  |  | 1 | 10.00 | Nos | 10.00", pages(1).Lines)
    End Sub

    <Fact>
    Public Sub ReportsAFailureAsInvoicePrintError()
        Dim failure = Assert.Throws(Of ApplicationException)(Function() Print(1, "GRN", 99, "2026-12-01"))
        Assert.StartsWith("Invoice Print-", failure.Message)
        Assert.Contains("GRN-99", failure.Message)
    End Sub

    <Fact>
    Public Sub TakesEachSupplierFieldFromTheReceiptElseFromTheMaster()
        Dim mixed As List(Of String) = Print(1, "GRN", 1, "2026-12-01")(0).Lines
        Assert.Equal(New String() {"Sunrise Foods Pvt Ltd", "Gate 2, 88 Industrial Estate,", "Bhosari,", "Pune-411026.", "GSTIN/UIN        : 27AAECS4321M1Z8,"}, mixed.Skip(2).Take(5).ToArray())
        Dim fromReceipt As List(Of String) = Print(1, "TEST", 2, "2026-12-03")(0).Lines
        Assert.Equal(New String() {"Sunrise Foods Depot", "88 Industrial Estate,", "Bhosari,", "Chakan-410501.", "GSTIN/UIN        : 27AAECS4321M2Z7"}, fromReceipt.Skip(2).Take(5).ToArray())
        Assert.Contains("GSTIN  : 27AAACG1234K2Z4", fromReceipt)
    End Sub

    <Fact>
    Public Sub HeadsWithTheBrandElseTheStoreNameAndSignsForTheBrandElseTheClient()
        Dim brand As List(Of String) = Print(1, "GRN", 1, "2026-12-01")(0).Lines
        Assert.Equal(New String() {"Buyer", "Green Basket", "Green Basket Andheri,", "12 Link Road,"}, brand.SkipWhile(Function(l) l <> "Buyer").Take(4).ToArray())
        Dim noBrand As List(Of String) = Print(2, "TEST", 3, "2026-12-03")(0).Lines
        Assert.Equal(New String() {"Buyer", "City Stores Pune", "4 FC Road,", "Pune.", "GSTIN  : 27AAACC5678L1Z2", "State Name       : Maharashtra", "Place of Supply  : Maharashtra"},
                     noBrand.SkipWhile(Function(l) l <> "Buyer").Take(7).ToArray())
        Assert.Contains("for Sample Retail Ltd", noBrand)
        Assert.Contains(" | Total |  |  |  |  |  | 13 |  |  | ₹ 844", noBrand)
        Dim brandNotSet As List(Of String) = Print(3, "TEST", 4, "2026-12-03")(0).Lines
        Assert.Equal("City Stores Nashik", brandNotSet(brandNotSet.IndexOf("Buyer") + 1))
        Assert.Contains("for Sample Retail Ltd", brandNotSet)
    End Sub

    <Fact>
    Public Sub PadsProductAndHSNRowsToElevenLines()
        Dim blank As String = String.Join(" | ", Enumerable.Repeat("", 11))
        ' 4 products and 4 HSN rows: 3 blank lines.
        Assert.Equal(3, Print(1, "GRN", 1, "2026-12-01")(0).Lines.Where(Function(l) l = blank).Count())
        ' 60 products: none.
        Assert.DoesNotContain(blank, Print(1, "TEST", 1, "2026-12-03").SelectMany(Function(p) p.Lines))
    End Sub

    <Fact>
    Public Sub AddsATaxSummaryRowForEachTaxAfterTheFirst()
        Dim twoTaxes As List(Of String) = Print(1, "GRN", 1, "2026-12-01")(0).Lines
        Assert.Equal(New String() {" | IGST 12% |  |  |  |  |  |  | 12 | % | 923.04", " | IGST 18% |  |  |  |  |  |  | 18 | % | 788.40"},
                     twoTaxes.SkipWhile(Function(l) Not l.Contains("Sub Total")).Skip(1).Take(2).ToArray())
        Dim oneTax As List(Of String) = Print(2, "TEST", 3, "2026-12-03")(0).Lines
        Assert.Equal(New String() {" | IGST 18% |  |  |  |  |  |  | 18 | % | 129", " | Total |  |  |  |  |  | 13 |  |  | ₹ 844"},
                     oneTax.SkipWhile(Function(l) Not l.Contains("Sub Total")).Skip(1).Take(2).ToArray())
    End Sub

End Class

Public Class AmountInWordsTests

    <Theory>
    <InlineData("0", "Rupees Zero Only")>
    <InlineData("19.05", "Rupees Nineteen and Five Paise Only")>
    <InlineData("1711.44", "Rupees One Thousand Seven Hundred Eleven and Forty Four Paise Only")>
    <InlineData("250000", "Rupees Two Lakh Fifty Thousand Only")>
    <InlineData("123456789.5", "Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine and Fifty Paise Only")>
    Public Sub WritesRupeesAndPaiseInTheIndianSystem(ByVal amount As String, ByVal words As String)
        Assert.Equal(words, Fennoren.Web.Help.Helper.AmountInWords(amount))
    End Sub

End Class
