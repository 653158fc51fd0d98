' Builds a two-part goods-receipt invoice printout with DevExpress reports: a main item report and
' a tax summary report whose pages are appended after the main report's pages. CreatePrint opens
' the class's connection and loads the transaction header and line details as XML, from temporary
' or regular sources depending on isTempGRN. It then reads store and supplier details from stored
' procedures and fills the labels on both reports, usually preferring header values over master
' data. Next it binds the product rows and two tax breakup results, pads the item grid with blank
' rows and adds one table row for each tax line after the first. Finally it renders both documents
' and returns the main one. The properties hold the transaction key and print mode and must be set
' before CreatePrint runs; any exception is rethrown with an "Invoice Print-" prefix, and the
' Finally block closes the connection if it is not already closed.
Imports System.Collections.Generic
Imports System.Text
Imports System.IO
Imports Fennoren.Web.Help
Imports System.Data.Common
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing

Public Class IxnoLio
    Implements Fennoren.Shopaid.Interfaces.IInvoicePrint

    ''' <summary>
    ''' Connection opened at the start of CreatePrint and used by every query in it; the Finally
    ''' block closes it, so it is only open during a single CreatePrint call.
    ''' </summary>
    Private Con As DbConnection

    ''' <summary>
    ''' Returns the main RIxnoLio report typed as Object, as the interface requires. By then it is
    ''' rendered and holds the sub-report's pages after its own. Every failure in the body surfaces
    ''' as an ApplicationException whose message is "Invoice Print-" followed by the inner message.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.CreatePrint
        Dim sBrandOrSetupName As String = ""
        Dim DetailXML As String
        Dim ds1, ds As DataSet
        Dim sHdrCopyXML As String
        Dim HdrCopyDs As DataSet
        Dim sInvNo As String
        Dim ht As Hashtable
        Dim qty_precision, amt_precision As String
        Dim Invoice As RIxnoLio
        Dim InvoiceSub As RIxnoLioSub
        Dim sReader As StringReader
        Dim sGSTInDetailsXML As String
        Dim StrgxmlDetailGSTin As System.Xml.XmlNode
        Dim xmlDocumentGSTin As System.Xml.XmlDocument
        Dim sDate As String
        Dim StrgxmlDetailGSTinSupp As System.Xml.XmlNode
        Dim xmlDocumentGSTinSupp As System.Xml.XmlDocument
        Dim totalquantity, totalFree, totalNetamt, totaltax As Double
        Try
            ' The state check lets this work whether or not the helper returns a connection that
            ' is already open.
            Con = Web.Help.Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then Con.Open()

            ' The header and detail helpers get the date as a yyyy-MM-dd string; the later tax
            ' breakup calls get the DateTime value itself.
            sDate = Format(Print_TransactionDate, "yyyy-MM-dd")
            Dim store As New Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            ' amt_precision is a format string built from the store's precision and used by every
            ' amount Format call below; qty_precision "0" rounds the quantity total to a whole
            ' number, so 12.6 prints as 13.
            amt_precision = Web.Help.Helper.GetPrecision4FormatFnc(store.Precision)
            Dim iGSTPrintConfigColumn As Integer = Web.Help.Helper.GetOptionValue4ParamKey("GSTPrintConfigColumn", Print_StoreCode, Con, Nothing)
            qty_precision = "0"
            Invoice = New RIxnoLio
            InvoiceSub = New RIxnoLioSub

            ' Parameter set for the header and detail helpers only; the tax breakup calls further
            ' down build their own Hashtable with different keys.
            ht = New Hashtable()
            ht.Add("gDate", sDate)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("SCode", Print_StoreCode)
            sInvNo = Print_TransactionSeries & Print_TransactionNumber
            ' isTempGRN picks the temporary versions of both the header and the detail helpers, so
            ' the header and the lines always come from the same kind of source.
            If isTempGRN Then
                sHdrCopyXML = Web.Util4InvoicePrint.InvoicePrintHelper.GetTempInvoiceCopyHeader4Print(Con, ht)
            Else
                sHdrCopyXML = Web.Util4InvoicePrint.InvoicePrintHelper.GetInvoiceCopyHeader4Print(Con, ht)
            End If

            If isTempGRN Then
                DetailXML = Web.Util4InvoicePrint.InvoicePrintHelper.GetTempInvoiceCopyDetail4Print(Con, ht, 0)
            Else
                DetailXML = Web.Util4InvoicePrint.InvoicePrintHelper.GetInvoiceCopyDetail4Print(Con, ht, 0)
            End If


            ' Any reply without the root tag is treated as a failure, and its whole text goes into
            ' the exception message with a procedure name appended. Only Tables(0).Rows(0) of the
            ' header is read below, so every header field comes from that first row.
            If sHdrCopyXML.Contains("<InvoiceCopy>") Then
                sReader = New StringReader(sHdrCopyXML)
                HdrCopyDs = New DataSet
                HdrCopyDs.ReadXml(sReader)
            Else
                Throw New ApplicationException(sHdrCopyXML & " - ssp_InvoiceCopyTempHeaderXML")
            End If

            If DetailXML.Contains("<InvoiceDetails>") Then
                sReader = New StringReader(DetailXML)
                ds = New DataSet
                ds.ReadXml(sReader)
                ' The rename is needed because the DataMember and all "ProductDetail.*" binding
                ' paths below refer to this table by name.
                ds.Tables(0).TableName = "ProductDetail"
            Else
                Throw New ApplicationException(DetailXML & " - ssp_InvoiceCopyTempDetailXML")
            End If

            Dim sGSTin As New StringBuilder
            Dim sGSTinsupp As New StringBuilder
            ' Store master details come back as one XML string; the same root-tag test turns an
            ' unexpected reply into an exception.
            sGSTInDetailsXML = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Print_StoreCode))
            If sGSTInDetailsXML.Contains("<StoreDetails>") Then
                xmlDocumentGSTin = New System.Xml.XmlDocument
                xmlDocumentGSTin.LoadXml(sGSTInDetailsXML)
            Else
                Throw New ApplicationException(sGSTInDetailsXML & "-ssp_GetStoreDetails4PrintOut")
            End If
            ' Only the first Store node is used. Each attribute is tested for Nothing and for
            ' empty text before use, so a missing value just leaves out its line.
            StrgxmlDetailGSTin = xmlDocumentGSTin.SelectSingleNode("//StoreDetails/Store")

            ' The brand name wins as the recipient name on both reports, and the store name then
            ' becomes the first address line. With no brand, the store name is the recipient name
            ' and no address line is added for it. For example, brand "B" and store "S" give the
            ' name "B" and an address starting "S,".
            If Not StrgxmlDetailGSTin.Attributes("StoreBrandName") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("StoreBrandName").Value <> "" Then
                Invoice.lblToName.Text = StrgxmlDetailGSTin.Attributes("StoreBrandName").Value
                InvoiceSub.lblParty.Text = StrgxmlDetailGSTin.Attributes("StoreBrandName").Value
                If Not StrgxmlDetailGSTin.Attributes("StoreName") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("StoreName").Value <> "" Then
                    sGSTin.Append(StrgxmlDetailGSTin.Attributes("StoreName").Value & "," & vbNewLine)
                End If
            ElseIf Not StrgxmlDetailGSTin.Attributes("StoreName") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("StoreName").Value <> "" Then
                Invoice.lblToName.Text = StrgxmlDetailGSTin.Attributes("StoreName").Value
                InvoiceSub.lblParty.Text = StrgxmlDetailGSTin.Attributes("StoreName").Value
            End If

            ' Address lines end with a comma and a newline.
            If Not StrgxmlDetailGSTin.Attributes("Address1") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("Address1").Value <> "" Then
                sGSTin.Append(StrgxmlDetailGSTin.Attributes("Address1").Value & "," & vbNewLine)
            End If
            If Not StrgxmlDetailGSTin.Attributes("Address2") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("Address2").Value <> "" Then
                sGSTin.Append(StrgxmlDetailGSTin.Attributes("Address2").Value & "," & vbNewLine)
            End If
            If Not StrgxmlDetailGSTin.Attributes("Address3") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("Address3").Value <> "" Then
                sGSTin.Append(StrgxmlDetailGSTin.Attributes("Address3").Value & "," & vbNewLine)
            End If

            ' A pincode prints only next to a city, as "City-123456." with a closing full stop; a
            ' pincode without a city is dropped.
            If Not StrgxmlDetailGSTin.Attributes("CityName") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("CityName").Value <> "" Then
                If Not StrgxmlDetailGSTin.Attributes("Pincode") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("Pincode").Value <> "" Then
                    sGSTin.Append(StrgxmlDetailGSTin.Attributes("CityName").Value & "-" & StrgxmlDetailGSTin.Attributes("Pincode").Value & "." & vbNewLine)
                Else
                    sGSTin.Append(StrgxmlDetailGSTin.Attributes("CityName").Value & "." & vbNewLine)
                End If
            End If
            ' The phone line uses the landline attribute only.
            If Not StrgxmlDetailGSTin.Attributes("LandLine") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("LandLine").Value <> "" Then
                sGSTin.Append("Phone : " & StrgxmlDetailGSTin.Attributes("LandLine").Value & vbNewLine)
            End If
            ' A GSTIN on the transaction header overrides the store master GSTNumber; the master
            ' value is used only when the header's is empty.
            If HdrCopyDs.Tables(0).Rows(0)("StoreGSTIN") <> "" Then

                sGSTin.Append("GSTIN  : " & HdrCopyDs.Tables(0).Rows(0)("StoreGSTIN") & vbNewLine)

            ElseIf Not StrgxmlDetailGSTin.Attributes("GSTNumber") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("GSTNumber").Value <> "" Then
                sGSTin.Append("GSTIN  : " & StrgxmlDetailGSTin.Attributes("GSTNumber").Value & vbNewLine)
            End If

            If Not StrgxmlDetailGSTin.Attributes("CIN") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("CIN").Value <> "" Then
                sGSTin.Append("CIN    : " & StrgxmlDetailGSTin.Attributes("CIN").Value & vbNewLine)
            End If
            If Not StrgxmlDetailGSTin.Attributes("Email") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("Email").Value <> "" Then
                sGSTin.Append("Email  : " & StrgxmlDetailGSTin.Attributes("Email").Value & vbNewLine)
            End If
            ' With a state code the line reads "State Name : S,Code : C". Without one the code
            ' part is left out. Place of Supply always repeats the store's own state when a state
            ' name exists.
            If Not StrgxmlDetailGSTin.Attributes("StateName") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("StateName").Value <> "" Then
                If Not StrgxmlDetailGSTin.Attributes("GSTStateCode") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("GSTStateCode").Value <> "" Then
                    sGSTin.Append("State Name       : " & StrgxmlDetailGSTin.Attributes("StateName").Value & ",Code : " & StrgxmlDetailGSTin.Attributes("GSTStateCode").Value & vbNewLine)
                    sGSTin.Append("Place of Supply  : " & StrgxmlDetailGSTin.Attributes("StateName").Value & vbNewLine)
                Else
                    sGSTin.Append("State Name       : " & StrgxmlDetailGSTin.Attributes("StateName").Value & vbNewLine)
                    sGSTin.Append("Place of Supply  : " & StrgxmlDetailGSTin.Attributes("StateName").Value & vbNewLine)
                End If
            End If
            ' The same assembled block is the recipient address on both reports.
            Invoice.lblToStoreAddr.Text = sGSTin.ToString
            InvoiceSub.lblPartyAddr.Text = sGSTin.ToString

            ' The supplier lookup is keyed by the header's SupplierCode and goes through the same
            ' root-tag check as the store lookup.
            Dim sSupplierGSTInDetailsXML As String = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", CStr(HdrCopyDs.Tables(0).Rows(0)("SupplierCode")))
            If sSupplierGSTInDetailsXML.Contains("<SupplierDetails>") Then
                xmlDocumentGSTinSupp = New System.Xml.XmlDocument
                xmlDocumentGSTinSupp.LoadXml(sSupplierGSTInDetailsXML)
            Else
                Throw New ApplicationException(sSupplierGSTInDetailsXML & "-ssp_GetSupplierDetails4PrintOut")
            End If
            StrgxmlDetailGSTinSupp = xmlDocumentGSTinSupp.SelectSingleNode("//SupplierDetails/Supplier")

            ' For the supplier name and address, the header row wins field by field, and the
            ' supplier master XML fills in only where the header value is empty.
            If HdrCopyDs.Tables(0).Rows(0)("SupplierName") <> "" Then
                Invoice.cellStrBrName.Text = HdrCopyDs.Tables(0).Rows(0)("SupplierName")
                InvoiceSub.lblFrom.Text = HdrCopyDs.Tables(0).Rows(0)("SupplierName")
            ElseIf Not StrgxmlDetailGSTinSupp.Attributes("SupplierName") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SupplierName").Value <> "" Then
                Invoice.cellStrBrName.Text = StrgxmlDetailGSTinSupp.Attributes("SupplierName").Value
                InvoiceSub.lblFrom.Text = StrgxmlDetailGSTinSupp.Attributes("SupplierName").Value
            End If

            If HdrCopyDs.Tables(0).Rows(0)("Address1") <> "" Then
                sGSTinsupp.Append(HdrCopyDs.Tables(0).Rows(0)("Address1") & "," & vbNewLine)

            ElseIf Not StrgxmlDetailGSTinSupp.Attributes("SPAddress1") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPAddress1").Value <> "" Then
                sGSTinsupp.Append(StrgxmlDetailGSTinSupp.Attributes("SPAddress1").Value & "," & vbNewLine)

            End If

            If HdrCopyDs.Tables(0).Rows(0)("Address2") <> "" Then
                sGSTinsupp.Append(HdrCopyDs.Tables(0).Rows(0)("Address2") & "," & vbNewLine)

            ElseIf Not StrgxmlDetailGSTinSupp.Attributes("SPAddress2") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPAddress2").Value <> "" Then
                sGSTinsupp.Append(StrgxmlDetailGSTinSupp.Attributes("SPAddress2").Value & "," & vbNewLine)

            End If

            If HdrCopyDs.Tables(0).Rows(0)("Address3") <> "" Then
                sGSTinsupp.Append(HdrCopyDs.Tables(0).Rows(0)("Address3") & "," & vbNewLine)

            ElseIf Not StrgxmlDetailGSTinSupp.Attributes("SPAddress3") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPAddress3").Value <> "" Then
                sGSTinsupp.Append(StrgxmlDetailGSTinSupp.Attributes("SPAddress3").Value & "," & vbNewLine)
            End If

            ' City and pincode are chosen as a pair. If the header has a city, the header pincode
            ' goes with it. Otherwise the master city and master pincode are used together, so a
            ' header pincode is ignored when the header city is empty.
            If HdrCopyDs.Tables(0).Rows(0)("CityName") <> "" Then
                If HdrCopyDs.Tables(0).Rows(0)("Pincode") <> "" Then
                    sGSTinsupp.Append(HdrCopyDs.Tables(0).Rows(0)("CityName") & "-" & HdrCopyDs.Tables(0).Rows(0)("Pincode") & "." & vbNewLine)
                Else
                    sGSTinsupp.Append(HdrCopyDs.Tables(0).Rows(0)("CityName") & "." & vbNewLine)
                End If

            ElseIf Not StrgxmlDetailGSTinSupp.Attributes("SPCityName") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPCityName").Value <> "" Then

                If Not StrgxmlDetailGSTinSupp.Attributes("SPPinCode") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPPinCode").Value <> "" Then
                    sGSTinsupp.Append(StrgxmlDetailGSTinSupp.Attributes("SPCityName").Value & "-" & StrgxmlDetailGSTinSupp.Attributes("SPPinCode").Value & "." & vbNewLine)
                Else
                    sGSTinsupp.Append(StrgxmlDetailGSTinSupp.Attributes("SPCityName").Value & "." & vbNewLine)
                End If

            End If

            ' The header GSTIN is preferred; the master fallback version ends with an extra comma.
            If HdrCopyDs.Tables(0).Rows(0)("GSTNumber") <> "" Then
                sGSTinsupp.Append("GSTIN/UIN        : " & HdrCopyDs.Tables(0).Rows(0)("GSTNumber") & vbNewLine)

            ElseIf Not StrgxmlDetailGSTinSupp.Attributes("GSTNumber") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("GSTNumber").Value <> "" Then
                sGSTinsupp.Append("GSTIN/UIN        : " & StrgxmlDetailGSTinSupp.Attributes("GSTNumber").Value & "," & vbNewLine)

            End If


            ' CIN and email have no header counterpart and come only from the supplier master.
            If Not StrgxmlDetailGSTinSupp.Attributes("CIN") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("CIN").Value <> "" Then
                sGSTinsupp.Append("CIN              : " & StrgxmlDetailGSTinSupp.Attributes("CIN").Value & vbNewLine)
            End If
            If Not StrgxmlDetailGSTinSupp.Attributes("SPEmail") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPEmail").Value <> "" Then
                sGSTinsupp.Append("Email            : " & StrgxmlDetailGSTinSupp.Attributes("SPEmail").Value & "," & vbNewLine)
            End If
            ' The supplier state line needs both a state name and a GST state code. If either is
            ' missing, the whole line is left out, unlike the store block, which prints the state
            ' without a code.
            If Not StrgxmlDetailGSTinSupp.Attributes("SPStateName") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("SPStateName").Value <> "" AndAlso Not StrgxmlDetailGSTinSupp.Attributes("GSTStateCode") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("GSTStateCode").Value <> "" Then
                sGSTinsupp.Append("State Name       : " & StrgxmlDetailGSTinSupp.Attributes("SPStateName").Value & ",Code : " & StrgxmlDetailGSTinSupp.Attributes("GSTStateCode").Value & vbNewLine)
            End If

            ' PAN appears on the main report only and gets a ": " prefix, because the label text
            ' follows a caption.
            If Not StrgxmlDetailGSTinSupp.Attributes("PANNumber") Is Nothing AndAlso StrgxmlDetailGSTinSupp.Attributes("PANNumber").Value <> "" Then
                Invoice.lblCompanyPAN.Text = ": " & StrgxmlDetailGSTinSupp.Attributes("PANNumber").Value
            End If

            Invoice.lblStoreAdd.Text = sGSTinsupp.ToString
            InvoiceSub.lblfromAddr.Text = sGSTinsupp.ToString

            ' "" or "0" gives ORIGINAL, "1" DUPLICATE and "2" TRIPLICATE; any other text is
            ' printed as given. Because VB compares Nothing as equal to "", an unset Mode also
            ' prints ORIGINAL.
            If Not Mode = "" Then
                If Mode = "0" Then
                    Invoice.lblOriginal.Text = "(ORIGINAL FOR RECIPIENT)"
                    InvoiceSub.lblOriginal.Text = "(ORIGINAL FOR RECIPIENT)"
                ElseIf Mode = "1" Then
                    Invoice.lblOriginal.Text = "(DUPLICATE FOR RECIPIENT)"
                    InvoiceSub.lblOriginal.Text = "(DUPLICATE FOR RECIPIENT)"
                ElseIf Mode = "2" Then
                    Invoice.lblOriginal.Text = "(TRIPLICATE FOR RECIPIENT)"
                    InvoiceSub.lblOriginal.Text = "(TRIPLICATE FOR RECIPIENT)"
                Else
                    Invoice.lblOriginal.Text = Mode
                    InvoiceSub.lblOriginal.Text = Mode
                End If
            Else
                Invoice.lblOriginal.Text = "(ORIGINAL FOR RECIPIENT)"
                InvoiceSub.lblOriginal.Text = "(ORIGINAL FOR RECIPIENT)"
            End If


            Dim transTempValidity As Integer = HdrCopyDs.Tables(0).Rows(0)("TransactionValidity")
            Dim iTransId As Integer = HdrCopyDs.Tables(0).Rows(0)("TransId")

            ' This name feeds the "for ..." line above the signature; without a brand it falls
            ' back to the client name from setup.
            If Not StrgxmlDetailGSTin.Attributes("StoreBrandName") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("StoreBrandName").Value <> "" Then
                sBrandOrSetupName = StrgxmlDetailGSTin.Attributes("StoreBrandName").Value
            Else
                sBrandOrSetupName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If

            ' The printed number is the series plus the header's GRNNumber, not the requested
            ' TransactionNumber.
            Invoice.lblInvoiceNo.Text = Print_TransactionSeries & HdrCopyDs.Tables(0).Rows(0)("GRNNumber")
            InvoiceSub.lblInvNo.Text = Print_TransactionSeries & HdrCopyDs.Tables(0).Rows(0)("GRNNumber")

            Invoice.lblInvDate.Text = HdrCopyDs.Tables(0).Rows(0)("GRNDate")
            InvoiceSub.lblInvDate.Text = HdrCopyDs.Tables(0).Rows(0)("GRNDate")
            ' The buyer order number comes from AdditionalInformation, and its date reuses
            ' GRNDate.
            Invoice.lblBuyOrdNo.Text = HdrCopyDs.Tables(0).Rows(0)("AdditionalInformation")
            Invoice.lblBuyOrdDate.Text = HdrCopyDs.Tables(0).Rows(0)("GRNDate")

            ' Contact person, email and mobile come from the store master; when an attribute is
            ' missing, the label keeps whatever text it already had.
            If Not StrgxmlDetailGSTin.Attributes("ContactPerson") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("ContactPerson").Value <> "" Then
                Invoice.lblCustomerName.Text = StrgxmlDetailGSTin.Attributes("ContactPerson").Value
                InvoiceSub.lblCustomerName.Text = StrgxmlDetailGSTin.Attributes("ContactPerson").Value
            End If

            If Not StrgxmlDetailGSTin.Attributes("CPEmailID") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("CPEmailID").Value <> "" Then
                Invoice.lblEmail.Text = StrgxmlDetailGSTin.Attributes("CPEmailID").Value
                InvoiceSub.lblEmail.Text = StrgxmlDetailGSTin.Attributes("CPEmailID").Value
            End If

            If Not StrgxmlDetailGSTin.Attributes("CPMobile") Is Nothing AndAlso StrgxmlDetailGSTin.Attributes("CPMobile").Value <> "" Then
                Invoice.lblContact.Text = StrgxmlDetailGSTin.Attributes("CPMobile").Value
                InvoiceSub.lblContact.Text = StrgxmlDetailGSTin.Attributes("CPMobile").Value
            End If
            ' First tax breakup request, which passes Mode 2. The second request further down
            ' leaves Mode out, and each result feeds a different report.
            ht = New Hashtable()
            ht.Add("TransDate", Print_TransactionDate)
            ht.Add("TransSeries", Print_TransactionSeries)
            ht.Add("TransNumber", Print_TransactionNumber)
            ht.Add("StoreCode", Print_StoreCode)
            ht.Add("TerminalNumber", Print_TerminalNumber)
            ht.Add("Mode", 2)
            ht.Add("TransID", HdrCopyDs.Tables(0).Rows(0)("TransId"))
            ds1 = New DataSet()

            Web.Help.Helper.GetTaxBreakUpResult(Con, ht, "SSP_GetTaxBreakUp4Transaction", True, Nothing, ds1, Nothing, Nothing)
            Dim taxamt, netamount As Double
            ' Tax and gross amounts are overwritten with formatted strings and then parsed back
            ' with CDbl for the totals. The totals therefore add the same rounded figures shown on
            ' each row. After "%" is appended, EffectiveTaxPer in this table is display text only.
            For Each dr As DataRow In ds1.Tables(0).Rows
                dr("EffectiveTaxPer") = CStr(dr("EffectiveTaxPer")) & "%"
                dr("TaxAmount") = Format(CDbl(dr("TaxAmount")), amt_precision)
                dr("GrossAmount") = Format(CDbl(dr("GrossAmount")), amt_precision)

                netamount = netamount + CDbl(dr("GrossAmount"))
                taxamt = taxamt + CDbl(dr("TaxAmount"))
            Next

            ' The sub-report binds to the HSNDetail table of this result, and its cells show the
            ' formatted strings written by the loop above.
            InvoiceSub.DataSource = ds1
            InvoiceSub.DataMember = "HSNDetail"
            InvoiceSub.cellHSNSAC.DataBindings.Add("Text", ds1, "HSNDetail.HSNCode")
            InvoiceSub.cellTaxable.DataBindings.Add("Text", ds1, "HSNDetail.GrossAmount")
            InvoiceSub.cellRate.DataBindings.Add("Text", ds1, "HSNDetail.EffectiveTaxPer")
            InvoiceSub.cellRAmount.DataBindings.Add("Text", ds1, "HSNDetail.TaxAmount")
            InvoiceSub.cellAmount.DataBindings.Add("Text", ds1, "HSNDetail.TaxAmount")
            ' Totals are set as fixed text from the running sums, not bound, so they print once
            ' rather than per row.
            InvoiceSub.cellTotTaxable.Text = Format(netamount, amt_precision)
            InvoiceSub.cellTAmount.Text = Format(taxamt, amt_precision)
            InvoiceSub.cellTotRAmount.Text = Format(taxamt, amt_precision)

            ' The sub-report's amount in words spells out the summed tax; the main report's spells
            ' out the header NetAmount.
            InvoiceSub.lblAmtInWords.Text = Web.Help.Helper.AmountInWords(CStr(taxamt))
            Dim taxtype As Integer = HdrCopyDs.Tables(0).Rows(0)("TaxType")
            Invoice.lblAmtInWords.Text = Web.Help.Helper.AmountInWords(CStr(HdrCopyDs.Tables(0).Rows(0)("NetAmount")))
            Invoice.DataSource = ds
            Invoice.DataMember = "ProductDetail"

            Dim col1 As String = ""
            ' Each product row's unit and batch text is cut to at most eight characters.
            ' Quantities are made positive (-5 becomes 5) before they are summed, and the rate
            ' gets a "%" sign. This loop must run before the padding below, because the blank rows
            ' added there hold DBNull, which CDbl cannot convert.
            For Each dr As DataRow In ds.Tables(0).Rows
                col1 = dr("ConfigColName")


                dr("UnitDesc") = Left(dr("UnitDesc"), 8)
                dr("BatchDescription") = Left(dr("BatchDescription"), 8)
                dr("StockReceivedNew") = Math.Abs(CDbl(dr("StockReceivedNew")))
                dr("FreeQty") = Math.Abs(CDbl(dr("FreeQty")))
                dr("EffectiveTaxPer") = dr("EffectiveTaxPer") & "%"
                totaltax = totaltax + CDbl(dr("TotalTax"))
                totalquantity = totalquantity + CDbl(dr("StockReceivedNew"))
                totalFree = totalFree + CDbl(dr("FreeQty"))
                totalNetamt = totalNetamt + CDbl(dr("BaseValue"))

            Next
            ' Counts the rows of the first tax breakup, which is still in ds1 at this point; it is
            ' replaced further down.
            Dim iRowsAdded As Integer = 0
            If ds1.Tables(0).Rows.Count > 0 Then
                iRowsAdded = ds1.Tables(0).Rows.Count
            End If

            ' Blank rows bring product rows plus tax rows up to eleven. For example, 4 products
            ' and 3 tax rows make 7, so the loop runs from 8 to 11 and adds 4 blank rows. Nothing
            ' is added when there are no products or when the sum is already over eleven.
            If ds.Tables(0).Rows.Count > 0 AndAlso (ds.Tables(0).Rows.Count + iRowsAdded <= 11) Then
                For i As Integer = ds.Tables(0).Rows.Count + iRowsAdded + 1 To 11
                    ds.Tables(0).Rows.Add()
                Next i
            End If
            ' Commits the edits and the added rows, so the table has no pending changes when it is
            ' bound.
            ds.Tables(0).AcceptChanges()


            ' Bindings are added after the data is final; each cell reads the matching column of
            ' the current ProductDetail row.
            Invoice.cellSno.DataBindings.Add("Text", ds, "ProductDetail.SNo")
            Invoice.cellproductname.DataBindings.Add("Text", ds, "ProductDetail.ProductName")
            Invoice.cellHSN.DataBindings.Add("Text", ds, "ProductDetail.HSNCode")
            Invoice.cellGSTRate.DataBindings.Add("Text", ds, "ProductDetail.EffectiveTaxPer")
            Invoice.cellBatch.DataBindings.Add("Text", ds, "ProductDetail.BatchDescription")
            Invoice.cellMfgDate.DataBindings.Add("Text", ds, "ProductDetail.MfgDate")
            Invoice.cellExpDate.DataBindings.Add("Text", ds, "ProductDetail.ExpiryDateNew")
            Invoice.cellRate.DataBindings.Add("Text", ds, "ProductDetail.UnitPrice")
            Invoice.cellPer.DataBindings.Add("Text", ds, "ProductDetail.UnitDesc")

            ' The quantity and gross totals are the sums from the product loop, so padding rows do
            ' not affect them.
            Invoice.cellTQty.Text = Format(totalquantity, qty_precision)
            Invoice.cellTotGross.Text = Format(totalNetamt, amt_precision)
            ' The grand total uses the header's NetAmount with a rupee sign, not a sum of the
            ' printed rows.
            Invoice.cellTAmt.Text = "₹ " & Format(CDbl(HdrCopyDs.Tables(0).Rows(0)("NetAmount")), amt_precision)
            Invoice.cellQty.DataBindings.Add("Text", ds, "ProductDetail.StockReceivedNew")
            Invoice.cellAmt.DataBindings.Add("Text", ds, "ProductDetail.BaseValue")

            ' Second tax breakup request, without Mode; its rows fill the tax lines of the main
            ' report.
            ht = New Hashtable()
            ht.Add("TransDate", Print_TransactionDate)
            ht.Add("TransSeries", Print_TransactionSeries)
            ht.Add("TransNumber", Print_TransactionNumber)
            ht.Add("StoreCode", Print_StoreCode)
            ht.Add("TerminalNumber", Print_TerminalNumber)
            ht.Add("TransID", HdrCopyDs.Tables(0).Rows(0)("TransId"))
            ds1 = New DataSet()

            Web.Help.Helper.GetTaxBreakUpResult(Con, ht, "SSP_GetTaxBreakUp4Transaction", True, Nothing, ds1, Nothing, Nothing)

            ' One font object is shared by every cell in the rows built below.
            Dim fnt As New Font("Tahoma", 8, FontStyle.Regular)
            Dim dt As DataTable = ds1.Tables(0)
            For iRow As Integer = 0 To dt.Rows.Count - 1
                Dim dr As DataRow = dt.Rows(iRow)


                ' The first breakup row fills the fixed tax labels already on the report, and each
                ' later row gets a new table row. Val reads the leading number of a value and
                ' gives 0 when there is none, so an empty rate prints as 0.
                If iRow = 0 Then
                    If dr("Description") <> "" Then
                        Invoice.lblDTax.Text = dr("Description")
                    Else
                        Invoice.lblDTax.Text = ""
                    End If


                    If Val(dr("EffectiveTaxPer")) <> 0 Then
                        Invoice.lblEffect.Text = Val(dr("EffectiveTaxPer"))
                    Else
                        Invoice.lblEffect.Text = 0
                    End If
                    Invoice.lblPer.Text = "%"
                    If Val(dr("TotalTax")) <> 0 Then
                        Invoice.lblDAmount.Text = Format(Val(dr("TotalTax")), amt_precision)
                    Else
                        Invoice.lblDAmount.Text = amt_precision
                    End If

                Else
                    ' The eleven cell widths (32+212+67+54+92+59+60+42+67+32+93) add up to 810,
                    ' the row width, so the new row lines up with the table. Only the description,
                    ' rate, "%" and amount cells carry text.
                    Dim tRow As XRTableRow = New XRTableRow()
                    tRow.Font = fnt
                    tRow.Height = 18
                    tRow.Width = 810
                    Dim tCell As XRTableCell = New XRTableCell()
                    tCell.Width = 32
                    tCell.Text = ""
                    tCell.TextAlignment = TextAlignment.MiddleLeft
                    tCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
                    tCell.BorderColor = Color.Black
                    tCell.Font = fnt
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 212
                    ' The description cell is right-aligned and has a left border, unlike the
                    ' cells after it, which carry only right and bottom borders.
                    tCell.Text = Format(dr("Description"), "")
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
                    tCell.BorderColor = Color.Black
                    tCell.Font = fnt
                    tRow.Cells.Add(tCell)


                    tCell = New XRTableCell()
                    tCell.Width = 67
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = ""
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)



                    tCell = New XRTableCell()
                    tCell.Width = 54
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = ""
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 92
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = ""
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 59
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = ""

                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 60
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = ""
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 42
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = ""

                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 67
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    ' The rate is shown as a bare number, and the next cell holds the "%" sign,
                    ' matching the first row's separate lblEffect and lblPer labels.
                    tCell.Text = Val(dr("EffectiveTaxPer"))
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 32
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    tCell.Text = "%"
                    tCell.TextAlignment = TextAlignment.MiddleLeft
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tRow.Cells.Add(tCell)

                    tCell = New XRTableCell()
                    tCell.Width = 93
                    tCell.Font = fnt
                    tCell.BorderColor = Color.Black
                    ' The tax amount uses the same amount format as the rest of the report.
                    tCell.Text = Format(Val(dr("TotalTax")), amt_precision)
                    tCell.Borders = BorderSide.Right Or BorderSide.Bottom
                    tCell.TextAlignment = TextAlignment.MiddleRight
                    tRow.Cells.Add(tCell)

                    ' Rows are appended in breakup order below the rows XrTable7 already has.
                    Invoice.XrTable7.Rows.Add(tRow)
                End If
            Next
            ' The signature block reads "for " plus the brand or client name on both reports.
            Invoice.BrandORsetupName.Text = "for " & sBrandOrSetupName
            InvoiceSub.BrandORsetupName.Text = "for " & sBrandOrSetupName
            Invoice.lblSign.Text = "Authorised Signatory"
            InvoiceSub.lblSign.Text = "Authorised Signatory"


            ' Pages only exist after CreateDocument, so both reports must be rendered before the
            ' sub-report's pages can be appended after the main report's.
            Invoice.CreateDocument()
            InvoiceSub.CreateDocument()

            Invoice.Pages.AddRange(InvoiceSub.Pages)
            Return Invoice

        Catch ex As Exception
            ' Every exception is rethrown as an ApplicationException carrying only the prefixed
            ' message text.
            Throw New ApplicationException("Invoice Print-" & ex.Message)
        Finally
            ' The connection is closed here whether CreatePrint succeeds or fails.
            If Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
    End Function

    Private Print_FilePath As String
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.FilePath
        Get
            Return Print_FilePath

        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Private Print_Mode As String
    ''' <summary>
    ''' Chooses the copy caption printed on both reports, as mapped in CreatePrint.
    ''' </summary>
    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.Mode
        Get
            Return Print_Mode

        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    ''' <summary>
    ''' Keys the store lookup, the header and detail helpers and both tax breakup calls.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.StoreCode
        Get
            Return Print_StoreCode

        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    ''' <summary>
    ''' Passed only to the two tax breakup calls.
    ''' </summary>
    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TerminalNumber
        Get
            Return Print_TerminalNumber

        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as a yyyy-MM-dd string to the header and detail helpers, and as a DateTime to the tax
    ''' breakup calls.
    ''' </summary>
    Private Print_TransactionDate As DateTime
    Public Property TransactionDate() As DateTime Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TransactionDate
        Get
            Return Print_TransactionDate


        End Get
        Set(ByVal value As System.DateTime)
            Print_TransactionDate = value
        End Set
    End Property
    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TransactionNumber
        Get
            Return Print_TransactionNumber

        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Prefixes the printed invoice number and is part of every lookup key.
    ''' </summary>
    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TransactionSeries
        Get
            Return Print_TransactionSeries

        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    Private Print_Type As String
    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.Type
        Get
            Return Print_Type

        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
    Private Print_isTempGrn As Boolean
    ''' <summary>
    ''' When True, CreatePrint reads the header and details from the temporary helper variants.
    ''' </summary>
    Public Property isTempGRN() As Boolean Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.isTempGRN
        Get
            Return Print_isTempGrn
        End Get
        Set(ByVal value As Boolean)
            Print_isTempGrn = value
        End Set
    End Property
    Private Print_ImagePath As String
    Public Property ImagePath() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

End Class
