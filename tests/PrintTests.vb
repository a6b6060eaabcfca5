Imports System.IO
Imports InternalBillPrint
Imports Xunit

''' <summary>
''' The print job through the example host as the program joins it: a web site folder of the
''' test's own, with its Web.config and terms files, and rows that the test writes.
''' </summary>
Public Class PrintTests
    Implements IDisposable

    Private ReadOnly Site As String = NewSite()

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Site, True)
    End Sub

    Private Function Print(ByVal Store As Integer, ByVal Number As Integer) As String
        Return PrintHost.Print(Site, {Store.ToString(), "TS", Number.ToString(), "2026-12-01"})
    End Function

    <Fact>
    Public Sub PrintsTheFilledInvoice()
        AddStore(120, "Koregaon Store", "Stride")
        Execute("UPDATE stores SET address1 = '5 North Main Road', city_name = 'Pune', pincode = '411001', email = 'kp@example.com', " &
                "land_line = '020-1234', fax = '020-5678', tin_number = 'TIN-120', cst_number = 'CST-120' WHERE store_code = @p0", 120)
        Execute("INSERT INTO store_options VALUES (@p0, 'IPPrintHeaderMsg1', 'STOCK TRANSFER NOTE'), (@p0, 'Precision4Quantity', '1'), (@p0, 'Precision', '3')", 120)
        AddStore(121, "Hadapsar Depot", "Stride Depot")
        Execute("UPDATE stores SET address2 = 'Gate 2', city_name = 'Pune', pincode = '411028' WHERE store_code = @p0", 121)
        AddBill(120, 7, 121, 1050.4D, 0.4D, 1050)
        AddLine(120, 7, 1, 2.5D, 5, 200, 25)
        AddLine(120, 7, 2, 5, 5, 100, 25)
        File.WriteAllText(Path.Combine(TermsFolder(Site), "120.rtf"), "{\rtf1 Koregaon terms}")
        File.WriteAllText(Path.Combine(TermsFolder(Site), "Terms.rtf"), "{\rtf1 Shared terms}")

        Dim Text As String = Print(120, 7)

        Assert.Contains("STOCK TRANSFER NOTE", Text)
        Assert.Contains("Stride" & vbLf & "Koregaon Store" & vbCrLf & "5 North Main Road," & vbCrLf & "Pune - 411001" & vbCrLf &
                        "E-mail : kp@example.com" & vbCrLf & "Phone : 020-1234" & vbCrLf & "Fax : 020-5678" & vbCrLf &
                        "TIN : TIN-120" & vbCrLf & "CST : CST-120" & vbCrLf, Text)
        Assert.Contains("Stride Depot" & vbLf & "Hadapsar Depot" & vbCrLf & "Gate 2," & vbCrLf & "Pune - 411028" & vbCrLf & vbLf, Text)
        Assert.Contains("NO : TS7", Text)
        Dim Detail() As String = Text.Substring(0, Text.IndexOf("[PageHeader]")).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(16, Detail.Length)
        Assert.Equal("1 | P-1 | Product 1 | 2.5 | PCS | 5.00 | 200.000 | 500.000", Detail(1))
        Assert.Equal("2 | P-2 | Product 2 | 5.0 | PCS | 5.00 | 100.000 | 500.000", Detail(2))
        Assert.Equal(" |  |  |  |  |  |  | ", Detail(15))
        Assert.Contains("Total Items : " & vbLf & "2" & vbLf & "Total Qty : " & vbLf & "7.5" & vbLf & "1050.000", Text)
        Assert.Contains("Rupees One Thousand Fifty Only", Text)
        Assert.Contains("Koregaon terms", Text)
        Assert.DoesNotContain("Shared terms", Text)
    End Sub

    <Fact>
    Public Sub FallsBackToDefaultHeaderStoreNameNoSupplierAndSharedTerms()
        AddStore(122, "Camp Store", "")
        AddBill(122, 1, 0, 10, 0, 10)
        AddLine(122, 1, 1, 1, 0, 10, 0)
        File.WriteAllText(Path.Combine(TermsFolder(Site), "Terms.rtf"), "{\rtf1 Shared terms}")

        Dim Text As String = Print(122, 1)

        Assert.Contains("TAX / CST INVOICE", Text)
        Assert.Contains("Camp Store" & vbLf & "Camp Store" & vbCrLf & vbLf & "NO : TS1", Text)
        Assert.Contains("For Camp Store", Text)
        Assert.Contains("NO : TS1" & vbLf & "Date : 01/12/2026" & vbLf & "   Ref IS Number:  ", Text)
        Assert.Contains("Shared terms", Text)

        File.Delete(Path.Combine(TermsFolder(Site), "Terms.rtf"))
        Assert.DoesNotContain("terms", Print(122, 1))
    End Sub

    <Theory>
    <InlineData(2, "Internal purchase bill TS2 of 2026-12-01 not found in store 123 - ssp_BillCopyHeader4Print Errorcheck - 4")>
    <InlineData(1, "Store 999 not found-ssp_GetStoreDetails4PrintOut Errorcheck - 10")>
    Public Sub RefusesABillOrStoreThatCantBeRead(ByVal Number As Integer, ByVal Message As String)
        AddStore(123, "Aundh Store", "")
        Execute("DELETE FROM stores WHERE store_code = @p0", 999)
        AddBill(123, 1, 999, 10, 0, 10)
        AddLine(123, 1, 1, 1, 0, 10, 0)

        Dim Refusal As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(123, Number))
        Assert.Equal(Message, Refusal.Message)
    End Sub

End Class
