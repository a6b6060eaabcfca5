' Stand-in for DevExpress XtraReports (namespace DevExpress.XtraReports.UI): the report's controls
' with only the members that the report and ValsaNix use. Each part keeps what is given to it, so
' that a caller can read it back; nothing is laid out or rendered.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum VerticalAnchorStyles
        Bottom = 2
    End Enum

    Public Class StylePriority
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>A control property bound to a column: DataMember is "Table.Column" of DataSource.</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property BorderColor As Color
        Public Property Borders As BorderSide
        Public Property CanGrow As Boolean = True
        Public Property Multiline As Boolean
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property AnchorVertical As VerticalAnchorStyles
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        ' The designer brackets its settings with these; the stand-in has nothing to defer.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class

    Public Class XRRichText
        Inherits XRControl

        ''' <summary>The RTF document the control shows.</summary>
        Public Property SerializableRtfString As String = ""

        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = IO.File.ReadAllText(path)
        End Sub
    End Class

    Public Class XRControlStyle
        Public Property Name As String
        Public Property Padding As PaddingInfo
    End Class

End Namespace
