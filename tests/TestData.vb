Imports System.Configuration
Imports System.Data.Common
Imports System.IO
Imports Fennoren.Web.Help

''' <summary>
''' Rows that a test writes for its own stores, and a web site folder of its own for the example
''' host. Every bill is of BillDate.
''' </summary>
Friend Module TestData

    Public ReadOnly BillDate As New Date(2026, 12, 1)

    Public Sub Execute(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = Sql
                For i As Integer = 0 To Values.Length - 1
                    Dim Param As DbParameter = Cmd.CreateParameter()
                    Param.ParameterName = "p" & i
                    Param.Value = Values(i)
                    Cmd.Parameters.Add(Param)
                Next
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A new store: one that had the code before goes, with its options and bills.</summary>
    Public Sub AddStore(ByVal Code As Integer, ByVal Name As String, ByVal Brand As String)
        Execute("DELETE FROM stores WHERE store_code = @p0", Code)
        Execute("INSERT INTO stores (store_code, store_name, store_brand_name) VALUES (@p0, @p1, @p2)", Code, Name, Brand)
    End Sub

    Public Sub AddBill(ByVal Store As Integer, ByVal Number As Integer, ByVal Supplier As Integer, ByVal Gross As Decimal, ByVal Rod As Decimal, ByVal Invoice As Decimal)
        Execute("INSERT INTO ip_bills (store_code, bill_date, bill_series, bill_number, supplier_code, grn_date, invoice_date, gross_amount, rod, invoice_amount) " &
                "VALUES (@p0, @p1, 'TS', @p2, @p3, @p1, @p1, @p4, @p5, @p6)", Store, BillDate, Number, Supplier, Gross, Rod, Invoice)
    End Sub

    Public Sub AddLine(ByVal Store As Integer, ByVal Number As Integer, ByVal SNo As Integer, ByVal Qty As Decimal, ByVal PTax As Decimal, ByVal Rate As Decimal, ByVal TotalTax As Decimal)
        Execute("INSERT INTO ip_bill_lines (store_code, bill_date, bill_series, bill_number, sno, product_code, product_name, units, qty, ptax, rate, amount, total_tax) " &
                "VALUES (@p0, @p1, 'TS', @p2, @p3, @p4, @p5, 'PCS', @p6, @p7, @p8, @p9, @p10)",
                Store, BillDate, Number, SNo, "P-" & SNo, "Product " & SNo, Qty, PTax, Rate, Qty * Rate, TotalTax)
    End Sub

    ''' <summary>A web site folder as the host has it: the program in bin, the Web.config, the terms folder.</summary>
    Public Function NewSite() As String
        Dim Site As String = Path.Combine(Path.GetTempPath(), "ipprint-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Site, "bin"))
        Directory.CreateDirectory(TermsFolder(Site))
        For Each Assembly As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If Assembly.EndsWith(".dll") OrElse Assembly.EndsWith(".exe") Then File.Copy(Assembly, Path.Combine(Site, "bin", Path.GetFileName(Assembly)))
        Next
        Dim Config = <configuration><connectionStrings>
                         <add name="Shopaid" connectionString=<%= ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString %>/>
                     </connectionStrings></configuration>
        Config.Save(Path.Combine(Site, "Web.config"))
        Return Site
    End Function

    Public Function TermsFolder(ByVal Site As String) As String
        Return Path.Combine(Site, "shopaid", "invoicepages", "internalbills")
    End Function

End Module
