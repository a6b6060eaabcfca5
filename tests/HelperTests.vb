Imports System.Data.Common
Imports System.Xml
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4IPPrint
Imports Xunit

Public Class HelperTests

    <Theory>
    <InlineData("0.50", "Rupees Zero and Fifty Paise Only")>
    <InlineData("123456789.05", "Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine and Five Paise Only")>
    <InlineData("1000000000", "Rupees One Hundred Crore Only")>
    Public Sub AmountInWordsGroupsByCroreLakhAndThousandWithPaise(ByVal Amount As String, ByVal Words As String)
        ' The amount comes as the database writes it, and reads the same where the culture writes a decimal comma.
        Dim Culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        Globalization.CultureInfo.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal(Words, Helper.AmountInWords(Amount))
        Finally
            Globalization.CultureInfo.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub DetailXmlTakesTheQuantityAndAmountFormatsAndHandsOnAnError()
        AddStore(110, "Store 110", "")
        AddBill(110, 1, 0, 100, 0, 100)
        AddLine(110, 1, 1, 3, 5, 31.5D, 4.73D)
        AddBill(110, 2, 0, 0, 0, 0)

        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Dim Doc As New XmlDocument()
            Doc.LoadXml(IPPrintHelper.GetBillCopyDetail4Print(Con, BillKeys(110, 1), "0.0", "0.00"))
            Dim Product As XmlElement = Doc.SelectSingleNode("/BillInfo/Products")
            Assert.Equal("3.00", Product.GetAttribute("Qty"))
            Assert.Equal("31.5", Product.GetAttribute("Rate4Adidas"))
            Assert.Equal("94.5", Product.GetAttribute("Amount"))
            Assert.Equal("4.7", Product.GetAttribute("TotalTax"))
            Assert.Equal("5.00", Product.GetAttribute("PTax"))

            Assert.Equal("No lines for internal purchase bill TS2 of 2026-12-01 in store 110",
                         IPPrintHelper.GetBillCopyDetail4Print(Con, BillKeys(110, 2), "0.0", "0.00"))
        End Using
    End Sub

    <Fact>
    Public Sub TaxBreakupSumsTheLinesOfEachTaxRate()
        AddStore(111, "Store 111", "")
        AddBill(111, 1, 0, 0, 0, 0)
        AddLine(111, 1, 1, 1, 12.5D, 200, 25)
        AddLine(111, 1, 2, 2, 5, 50, 5)
        AddLine(111, 1, 3, 1, 5, 10, 0.5D)

        Dim Keys As New Hashtable From {{"BDate", BillDate}, {"BSeries", "TS"}, {"BNumber", 1}, {"SCode", 111}, {"Mode", 2}}
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Assert.Equal("Tax 5.00% on 110.00 : 5.50" & vbCrLf & "Tax 12.50% on 200.00 : 25.00", IPPrintHelper.GetTaxBreakUp(Keys, Con, Nothing))
        End Using
    End Sub

    Private Shared Function BillKeys(ByVal Store As Integer, ByVal Number As Integer) As Hashtable
        Return New Hashtable From {{"gDate", BillDate}, {"gSeries", "TS"}, {"gNumber", Number}, {"SCode", Store}}
    End Function

End Class
