' Builds a printable goods-receipt or purchase-return slip as a report object. A caller sets the
' transaction key through the properties (store, terminal, date, series, number, temp flag and
' print type) and then calls CreatePrint. CreatePrint opens a connection and pulls header and
' detail XML through InvoicePrintHelper, then supplier and store details through stored
' procedures, and fills report cells and row bindings from them. The TransID of the header row
' picks the heading, which quantity columns are bound and whether the return request cells are
' filled. The connection and running totals are fields shared within one CreatePrint call, and the
' connection is closed in its Finally block.
Imports System
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Help4Sql
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4InvoicePrint
Imports Fennoren.Web.Util4InvoicePrint.InvoicePrintHelper
Imports System.IO
Imports System.Xml
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Collections
Imports System.Web
Imports Fennoren.Shopaid.Data4Sql.Store
Imports Fennoren.Shopaid.Data4Sql.PRRequestHeader
Imports Fennoren.Shopaid.Data4Sql.PRPlanMaster
Imports DevExpress.XtraReports.UI


''' <summary>
''' Each instance prints one transaction. The key properties must be set before CreatePrint, because
''' it reads only the backing Print_ fields.
''' </summary>
Public Class Rendatro : Implements IInvoicePrint
    ''' <summary>
    ''' Print_StoreCode keys the store record, both stored procedure lookups, the option lookups and
    ''' the terms file name.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_isTempGrn As Boolean
    Private Print_ImagePath As String
    ''' <summary>
    ''' Held as a field so the Finally block of CreatePrint can close whatever connection the Try
    ''' block opened.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private ParentFolderName As String
    Private ParamTable As Hashtable
    ''' <summary>
    ''' Running quantity totals of the slip. CreatePrint starts them from zero, so each slip counts
    ''' only its own lines.
    ''' </summary>
    Private TotalQuantity As Double
    ''' <summary>
    ''' Sum of absolute StockReceivedNew values over the detail rows. For TransID 3 it prints as the
    ''' case total, and for TransID 4 as the main quantity total.
    ''' </summary>
    Private TotalQunatity4Case As Double

    ''' <summary>
    ''' Returns the filled report. Any failure is rethrown as an ApplicationException whose message
    ''' ends with the last step marker reached, which locates the failing section.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IInvoicePrint.CreatePrint
        Dim currentStep As String

        Try
            ' currentStep is updated as each section starts, so the catch block can report how far
            ' the build got.
            currentStep = "1"
            ' Totals restart at zero so a second call on the same instance does not add the
            ' earlier slip's quantities.
            TotalQuantity = 0
            TotalQunatity4Case = 0

            Dim ReturnValue As String
            Dim INDENTNO As String = ""
            Dim EffectPrecision As String
            Dim rptInvoice As New RRendatro()
            Dim ht As Hashtable = New Hashtable()

            ' The helper may hand back an already open connection, so Open is called only when it
            ' is not open.
            Con = Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            currentStep = "2"

            ' Only the exact series "PR" switches the two captions to return wording. Every other
            ' series keeps the GRN captions.
            If Print_TransactionSeries = "PR" Then
                rptInvoice.XrTableCell6.Text = "Ret No./Dt. "
                rptInvoice.XrTableCell17.Text = "Ret Amt "
            Else
                rptInvoice.XrTableCell6.Text = "GRN No./Dt."
                rptInvoice.XrTableCell17.Text = "GRN Amt  "
            End If



            ' The store record's Precision is turned into a format string, which is used later for
            ' the quantity and base value totals.
            Dim st As New Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            EffectPrecision = Helper.GetPrecision4FormatFnc(st.Precision)

            ' The same key table is passed to both the header and the detail helper, so the header
            ' and the lines describe one transaction.
            ht.Add("gDate", Print_TransactionDate)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("SCode", Print_StoreCode)

            Dim InvStr As String
            ' Series and number are joined without a separator, e.g. "PR" and 152 give "PR152",
            ' printed later as "PR152/<GRNDate>".
            InvStr = Print_TransactionSeries & Print_TransactionNumber

            ' The temp flag picks the temp helpers for both header and details, so both reads come
            ' from the same set of records.
            If Print_isTempGrn Then
                ReturnValue = InvoicePrintHelper.GetTempInvoiceCopyHeader4Print(Con, ht)
            Else
                ReturnValue = InvoicePrintHelper.GetInvoiceCopyHeader4Print(Con, ht)
            End If

            currentStep = "3"

            Dim DetailsTable As String
            If Print_isTempGrn Then
                DetailsTable = InvoicePrintHelper.GetTempInvoiceCopyDetail4Print(Con, ht, 0)
            Else
                DetailsTable = InvoicePrintHelper.GetInvoiceCopyDetail4Print(Con, ht, 0)
            End If


            currentStep = "4"

            Dim xmlReader As StringReader
            Dim dsHeader As DataSet
            If Not ReturnValue Is Nothing Then
                ' Only header XML with an InvoiceCopy element is loaded. Any other text, such as a
                ' message from the helper, is raised as the error.
                If ReturnValue.Contains("<InvoiceCopy>") Then
                    xmlReader = New StringReader(ReturnValue)
                    dsHeader = New DataSet()
                    dsHeader.ReadXml(xmlReader)
                Else
                    Throw New System.ApplicationException(ReturnValue)
                End If
            End If

            currentStep = "5"

            Dim dsdetails As DataSet
            If Not DetailsTable Is Nothing Then
                ' Text without the InvoiceDetails element is raised as the error, in the same way
                ' as the header check.
                If DetailsTable.Contains("<InvoiceDetails>") Then
                    xmlReader = New StringReader(DetailsTable)
                    dsdetails = New DataSet()
                    dsdetails.ReadXml(xmlReader)
                    ' The table is renamed because DataMember and every binding path below refer
                    ' to "Products".
                    dsdetails.Tables(0).TableName = "Products"
                Else
                    Throw New System.ApplicationException(DetailsTable)
                End If
            End If

            currentStep = "6"

            Dim spdetails As String = ""
            Dim xmldocSP As XmlDocument
            Dim nodeSP As XmlNode
            ' The supplier is looked up only when the header has a row and a non-empty
            ' SupplierCode. Otherwise nodeSP stays Nothing and the supplier block below is
            ' skipped.
            If dsHeader.Tables(0).Rows.Count > 0 Then
                If dsHeader.Tables(0).Rows(0)("SupplierCode") <> "" Then
                    ' The procedure returns XML text. Anything without a SupplierDetails element
                    ' is raised with the procedure name appended, so the message shows which
                    ' lookup failed.
                    spdetails = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", dsHeader.Tables(0).Rows(0)("SupplierCode"))
                    If spdetails.Contains("<SupplierDetails>") Then
                        xmldocSP = New XmlDocument
                        xmldocSP.LoadXml(spdetails)
                    Else
                        Throw New System.ApplicationException(spdetails + "-ssp_GetSupplierDetails4PrintOut")
                    End If
                    nodeSP = xmldocSP.SelectSingleNode("//SupplierDetails/Supplier")
                End If
            End If

            currentStep = "7"

            ' TransID 4 fills the return request number, request date (dd/MM/yyyy) and plan name
            ' from the request header matching this return. The plan is found through that
            ' header's PRPlanCode.
            If dsHeader.Tables(0).Rows(0)("TransID") = 4 Then
                Try
                    ' Single quotes in the series are doubled so the filter text stays well
                    ' formed. The date is written as yyyy-MM-dd, which the database reads the
                    ' same whatever the culture.
                    Dim strFilter As String = "ReturnDate='" & Format(Print_TransactionDate, "yyyy-MM-dd") & "' And ReturnSeries='" & Replace(Print_TransactionSeries, "'", "''") & "' And ReturnStoreCode=" & Print_StoreCode & " And ReturnNumber=" & Print_TransactionNumber & " And ReturnTerminalNumber=" & Print_TerminalNumber & ""

                    ' The request header is located by the full return key: date, series, store,
                    ' number and terminal.
                    Dim PRRequestHeader1 As New Data4Sql.PRRequestHeader(strFilter, Con)
                    Dim PRPlanMaster1 As New Data4Sql.PRPlanMaster("PRPlanCode=" & PRRequestHeader1.PRPlanCode, Con)

                    rptInvoice.cellReqNo.Text = PRRequestHeader1.ReturnSeries.ToString & PRRequestHeader1.ReturnNumber.ToString
                    rptInvoice.cellReqDate.Text = PRRequestHeader1.RequestDate.ToString("dd/MM/yyyy")
                    rptInvoice.cellPlanName.Text = PRPlanMaster1.PRPlanName.ToString

                Catch ex As Exception
                    ' Any failure while loading the request or plan is caught here, so a return
                    ' without a matching request still prints. The six cells listed are blanked
                    ' instead.
                    rptInvoice.cellRqNo.Text = ""
                    rptInvoice.XrTableCell45.Text = ""
                    rptInvoice.XrTableCell48.Text = ""

                    rptInvoice.XrTableCell43.Text = ""
                    rptInvoice.XrTableCell46.Text = ""
                    rptInvoice.XrTableCell49.Text = ""

                End Try
            Else

                ' Transactions other than TransID 4 blank the same six cells.
                rptInvoice.cellRqNo.Text = ""
                rptInvoice.XrTableCell45.Text = ""
                rptInvoice.XrTableCell48.Text = ""

                rptInvoice.XrTableCell43.Text = ""
                rptInvoice.XrTableCell46.Text = ""
                rptInvoice.XrTableCell49.Text = ""

            End If


            '** Supplier Details
            currentStep = "7.1"
            Dim Supplieraddress As String = ""
            Dim SupplierLine As String = ""

            ' A header without a supplier code leaves the supplier labels as designed.
            If Not nodeSP Is Nothing Then
                ' An empty supplier name leaves the designed label text in place.
                If nodeSP.Attributes.ItemOf("SupplierName").Value <> "" Then
                    rptInvoice.lblSupplierName.Text = nodeSP.Attributes.ItemOf("SupplierName").Value
                End If

                If nodeSP.Attributes.ItemOf("SPAddress1").Value <> "" Then
                    ' The first address line joins Address1 and Address2, each followed by a
                    ' comma. E.g. "12 Main Rd" and "Block B" give "12 Main Rd,Block B,", and ""
                    ' with "Block B" gives "Block B,".
                    SupplierLine = SupplierLine + nodeSP.Attributes.ItemOf("SPAddress1").Value
                End If

                If SupplierLine <> "" Then
                    SupplierLine = SupplierLine + ","
                End If
                If nodeSP.Attributes.ItemOf("SPAddress2").Value <> "" Then
                    SupplierLine = SupplierLine + nodeSP.Attributes.ItemOf("SPAddress2").Value + ","
                End If

                If SupplierLine <> "" Then
                    Supplieraddress = Supplieraddress + SupplierLine + vbCrLf

                End If

                ' The line buffer is reset so the second address line starts empty.
                SupplierLine = ""
                If nodeSP.Attributes.ItemOf("SPAddress3").Value <> "" Then
                    SupplierLine = SupplierLine + nodeSP.Attributes.ItemOf("SPAddress3").Value
                End If

                If SupplierLine <> "" Then
                    SupplierLine = SupplierLine + ","
                End If

                ' SPCity is compared as a number, and a code of 0 skips the city and pin. E.g.
                ' Address3 "Sector 4", city name "NORTH" and pin "400001" give "Sector 4,north -
                ' 400001", since the city name is lowercased.
                If nodeSP.Attributes.ItemOf("SPCity").Value <> 0 Then
                    SupplierLine = SupplierLine + LCase(nodeSP.Attributes.ItemOf("SPCityName").Value)
                    If nodeSP.Attributes.ItemOf("SPPinCode").Value <> "" Then
                        SupplierLine = SupplierLine + " - " + nodeSP.Attributes.ItemOf("SPPinCode").Value
                    End If
                End If


                If SupplierLine <> "" Then
                    Supplieraddress = Supplieraddress + SupplierLine + vbCrLf

                End If


                ' Phone and TIN go on the last line with no line break after them. E.g. "Phone :
                ' 555,  TIN No : 99".
                If nodeSP.Attributes.ItemOf("SPLandLine").Value <> "" Then
                    Supplieraddress = Supplieraddress + "Phone : " + nodeSP.Attributes.ItemOf("SPLandLine").Value + ","
                End If

                If nodeSP.Attributes.ItemOf("TDTINNumber").Value <> "" Then
                    Supplieraddress = Supplieraddress + " TIN No : " + nodeSP.Attributes.ItemOf("TDTINNumber").Value
                End If

                ' The address lines are joined with vbCrLf, so the label shows them on separate
                ' lines.
                rptInvoice.lblSupplierAddress.Text = Supplieraddress
            End If
            '** Supplier Details

            currentStep = "8"

            '** Store Address  Details
            Dim address As String = ""

            ' The store details come from a stored procedure keyed by store code. A reply without
            ' a StoreDetails element raises the reply text with the procedure name appended.
            Dim spstore As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            Dim xmlStore As XmlDocument
            If spstore.Contains("<StoreDetails>") Then
                xmlStore = New XmlDocument
                xmlStore.LoadXml(spstore)
            Else
                Throw New System.ApplicationException(spstore + "-ssp_GetStoreDetails4PrintOut")
            End If
            Dim nodeStore As XmlNode
            nodeStore = xmlStore.SelectSingleNode("//StoreDetails/Store")

            currentStep = "9"

            ' The brand label is set only when StoreBrandName1 is present.
            If nodeStore.Attributes.ItemOf("StoreBrandName1").Value <> "" Then
                rptInvoice.lblBrandName.Text = nodeStore.Attributes.ItemOf("StoreBrandName1").Value
            End If


            ' The first address line prefers StoreBrandName and falls back to StoreName. If both
            ' are empty, no name line is written.
            If nodeStore.Attributes.ItemOf("StoreBrandName").Value <> "" Then
                address = address + nodeStore.Attributes.ItemOf("StoreBrandName").Value + vbCrLf
            ElseIf nodeStore.Attributes.ItemOf("StoreName").Value <> "" Then
                address = address + nodeStore.Attributes.ItemOf("StoreName").Value + vbCrLf
            End If

            Dim Line As String = ""
            ' The store address follows the same layout as the supplier address: Address1 and
            ' Address2 with trailing commas, then Address3, the lowercased city and the pin.
            If nodeStore.Attributes.ItemOf("Address1").Value <> "" Then
                Line = Line + nodeStore.Attributes.ItemOf("Address1").Value
            End If

            If Line <> "" Then
                Line = Line + ","
            End If
            If nodeStore.Attributes.ItemOf("Address2").Value <> "" Then
                Line = Line + nodeStore.Attributes.ItemOf("Address2").Value + ","
            End If

            If Line <> "" Then
                address = address + Line + vbCrLf

            End If

            Line = ""
            If nodeStore.Attributes.ItemOf("Address3").Value <> "" Then
                Line = Line + nodeStore.Attributes.ItemOf("Address3").Value
            End If

            currentStep = "10"

            If Line <> "" Then
                Line = Line + ","
            End If

            ' A City code of 0 leaves out the city name and pin.
            If nodeStore.Attributes.ItemOf("City").Value <> 0 Then
                Line = Line + LCase(nodeStore.Attributes.ItemOf("CityName").Value)
                If nodeStore.Attributes.ItemOf("Pincode").Value <> "" Then
                    Line = Line + " - " + nodeStore.Attributes.ItemOf("Pincode").Value
                End If
            End If


            If Line <> "" Then
                address = address + Line + vbCrLf

            End If


            If nodeStore.Attributes.ItemOf("LandLine").Value <> "" Then
                address = address + "Phone : " + nodeStore.Attributes.ItemOf("LandLine").Value + ","
            End If

            ' Unlike the supplier version, the TIN text has no leading space after the phone's
            ' comma.
            If nodeStore.Attributes.ItemOf("TINNumber").Value <> "" Then
                address = address + "TIN No : " + nodeStore.Attributes.ItemOf("TINNumber").Value
            End If

            rptInvoice.lblStoreAddress.Text = address
            '** Store Address  Details

            Dim RHeading As String = ""

            ' TransID 3 and 37 read the InvoicePrintHeaderMessage1 option for this store, and 37
            ' prefixes it with "TEMP. ". E.g. an option of "GOODS RECEIPT" prints "TEMP. GOODS
            ' RECEIPT". An empty option, or any other TransID, falls back to Print_Type.
            If dsHeader.Tables(0).Rows(0)("TransID") = 3 _
            Or dsHeader.Tables(0).Rows(0)("TransID") = 37 Then
                RHeading = Helper.GetOptionValue4ParamKey("InvoicePrintHeaderMessage1", StoreCode, Con, Nothing)
                If RHeading <> "" Then
                    If dsHeader.Tables(0).Rows(0)("TransID") = 3 Then
                        rptInvoice.cellHeading.Text = RHeading
                    End If
                    If dsHeader.Tables(0).Rows(0)("TransID") = 37 Then
                        rptInvoice.cellHeading.Text = "TEMP. " + RHeading
                    End If
                Else
                    rptInvoice.cellHeading.Text = Print_Type
                End If
            ElseIf dsHeader.Tables(0).Rows(0)("TransID") = 4 Then
                ' A return uses the PurchaseReturnPrintHeader option instead, again falling back
                ' to Print_Type when it is empty.
                RHeading = Helper.GetOptionValue4ParamKey("PurchaseReturnPrintHeader", StoreCode, Con, Nothing)
                If RHeading <> "" Then
                    rptInvoice.cellHeading.Text = RHeading
                Else
                    rptInvoice.cellHeading.Text = Print_Type
                End If
            Else
                rptInvoice.cellHeading.Text = Print_Type
            End If

            Dim InvAmt As Double = 0
            If dsHeader.Tables(0).Rows.Count > 0 Then
                currentStep = "11"
                ' The difference is NetAmount − InvoiceAmount + OtherDebits − OtherCredits, each
                ' read through Val. E.g. 1000 − 980 + 5 − 10 gives 15.
                InvAmt = Val(dsHeader.Tables(0).Rows(0)("NetAmount")) - Val(dsHeader.Tables(0).Rows(0)("InvoiceAmount")) + Val(dsHeader.Tables(0).Rows(0)("OtherDebits")) - Val(dsHeader.Tables(0).Rows(0)("OtherCredits"))
                ' The Fixed named format gives at least one integer digit and two decimals, e.g.
                ' 1234.5 prints "1234.50".
                rptInvoice.cellInvAmt.Text = Format(dsHeader.Tables(0).Rows(0)("InvoiceAmount"), "FIXED")
                rptInvoice.cellGRNAmt.Text = Format(dsHeader.Tables(0).Rows(0)("NetAmount"), "FIXED")
                rptInvoice.cellDiff.Text = Format(InvAmt, "FIXED")
                currentStep = "12"
                rptInvoice.cellUserName.Text = dsHeader.Tables(0).Rows(0)("UserName")
                rptInvoice.cellGross.Text = Format(dsHeader.Tables(0).Rows(0)("GrossAmount"), "FIXED")
                rptInvoice.cellTaxAmt.Text = Format(dsHeader.Tables(0).Rows(0)("NetTax"), "FIXED")
                rptInvoice.cellDebits.Text = Format(dsHeader.Tables(0).Rows(0)("OtherDebits"), "FIXED")
                rptInvoice.cellCredits.Text = Format(dsHeader.Tables(0).Rows(0)("OtherCredits"), "FIXED")
                rptInvoice.cellPOTime.Text = Format(dsHeader.Tables(0).Rows(0)("GRNTime"), "FIXED")
                currentStep = "13"
                rptInvoice.cellGRNDt.Text = InvStr & "/" & dsHeader.Tables(0).Rows(0)("GRNDate")

                rptInvoice.cellInvDt.Text = dsHeader.Tables(0).Rows(0)("InvoiceNumber") & "/" & dsHeader.Tables(0).Rows(0)("InvoiceDate")


                ' The PO cell is filled only when the header carries a PO number, shown as series
                ' plus number, then "/" and the PO date.
                If dsHeader.Tables(0).Rows(0)("PONumber") <> "" Then
                    INDENTNO = dsHeader.Tables(0).Rows(0)("POSeries") & dsHeader.Tables(0).Rows(0)("PONumber")
                    rptInvoice.cellPODt.Text = INDENTNO & "/" & dsHeader.Tables(0).Rows(0)("PODate")
                End If
                rptInvoice.cellDuedt.Text = dsHeader.Tables(0).Rows(0)("DueDate")
                ' This replaces the formatted time set earlier, so the raw GRNTime text is what
                ' prints.
                rptInvoice.cellPOTime.Text = dsHeader.Tables(0).Rows(0)("GRNTime")
            End If

            currentStep = "14"
            ' The report binds to the in-memory DataSet, so closing the connection in Finally does
            ' not affect later rendering.
            rptInvoice.DataSource = dsdetails
            rptInvoice.DataMember = "Products"

            Dim ToatlBaseValue As Double
            Dim rowTable As DataRow
            ' Absolute values are summed, so signed line quantities add up as magnitudes, e.g. −3
            ' and 2 total 5. For TransIDs other than 3 and 4, TotalQuantity stays 0.
            For Each rowTable In dsdetails.Tables(0).Rows

                If dsHeader.Tables(0).Rows(0)("TransID") = 3 Then
                    TotalQuantity = TotalQuantity + Math.Abs(CDbl(rowTable("StockReceived")))
                ElseIf dsHeader.Tables(0).Rows(0)("TransID") = 4 Then
                    TotalQuantity = TotalQuantity + Math.Abs(CDbl(rowTable("StockReceived4PR")))
                End If
                TotalQunatity4Case = TotalQunatity4Case + Math.Abs(CDbl(rowTable("StockReceivedNew")))
                ToatlBaseValue = ToatlBaseValue + Math.Abs(CDbl(rowTable("BaseValue")))

            Next

            Dim recCount As Int16 = CType(dsdetails.Tables("Products").Rows.Count, Int16)
            ' The table is padded with blank rows to at least 25, e.g. 10 lines gain 15 blank
            ' rows. This runs after the totals loop, so blank rows are never counted. With 25 or
            ' more lines, nothing is added.
            If recCount < 25 Then
                Dim j As Integer
                For j = 1 To 25 - recCount
                    Dim rowArticles As DataRow
                    rowArticles = dsdetails.Tables("Products").NewRow()
                    dsdetails.Tables("Products").Rows.Add(rowArticles)
                Next j
            End If

            currentStep = "15"

            ' After padding, the table has at least 25 rows, so the bindings below are added for
            ' every slip.
            If dsdetails.Tables("Products").Rows.Count > 0 Then

                rptInvoice.cellSNo.DataBindings.Add("Text", dsdetails, "Products.SNo")
                rptInvoice.cellPname.DataBindings.Add("Text", dsdetails, "Products.ProductName")
                rptInvoice.CellSize.DataBindings.Add("Text", dsdetails, "Products.SizeName")

                ' For TransID 3 the main quantity column shows StockReceived, and for TransID 4 it
                ' shows StockReceivedNew. The second column takes the other field. For any other
                ' TransID, neither quantity column is bound.
                If dsHeader.Tables(0).Rows(0)("TransID") = 3 Then
                    rptInvoice.cellQty.DataBindings.Add("Text", dsdetails, "Products.StockReceived")
                    rptInvoice.cellPurchasedUOMQty.DataBindings.Add("Text", dsdetails, "Products.StockReceivedNew")

                ElseIf dsHeader.Tables(0).Rows(0)("TransID") = 4 Then
                    rptInvoice.cellQty.DataBindings.Add("Text", dsdetails, "Products.StockReceivedNew")
                    rptInvoice.cellPurchasedUOMQty.DataBindings.Add("Text", dsdetails, "Products.StockReceived4PR")
                End If

                rptInvoice.cellMRP.DataBindings.Add("Text", dsdetails, "Products.MRP")
                rptInvoice.cellBaseMRP.DataBindings.Add("Text", dsdetails, "Products.BaseMRP")
                rptInvoice.cellPPrice.DataBindings.Add("Text", dsdetails, "Products.PPrice")
                rptInvoice.cellPTax.DataBindings.Add("Text", dsdetails, "Products.PTax")
                rptInvoice.celgross.DataBindings.Add("Text", dsdetails, "Products.BaseValue")
                rptInvoice.cellTax.DataBindings.Add("Text", dsdetails, "Products.TotalTax")
                rptInvoice.cellAmount.DataBindings.Add("Text", dsdetails, "Products.TotalAmount")

            End If

            currentStep = "16"
            If dsHeader.Tables(0).Rows.Count > 0 Then

                If dsHeader.Tables(0).Rows(0)("TransID") = 3 Then
                    ' The totals swap with the columns: for TransID 3 cellTotalQty is the
                    ' StockReceived sum, and for TransID 4 it is the StockReceivedNew sum. Each
                    ' total therefore sits under the column it adds up.
                    rptInvoice.cellTotalQty.Text = Format(TotalQuantity, EffectPrecision)
                    rptInvoice.cellTotalQTY4Case.Text = Format(TotalQunatity4Case, EffectPrecision)
                ElseIf dsHeader.Tables(0).Rows(0)("TransID") = 4 Then
                    rptInvoice.cellTotalQty.Text = Format(TotalQunatity4Case, EffectPrecision)
                    rptInvoice.cellTotalQTY4Case.Text = Format(TotalQuantity, EffectPrecision)

                End If

                rptInvoice.cellTItems.Text = dsHeader.Tables(0).Rows(0)("TotalItems")
                rptInvoice.cellTtax.Text = dsHeader.Tables(0).Rows(0)("NetTax")
                rptInvoice.cellNetTAmt.Text = dsHeader.Tables(0).Rows(0)("NetAmount")
                ' The base value total uses the store's precision format, while the tax and net
                ' cells take the header text unformatted.
                rptInvoice.cellTAmt.Text = Format(ToatlBaseValue, EffectPrecision)
                currentStep = "17"

                rptInvoice.XrlblRemarks.Text = "Remarks :   " & dsHeader.Tables(0).Rows(0)("Remarks")


            End If
            currentStep = "18"

            ' A store-specific terms file named after the store code takes priority over the
            ' shared Terms.rtf. If neither exists, the designed terms stay. The path is mapped
            ' through HttpContext.Current, so this needs an active web request.
            If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/invoicepages/invoices/" & Print_StoreCode & ".rtf")) Then
                rptInvoice.XrRTFTerms.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/invoicepages/invoices/" & Print_StoreCode & ".rtf"))
            ElseIf System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/invoicepages/invoices/Terms.rtf")) Then
                rptInvoice.XrRTFTerms.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/invoicepages/invoices/Terms.rtf"))
            End If


            Return rptInvoice

        Catch ex As Exception
            ' The step marker is appended with no separator, e.g. a message ending "not found" at
            ' step 7.1 becomes "not found7.1".
            Throw New System.ApplicationException(ex.Message + currentStep)
        Finally
            ' This runs on success too, after the report has been built. Only a connection that is
            ' not already closed is closed.
            If Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If

        End Try

    End Function

#Region "Property Procedures"

    ''' <summary>
    ''' FilePath, Mode and ImagePath are stored for the interface and are not read by CreatePrint.
    ''' </summary>
    Public Property FilePath() As String Implements IInvoicePrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property


    Public Property Mode() As String Implements IInvoicePrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' StoreCode is also read inside CreatePrint when looking up the heading options for this
    ''' store.
    ''' </summary>
    Public Property StoreCode() As Integer Implements IInvoicePrint.StoreCode
        Get
            Return Print_StoreCode
        End Get

        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements IInvoicePrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get

        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As System.DateTime Implements IInvoicePrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get

        Set(ByVal Value As System.DateTime)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements IInvoicePrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get

        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements IInvoicePrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get

        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Property Type() As String Implements IInvoicePrint.Type
        Get
            Return Print_Type
        End Get

        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    ''' <summary>
    ''' When set, CreatePrint reads the header and details through the temp helpers instead of the
    ''' regular ones.
    ''' </summary>
    Public Property isTempGRN() As Boolean Implements IInvoicePrint.isTempGRN
        Get
            Return Print_isTempGrn
        End Get

        Set(ByVal Value As Boolean)
            Print_isTempGrn = Value
        End Set
    End Property

    Public Property ImagePath() As String Implements IInvoicePrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal Value As String)
            Print_ImagePath = Value
        End Set
    End Property

#End Region

End Class
