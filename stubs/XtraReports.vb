' Stand-in for DevExpress XtraReports 8.2 (DevExpress.XtraReports.UI), a report designer and
' renderer that no registry here serves. It holds what the report code sets on it: controls,
' bands, data bindings, data source and page settings. No layout, no export.
Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>One binding of a control property to a column, given as "Table.Column".</summary>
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

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection()
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property CanGrow As Boolean = True
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
    End Class

    Public Class HtmlEventArgs
        Inherits EventArgs
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        ''' <summary>Raised by the HTML export, which this stand-in does not have.</summary>
        Public Event HtmlItemCreated(ByVal sender As Object, ByVal e As HtmlEventArgs)
    End Class

    ''' <summary>The cells are the row's controls.</summary>
    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    ''' <summary>The rows are the table's controls.</summary>
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRRichText
        Inherits XRControl
        Implements ISupportInitialize

        Public Property SerializableRtfString As String

        ''' <summary>Reads the file's RTF into the control.</summary>
        Public Sub LoadFile(ByVal fileName As String)
            SerializableRtfString = System.IO.File.ReadAllText(fileName)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
        Public Property KeepTogether As Boolean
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

        Public Property RepeatEveryPage As Boolean
    End Class

    Public Enum GroupFooterUnion
        None
        WithLastDetail
    End Enum

    Public Class GroupFooterBand
        Inherits Band

        Public Property GroupUnion As GroupFooterUnion
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DrawGrid As Boolean
        Public Property Font As Font
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
