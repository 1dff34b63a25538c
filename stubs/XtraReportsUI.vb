' Stand-in for DevExpress.XtraReports.UI: the report and its controls keep what the code gives them
' as plain data, so that a caller can read it back. Nothing is drawn here.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace XtraReports.UI

    Public Class XRControl
        Inherits Component

        Public Property Name As String
        Public Property Text As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property Font As Font
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property Controls As New List(Of XRControl)
    End Class

    Public Class StylePriority
        Public Property UseBorderColor As Boolean
        Public Property UseBorders As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
    End Class

    ''' <summary>Binds a property of a control to a column: DataMember is "Table.Column".</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember})
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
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
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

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

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
