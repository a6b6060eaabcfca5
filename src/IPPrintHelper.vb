Imports System.Data.Common
Imports System.Xml
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4IPPrint
    ''' <summary>
    ''' Reads an internal purchase bill for its print through the database's stored functions.
    ''' Each returns the function's XML, or its error text unchanged.
    ''' </summary>
    Public Class IPPrintHelper

        ''' <summary>
        ''' The bill's header (keys gDate, gSeries, gNumber, SCode). The table is left empty, so
        ''' that the caller can add the keys again for the next query.
        ''' </summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable) As String
            Dim Result As String = Helper.ExecuteFunction(Con, Nothing, "ssp_BillCopyHeader4Print", ParamTable("gDate"), ParamTable("gSeries"), ParamTable("gNumber"), ParamTable("SCode"))
            ParamTable.Clear()
            Return Result
        End Function

        ''' <summary>
        ''' The bill's lines (the same keys), with Qty in the quantity format and the money
        ''' attributes in the amount format.
        ''' </summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal AmountFormat As String, ByVal QuantityFormat As String) As String
            Dim Result As String = Helper.ExecuteFunction(Con, Nothing, "ssp_BillCopyDetail4Print", ParamTable("gDate"), ParamTable("gSeries"), ParamTable("gNumber"), ParamTable("SCode"))
            If Not Result.Contains("<BillInfo>") Then Return Result

            Dim Doc As New XmlDocument()
            Doc.LoadXml(Result)
            For Each Product As XmlElement In Doc.SelectNodes("//BillInfo/Products")
                Product.SetAttribute("Qty", Format(Val(Product.GetAttribute("Qty")), QuantityFormat))
                For Each Name As String In New String() {"Rate4Adidas", "Amount", "TotalTax"}
                    Product.SetAttribute(Name, Format(Val(Product.GetAttribute(Name)), AmountFormat))
                Next
            Next
            Return Doc.OuterXml
        End Function

        ''' <summary>
        ''' The text of the tax breakup (keys BDate, BSeries, BNumber, SCode, Mode): a line for
        ''' each tax rate of the bill's lines.
        ''' </summary>
        Public Shared Function GetTaxBreakUp(ByVal ParamTable As Hashtable, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
            Return Helper.ExecuteFunction(Con, Trans, "ssp_GetTaxBreakUp", ParamTable("BDate"), ParamTable("BSeries"), ParamTable("BNumber"), ParamTable("SCode"), ParamTable("Mode"))
        End Function

    End Class
End Namespace
