' A DevExpress XtraReport layout whose constructor builds the report's controls through
' InitializeComponent and stores them in the Friend WithEvents fields below. Those fields hold the
' report's tables, rows, cells and labels, and other code in the same assembly can reach them to
' fill in values before the report renders. Dispose releases the designer's component container
' before handing off to the base report's cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RPO
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' InitializeComponent must run before any code reads these fields, because every control field
    ''' stays Nothing until it has created and assigned them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only created when the designer needs one, so it can be Nothing; it is
        ' released only on an explicit Dispose (disposing True), not during finalization, when
        ' managed objects may already be gone.
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False, so the report's own resources are
        ' released on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

#Region "'Detail' Band section"
#End Region

#Region "'PageFooter' Band section"
#End Region

#Region "'DetailReport' Band section"
#End Region
    ''' <summary>
    ''' WithEvents lets any handler declared with Handles on these controls bind automatically, and
    ''' assigning a new control to a field moves those handlers to it; Friend access lets code
    ''' elsewhere in the assembly set cell text directly.
    ''' </summary>
    Friend WithEvents CellsubTot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellVat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotVAt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblQtyCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable11 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Cellsup As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow24 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSupName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSupAddress1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSupAddress3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPONo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPodate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPoTerms As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellBookedBy As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellPNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTINNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDLNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCSTNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellsupcode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Labels follow the same rule as the cells above: they are Nothing until the constructor has
    ''' run InitializeComponent.
    ''' </summary>
    Friend WithEvents lblXQTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAmtInWords As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celldesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellUDesc As DevExpress.XtraReports.UI.XRTableCell
End Class
