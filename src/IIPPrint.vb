Namespace Global.Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' A print plug-in of the web application. The host sets the transaction's fields, then calls
    ''' CreatePrint and shows the report that comes back.
    ''' </summary>
    Public Interface IIPPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface
End Namespace
