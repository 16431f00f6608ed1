Namespace Shopaid.Interfaces
''' <summary>
''' A purchase order print format. The caller sets the properties that choose the order and then
''' calls CreatePrint, which returns the filled report.
''' </summary>
Public Interface IPOPrint
    Property FilePath() As String
    Property Mode() As String
    Property StoreCode() As Integer
    Property TerminalNumber() As Integer
    Property TransactionDate() As Date
    Property TransactionNumber() As Integer
    Property TransactionSeries() As String
    Property Type() As String
    Property IsPending() As Boolean
    Property ImagePath() As String
    Function CreatePrint() As Object
End Interface
End Namespace
