' Stand-in for DevExpress.XtraReports.UI (DevExpress XtraReports is served by no registry): a report
' is a tree of bands and controls holding their texts and data bindings. Layout values are kept,
' not laid out; DevExpress.XtraReports.Web.ReportViewer writes the tree as HTML.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Borders As BorderSide
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        ''' <summary>The children: a report's bands, a band's controls, a table's rows, a row's cells.</summary>
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>Shows the column that DataMember names ("Table.Column") in the control's property.</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataMember As String

        Public Sub New(ByVal PropertyName As String, ByVal DataMember As String)
            Me.PropertyName = PropertyName
            Me.DataMember = DataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Function Add(ByVal PropertyName As String, ByVal DataSource As Object, ByVal DataMember As String) As XRBinding
            Dim Binding As New XRBinding(PropertyName, DataMember)
            Add(Binding)
            Return Binding
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPageInfo
        Inherits XRLabel

        Public Property Format As String
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTableCell
        Inherits XRLabel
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

    ''' <summary>Prints its bands once for each row of the DataMember table of its DataSource.</summary>
    Public Class DetailReportBand
        Inherits Band

        Public Property DataSource As Object
        Public Property DataMember As String

        Public ReadOnly Property Bands As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XtraReport
        Inherits Band

        Public Property Margins As Printing.Margins
        Public Property Version As String

        Public ReadOnly Property Bands As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

End Namespace
