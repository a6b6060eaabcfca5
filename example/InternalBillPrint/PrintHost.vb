Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.InternalPurchase.Transaction
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the web application's part for the internal purchase invoice and no more: runs the print
''' plug-in inside a web request of the site folder and writes the filled report as text.
''' </summary>
Public Class PrintHost
    Inherits MarshalByRefObject

    ''' <summary>
    ''' Arguments: store code, series, number and date (yyyy-MM-dd) of the bill. The site folder is
    ''' the one that holds this program's bin folder.
    ''' </summary>
    Public Shared Function Main(ByVal args() As String) As Integer
        Dim Site As String = Directory.GetParent(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)).FullName
        Try
            Console.Write(Print(Site, args))
            Return 0
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' The filled invoice as text, printed in an ASP.NET application domain over the site folder,
    ''' whose bin folder holds this program.
    ''' </summary>
    Public Shared Function Print(ByVal Site As String, ByVal args() As String) As String
        Dim Host As PrintHost = CType(ApplicationHost.CreateApplicationHost(GetType(PrintHost), "/", Site), PrintHost)
        Return Host.PrintInRequest(args)
    End Function

    Public Function PrintInRequest(ByVal args() As String) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("Print.aspx", "", New StringWriter()))
        Dim Plugin As IIPPrint = New ValsaNix()
        Plugin.StoreCode = CInt(args(0))
        Plugin.TransactionSeries = args(1)
        Plugin.TransactionNumber = CInt(args(2))
        Plugin.TransactionDate = Date.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        Plugin.Mode = "Print"
        Plugin.Type = "IP"
        Plugin.TerminalNumber = 1
        Plugin.FilePath = HttpContext.Current.Request.MapPath("/shopaid/invoicepages/internalbills/")
        Return ReportText(CType(Plugin.CreatePrint(), XtraReport))
    End Function

    ''' <summary>
    ''' Each band's name, the texts of its controls that are not empty, the rich texts' RTF and,
    ''' for the detail band, a line for each data row with the values of the bound cells.
    ''' </summary>
    Private Shared Function ReportText(ByVal Report As XtraReport) As String
        Dim Text As New StringBuilder()
        For Each Band As Band In Report.Bands
            Text.AppendLine("[" & Band.Name & "]")
            For Each Control As XRControl In AllControls(Band)
                If Control.Text <> "" Then Text.AppendLine(Control.Text)
                If TypeOf Control Is XRRichText Then Text.AppendLine(CType(Control, XRRichText).SerializableRtfString)
            Next
            If TypeOf Band Is DetailBand Then
                Dim Bound As List(Of XRControl) = AllControls(Band).Where(Function(c) c.DataBindings.Count > 0).ToList()
                For Each Row As DataRow In CType(Report.DataSource, DataSet).Tables(Report.DataMember).Rows
                    Text.AppendLine(String.Join(" | ", Bound.Select(Function(c) Row(c.DataBindings(0).DataMember.Split("."c)(1)).ToString())))
                Next
            End If
        Next
        Return Text.ToString()
    End Function

    ''' <summary>The control and all that it holds: its controls, a table's rows and a row's cells.</summary>
    Private Shared Iterator Function AllControls(ByVal Control As XRControl) As IEnumerable(Of XRControl)
        Yield Control
        Dim Children As IEnumerable(Of XRControl) = Control.Controls
        If TypeOf Control Is XRTable Then Children = CType(Control, XRTable).Rows
        If TypeOf Control Is XRTableRow Then Children = CType(Control, XRTableRow).Cells
        For Each Child As XRControl In Children
            For Each Inner As XRControl In AllControls(Child)
                Yield Inner
            Next
        Next
    End Function

End Class
