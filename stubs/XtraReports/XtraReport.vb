' Stand-in for DevExpress XtraReports (namespace DevExpress.XtraReports.UI): the report itself, a
' component that holds its bands, page settings and data source. It prints nothing.
Imports System.Drawing.Printing

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits XRControl

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

End Namespace
