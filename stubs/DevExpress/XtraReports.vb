' A plain stand-in for DevExpress XtraReports: the report, its bands and controls with only the
' members that the Fennoren report layout and its print code use. It keeps what it is given, in
' order, and draws and exports nothing.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace XtraReports.UI

    ''' <summary>An ordered collection that the layout fills with AddRange.</summary>
    Public Class XRCollection(Of T)
        Inherits Collection(Of T)

        Public Sub AddRange(ByVal items As T())
            For Each item As T In items
                Add(item)
            Next
        End Sub
    End Class

    Public Class StyleProperty
        Public Property UseBorders As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    ''' <summary>One binding of a control's property to a column of a data source.</summary>
    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub

        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)

        Public Overloads Function Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String) As XRBinding
            Dim binding As New XRBinding(propertyName, dataSource, dataMember)
            Add(binding)
            Return binding
        End Function
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Size As Size
        Public Property Location As Point
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StyleProperty
        Public ReadOnly Property Controls As New XRCollection(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New XRCollection(Of XRTableCell)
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

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property Format As String
        ''' <summary>Raised when the control prints on a page; this stand-in prints no pages.</summary>
        Public Event PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
        Public Property KeepTogether As Boolean
    End Class

    Public Class DetailBand
        Inherits Band
        Public Property KeepTogetherWithDetailReports As Boolean
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    ''' <summary>A band that repeats its own bands for each row of DataMember in DataSource.</summary>
    Public Class DetailReportBand
        Inherits Band
        Public ReadOnly Property Bands As New XRCollection(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New XRCollection(Of Band)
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
