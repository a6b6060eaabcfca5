' Builds a filled DevExpress report for an internal transfer bill from XML returned by
' stored-procedure helpers, then hands it back through the IIPPrint interface. The caller sets the
' transaction and store properties first, because CreatePrint reads them to key every query.
' CreatePrint opens the shared connection, fetches the bill header and detail XML, and loads the
' detail lines into a DataSet that the report binds to. It builds the sending-store and
' receiving-store address blocks and the totals, then loads a terms file. The connection is closed
' and the parameter table cleared whether the build succeeds or fails.
Imports Fennoren.Shopaid.Interfaces
Imports System.IO
Imports System.Xml
Imports Fennoren.Web.Util4IPPrint
Imports Fennoren.Web.Help
Imports System.Web
Imports DevExpress.XtraReports.UI
''' <summary>
''' The report this class builds is RWBill4ValsaNix, and the class keeps no state between calls
''' except the fields below.
''' </summary>
Public Class ValsaNix
    Implements IIPPrint

#Region "Declarations"

    ''' <summary>
    ''' Backing fields for the IIPPrint properties. CreatePrint reads the date, series, number and
    ''' store code to build its query parameters.
    ''' </summary>
    Dim Print_Mode As String
    Dim Print_TerminalNumber As String
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_StoreCode As Integer
    Dim Print_FilePath As String

    ''' <summary>
    ''' Opened in CreatePrint and closed in its Finally block, so each call opens and releases its
    ''' own connection.
    ''' </summary>
    Dim Con As Data.Common.DbConnection
    ''' <summary>
    ''' Reassigned with new keys before the tax-breakup call and cleared in Finally.
    ''' </summary>
    Dim ParamTable As Hashtable

#End Region

#Region "IIPPrint"

    ''' <summary>
    ''' Returns a filled RWBill4ValsaNix. The order is: bill header and lines, sending store
    ''' address, receiving store address, line totals and padding, data bindings, tax breakup and
    ''' totals, then terms.
    ''' </summary>
    Public Function CreatePrint() Implements Shopaid.Interfaces.IIPPrint.CreatePrint
        ' Holds the last stage marker reached, so a failure message names the step where it
        ' failed.
        Dim Errorcheck As String
        Try
            Errorcheck = "1"
            Con = Helper.GetConnection()
            ' The helper may hand back an already open connection, so Open is called only when it
            ' is not open.
            If Con.State <> ConnectionState.Open Then Con.Open()

            Errorcheck = "2"
            ParamTable = New Hashtable
            Dim SBStoreDetail1 As New System.Text.StringBuilder
            Dim SBCustomerDetail As New System.Text.StringBuilder
            Dim XmlDetail As XmlDocument
            Dim i As Integer

            Dim Precision4Quantity As String
            Dim Precision4Amount As String
            Dim FormattedPrecision4Qty As String
            Dim FormattedPrecision4Amt As String
            Dim tot_Qty As Decimal = 0.0
            Dim tot_Tax As Decimal = 0.0
            Dim total As Decimal
            Dim XmlHeader As XmlDocument

            Dim detailReader As StringReader
            Dim ds As DataSet
            Dim StringDetail As String
            Dim StringHeader As String
            Dim StringStoreDetailCus As String

            Dim xmlStoreDetailCus As XmlDocument
            Dim XmlnodeHead As XmlNode

            tot_Qty = 0.0

            Dim StoreBrandName As String

            ' These keys are what the bill-copy header and detail helpers read to find the
            ' transaction.
            ParamTable.Add("gDate", Print_TransactionDate)
            ParamTable.Add("gSeries", Print_TransactionSeries)
            ParamTable.Add("gNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            Dim TransactionNumber As String
            ' Series and number are joined with no separator. For example, series "GR" and number
            ' 45 give "GR45", which is later shown as "NO : GR45".
            TransactionNumber = Print_TransactionSeries & Print_TransactionNumber

            StringHeader = IPPrintHelper.GetBillCopyHeader4Print(Con, ParamTable)

            Errorcheck = "3"

            ParamTable.Add("gDate", Print_TransactionDate)
            ParamTable.Add("gSeries", Print_TransactionSeries)
            ParamTable.Add("gNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            Precision4Quantity = Helper.GetOptionValue4ParamKey("Precision4Quantity", Print_StoreCode, Con, Nothing)
            ' Quantity precision comes from the store option. An empty option falls back to 0
            ' decimals, while amount precision below falls back to 2.
            If Precision4Quantity <> "" Then
                FormattedPrecision4Qty = Helper.GetPrecision4FormatFnc(CInt(Precision4Quantity))
            Else
                FormattedPrecision4Qty = Helper.GetPrecision4FormatFnc(0)
            End If

            Precision4Amount = Helper.GetOptionValue4ParamKey("Precision", Print_StoreCode, Con, Nothing)
            If Precision4Amount = "" Then
                FormattedPrecision4Amt = Helper.GetPrecision4FormatFnc(2)
            Else
                FormattedPrecision4Amt = Helper.GetPrecision4FormatFnc(CInt(Precision4Amount))
            End If

            ' The detail XML comes back already formatted with the two precision format strings.
            StringDetail = IPPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, FormattedPrecision4Amt, FormattedPrecision4Qty)

            Errorcheck = "4"

            ' A reply without a BillInfo element is treated as an error text. That text is thrown
            ' with the procedure name appended, so the caller sees the database message.
            If StringHeader.Contains("<BillInfo>") Then
                XmlHeader = New XmlDocument()
                XmlHeader.LoadXml(StringHeader)
            Else
                Throw New ApplicationException(StringHeader + " - ssp_BillCopyHeader4Print")
            End If

            If StringDetail.Contains("<BillInfo>") Then
                XmlDetail = New XmlDocument()
                XmlDetail.LoadXml(StringDetail)
            Else
                Throw New ApplicationException(StringDetail + " - ssp_BillCopyDetail4Print")
            End If

            Errorcheck = "5"

            '========GET and read rBill record from actual table  =========================
            detailReader = New StringReader(StringDetail)
            ' ReadXml builds the DataSet tables from the detail XML. Tables(0), the first table
            ' read, holds the bill lines used for totals and binding.
            ds = New DataSet("Products")
            ' Read the XML data into the DataSet.
            ds.ReadXml(detailReader)

            ' This header node supplies SupplierCode, dates, invoice number, remarks and amounts.
            ' If it is missing, later attribute reads fail and the failure is reported with the
            ' current stage marker.
            XmlnodeHead = XmlHeader.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            Errorcheck = "6"

            ' Loads the details of the store printing the bill (the sending store), keyed by the
            ' StoreCode property.
            StringStoreDetailCus = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)

            If StringStoreDetailCus.Contains("<StoreDetails>") Then
                xmlStoreDetailCus = New XmlDocument()
                xmlStoreDetailCus.LoadXml(StringStoreDetailCus)
            Else
                Throw New ApplicationException(StringStoreDetailCus + "-ssp_GetStoreDetails4PrintOut")
            End If


            Errorcheck = "8"
            Dim XmlnodeStoreDetailCus As XmlNode
            XmlnodeStoreDetailCus = xmlStoreDetailCus.SelectSingleNode("//StoreDetails/Store")

            ' The brand name is preferred for the heading. An empty brand falls back to the store
            ' name.
            If XmlnodeStoreDetailCus.Attributes("StoreBrandName").Value <> "" Then
                StoreBrandName = XmlnodeStoreDetailCus.Attributes("StoreBrandName").Value
            Else
                StoreBrandName = XmlnodeStoreDetailCus.Attributes("StoreName").Value
            End If

            Dim Citi_nameSupp As String
            Citi_nameSupp = XmlnodeStoreDetailCus.Attributes("CityName").Value

            Errorcheck = "9"
            Dim xrBill As New RWBill4ValsaNix()

            '(OptionKey: IPPrintHeaderMsg1 - "TAX / CST INVOICE" else other value from store options.)

            Dim tax_CST_INVOICE As String
            ' Uses the store's header message option when it is set. Otherwise it uses the fixed
            ' default text.
            tax_CST_INVOICE = Helper.GetOptionValue4ParamKey("IPPrintHeaderMsg1", StoreCode, Con, Nothing)
            If tax_CST_INVOICE <> "" Then
                xrBill.HeaderMsg.Text = tax_CST_INVOICE
            Else
                xrBill.HeaderMsg.Text = "TAX / CST INVOICE"
            End If

            xrBill.cellStoreBrandName.Text = StoreBrandName
            ' Each non-empty address line gets a trailing comma and a line break. For example,
            ' Address1 "A1", CityName "C" and Pincode "P" give "A1," on one line and "C - P" on
            ' the next. The pincode is appended even when it is empty, leaving "C - ".
            SBStoreDetail1.Append(XmlnodeStoreDetailCus.Attributes("StoreName").Value + vbCrLf)
            If XmlnodeStoreDetailCus.Attributes("Address1").Value <> "" Then
                SBStoreDetail1.Append(XmlnodeStoreDetailCus.Attributes("Address1").Value + ",")
                SBStoreDetail1.Append(vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("Address2").Value <> "" Then
                SBStoreDetail1.Append(XmlnodeStoreDetailCus.Attributes("Address2").Value + ",")
                SBStoreDetail1.Append(vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("Address3").Value <> "" Then
                SBStoreDetail1.Append(XmlnodeStoreDetailCus.Attributes("Address3").Value + ",")
                SBStoreDetail1.Append(vbCrLf)
            End If

            If Citi_nameSupp <> "" Then
                SBStoreDetail1.Append(Citi_nameSupp + " - " + XmlnodeStoreDetailCus.Attributes("Pincode").Value + vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("Email").Value <> "" Then
                SBStoreDetail1.Append("E-mail : " + XmlnodeStoreDetailCus.Attributes("Email").Value + vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("LandLine").Value <> "" Then
                SBStoreDetail1.Append("Phone : " + XmlnodeStoreDetailCus.Attributes("LandLine").Value + vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("Fax").Value <> "" Then
                SBStoreDetail1.Append("Fax : " + XmlnodeStoreDetailCus.Attributes("Fax").Value + vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("TINNumber").Value <> "" Then
                SBStoreDetail1.Append("TIN : " + XmlnodeStoreDetailCus.Attributes("TINNumber").Value + vbCrLf)
            End If

            If XmlnodeStoreDetailCus.Attributes("CSTNumber").Value <> "" Then
                SBStoreDetail1.Append("CST : " + XmlnodeStoreDetailCus.Attributes("CSTNumber").Value + vbCrLf)
            End If

            xrBill.CellStoreAddress.Text = SBStoreDetail1.ToString

            'ADD SUPPLIER ADDRESS
            Errorcheck = "10"

            ' Val reads the leading number of the supplier code, so a blank or non-numeric code
            ' counts as 0. In that case the receiving-store block is skipped and its report cells
            ' keep their designed content.
            If Val(XmlnodeHead.Attributes("SupplierCode").Value) <> 0 Then
                Dim StringStoreDetailSupp As String
                StringStoreDetailSupp = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", XmlnodeHead.Attributes("SupplierCode").Value)

                If StringStoreDetailSupp.Contains("<StoreDetails>") Then
                    ' Reuses the sending-store variables. This is safe only because the
                    ' sending-store address text has already been copied into the report above.
                    xmlStoreDetailCus = New XmlDocument()
                    xmlStoreDetailCus.LoadXml(StringStoreDetailSupp)
                Else
                    Throw New ApplicationException(StringStoreDetailSupp + "-ssp_GetStoreDetails4PrintOut")
                End If

                Errorcheck = "11"
                XmlnodeStoreDetailCus = xmlStoreDetailCus.SelectSingleNode("//StoreDetails/Store")

                Citi_nameSupp = XmlnodeStoreDetailCus.Attributes("CityName").Value

            End If


            ' Repeats the supplier check so that the customer block is built only when the
            ' supplier store XML was loaded into the reused node.
            If Val(XmlnodeHead.Attributes("SupplierCode").Value) <> 0 Then
                If XmlnodeStoreDetailCus.Attributes("StoreBrandName").Value <> "" Then
                    xrBill.cellCustomerName.Text = XmlnodeStoreDetailCus.Attributes("StoreBrandName").Value
                Else
                    xrBill.cellCustomerName.Text = XmlnodeStoreDetailCus.Attributes("StoreName").Value
                End If

                SBCustomerDetail.Append(XmlnodeStoreDetailCus.Attributes("StoreName").Value + vbCrLf)

                If XmlnodeStoreDetailCus.Attributes("Address1").Value <> "" Then
                    SBCustomerDetail.Append(XmlnodeStoreDetailCus.Attributes("Address1").Value + ",")
                    SBCustomerDetail.Append(vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("Address2").Value <> "" Then
                    SBCustomerDetail.Append(XmlnodeStoreDetailCus.Attributes("Address2").Value + ",")
                    SBCustomerDetail.Append(vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("Address3").Value <> "" Then
                    SBCustomerDetail.Append(XmlnodeStoreDetailCus.Attributes("Address3").Value + ",")
                    SBCustomerDetail.Append(vbCrLf)
                End If

                If Citi_nameSupp <> "" Then
                    SBCustomerDetail.Append(Citi_nameSupp + " - " + XmlnodeStoreDetailCus.Attributes("Pincode").Value + vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("Email").Value <> "" Then
                    SBCustomerDetail.Append("E-mail : " + XmlnodeStoreDetailCus.Attributes("Email").Value + vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("LandLine").Value <> "" Then
                    SBCustomerDetail.Append("Phone : " + XmlnodeStoreDetailCus.Attributes("LandLine").Value + vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("Fax").Value <> "" Then
                    SBCustomerDetail.Append("Fax : " + XmlnodeStoreDetailCus.Attributes("Fax").Value + vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("TINNumber").Value <> "" Then
                    SBCustomerDetail.Append("TIN : " + XmlnodeStoreDetailCus.Attributes("TINNumber").Value + vbCrLf)
                End If

                If XmlnodeStoreDetailCus.Attributes("CSTNumber").Value <> "" Then
                    SBCustomerDetail.Append("CST : " + XmlnodeStoreDetailCus.Attributes("CSTNumber").Value + vbCrLf)
                End If

                xrBill.cellCusAddress.Text = SBCustomerDetail.ToString
            End If
            Errorcheck = "12"

            '---End---- Add Address Supplier

            Errorcheck = "13"
            ' Totals are summed before padding rows are added. The padding rows hold DBNull in
            ' these columns, which would not convert to Decimal.
            For Each Dr As DataRow In ds.Tables(0).Rows
                tot_Qty += Dr("Qty")
                tot_Tax += Dr("TotalTax")
                total += Dr("Amount")

            Next

            Errorcheck = "14"
            ' The count is taken before padding, so the total-items cell shows only real bill
            ' lines.
            Dim Count As Double = ds.Tables(0).Rows.Count

            ' Pads short bills with blank rows. For example, 6 lines get 9 blank rows, giving 15.
            ' With 16 to 19 lines the range 1 to 15 - Count is empty, so no rows are added.
            If Count < 20 Then
                For i = 1 To 15 - Count
                    Dim r As DataRow = ds.Tables(0).NewRow
                    ds.Tables(0).Rows.Add(r)
                Next
            End If

            Errorcheck = "15"
            xrBill.CellDCNo.Text = "NO : " & TransactionNumber
            xrBill.CellDate.Text = "Date : " & XmlnodeHead.Attributes("GRNDate").Value
            xrBill.lblRefISDate.Text = "Date :" & XmlnodeHead.Attributes("InvoiceDate").Value
            xrBill.lblRefISNO.Text = "   Ref IS Number:  " & XmlnodeHead.Attributes("InvoiceNumber").Value
            xrBill.lblRemarks.Text = XmlnodeHead.Attributes("Remarks").Value

            ' The data source and member are set before the cell bindings, which all use the
            ' "Products." path into the same DataSet.
            xrBill.DataSource = ds
            xrBill.DataMember = "Products"

            xrBill.CellSNo.DataBindings.Add("Text", ds, "Products.SNo")
            xrBill.CellProdCode.DataBindings.Add("Text", ds, "Products.ProductCode")
            xrBill.cellProductName.DataBindings.Add("Text", ds, "Products.ProductName")
            xrBill.CellUOM.DataBindings.Add("Text", ds, "Products.Units")
            xrBill.cellQty.DataBindings.Add("Text", ds, "Products.Qty")
            xrBill.celltax.DataBindings.Add("Text", ds, "Products.PTax")
            xrBill.cellRate.DataBindings.Add("Text", ds, "Products.Rate4Adidas")
            xrBill.cellAmount.DataBindings.Add("Text", ds, "Products.Amount")

            Errorcheck = "16"
            '====End Of rBill========================================================

            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Mode", 2)
            xrBill.lblTaxBreakup.Text = IPPrintHelper.GetTaxBreakUp(ParamTable, Con, Nothing)
            xrBill.lblForStoreBrand.Text = "For " & StoreBrandName
            ' Count is a Double, so its ToString yields a plain whole number such as "12".
            xrBill.celltotItems.Text = Count.ToString

            ' The displayed total is GrossAmount minus ROD, formatted to amount precision. For
            ' example, 1000.40 minus 0.40 gives 1000 shown with two decimals. Val turns
            ' non-numeric text into 0.
            xrBill.CellTotalAmount.Text = Format((Val(XmlnodeHead.Attributes("GrossAmount").Value) - Val(XmlnodeHead.Attributes("ROD").Value)), FormattedPrecision4Amt)
            ' The quantity total is shown without the quantity precision format, unlike the tax
            ' total below.
            xrBill.cellTotalQty.Text = tot_Qty
            'Amount in words 
            xrBill.CellAmountInWords.Text = Helper.AmountInWords(XmlnodeHead.Attributes("InvoiceAmount").Value)

            xrBill.CellTaxAmt1.Text = Format(tot_Tax, FormattedPrecision4Amt)
            ' ROD and the invoice total are shown exactly as the header text gives them, not
            ' reformatted.
            xrBill.cellrod.Text = XmlnodeHead.Attributes("ROD").Value
            xrBill.cellTotal.Text = XmlnodeHead.Attributes("InvoiceAmount").Value

            Errorcheck = "17"
            ' A store-specific terms file named by the store code wins over the shared Terms.rtf.
            ' If neither exists, the terms control keeps its designed content. Both paths need
            ' HttpContext.Current, so this step needs a web request.
            If File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/invoicepages/internalbills/" & Print_StoreCode & ".rtf")) Then
                xrBill.XrRTFTerms.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/invoicepages/internalbills/" & Print_StoreCode & ".rtf"))
            ElseIf File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/invoicepages/internalbills/Terms.rtf")) Then
                xrBill.XrRTFTerms.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/invoicepages/internalbills/Terms.rtf"))
            End If
            Errorcheck = "18"
            Return xrBill
        Catch ex As Exception
            ' Only the message and the stage marker are carried into the new exception. The
            ' original exception is not attached as an inner exception.
            Throw New ApplicationException(ex.Message + " Errorcheck - " + Errorcheck)
        Finally
            ' Runs on both success and failure. Closing here does not affect the returned report,
            ' because its DataSet was already filled from XML strings.
            If Con Is Nothing = False Then Con.Close()
            If ParamTable Is Nothing = False Then ParamTable.Clear()
        End Try
    End Function

    ''' <summary>
    ''' The transaction date, series, number and store code must be set before CreatePrint, since
    ''' its queries and file lookup are keyed on them.
    ''' </summary>
    Public Property FilePath() As String Implements Shopaid.Interfaces.IIPPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Public Property Mode() As String Implements Shopaid.Interfaces.IIPPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IIPPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    ''' <summary>
    ''' The property is Integer while its backing field is a String, so each get and set goes
    ''' through VB's implicit conversion.
    ''' </summary>
    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IIPPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IIPPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IIPPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IIPPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    Public Property Type() As String Implements Shopaid.Interfaces.IIPPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

#End Region

End Class
