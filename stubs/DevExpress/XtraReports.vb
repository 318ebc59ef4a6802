' Stand-in for the DevExpress XtraReports report library: the report, its bands and controls.
' It holds what is set on them and renders nothing.
Namespace DevExpress.XtraReports.UI

    ''' <summary>A list of a report's parts, filled in the designer's order.</summary>
    Public Class XRCollection(Of T)
        Inherits Collections.ObjectModel.Collection(Of T)

        Public Sub AddRange(ByVal items As T())
            For Each item As T In items
                Add(item)
            Next
        End Sub
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New XRCollection(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Font As Font
        Public Property Margins As Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As Printing.PaperKind
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String
        Public Property Size As Size
        Public Property Location As Point
        Public Property Font As Font
        Public Property Padding As DevExpress.XtraPrinting.PaddingInfo
        Public Property Borders As DevExpress.XtraPrinting.BorderSide
        Public Property BorderColor As Color
        Public Property TextAlignment As DevExpress.XtraPrinting.TextAlignment
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New XRCollection(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
    End Class

    ''' <summary>Which of a control's own style values win over those of its parent.</summary>
    Public Class StylePriority
        Public Property UseBorderColor As Boolean
        Public Property UseBorders As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
    End Class

    ''' <summary>A control property filled from a data member of a data source.</summary>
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
        Inherits Collections.ObjectModel.Collection(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New XRCollection(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New XRCollection(Of XRTableCell)
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class Band
        Inherits XRControl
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
End Namespace
