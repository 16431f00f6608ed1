Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Web.Util4POPrint
''' <summary>
''' Reads one purchase order for printing, chosen by the SCode, POSeries, PONumber, PODate and
''' Status (True for a pending order, False for an approved one) entries of the parameter table,
''' and returns it as DataSet XML. NullValue is the text given for a missing quantity or amount.
''' </summary>
Public Class POPrintHelper
    Private Const POFilter As String = " WHERE h.StoreCode = @SCode AND h.POSeries = @POSeries AND h.PONumber = @PONumber" & _
        " AND h.PODate = CAST(@PODate AS date) AND h.IsPending = @Status"

    ''' <summary>The order's header, one row.</summary>
    Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal NullValue As String) As String
        Return GetPOCopy4Print(Con, ParamTable, NullValue, "POHeader", _
            "SELECT h.SupplierCode AS ""SupplierCode"", h.TransactionValidity AS ""TransactionValidity""," & _
            " COALESCE(CAST(h.TotalQty AS varchar), @NullValue) AS ""TotalQty""," & _
            " COALESCE(CAST(h.SubTotal AS varchar), @NullValue) AS ""SubTotal""," & _
            " COALESCE(CAST(h.TotalVat AS varchar), @NullValue) AS ""TotalVat""," & _
            " COALESCE(CAST(h.TotalAmount AS varchar), @NullValue) AS ""TotalAmount""," & _
            " h.UserName AS ""UserName"", h.ApprovedBy AS ""ApprovedBY"" FROM POHeader h" & POFilter)
    End Function

    ''' <summary>The order's lines, one row a line in SNo order.</summary>
    Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal NullValue As String) As String
        Return GetPOCopy4Print(Con, ParamTable, NullValue, "PODetail", _
            "SELECT l.SNo AS ""SNo"", l.ProductName AS ""ProductName"", l.PurchaseUnit AS ""PurchaseUnit"", l.UnitDescription AS ""UnitDescription""," & _
            " COALESCE(CAST(l.StockOrdered AS varchar), @NullValue) AS ""StockOrdered""," & _
            " COALESCE(CAST(l.FreeQty AS varchar), @NullValue) AS ""FreeQty""," & _
            " COALESCE(CAST(l.DiscountPer AS varchar), @NullValue) AS ""DiscountPer""," & _
            " COALESCE(CAST(l.PurchasePrice AS varchar), @NullValue) AS ""PurchasePrice""," & _
            " COALESCE(CAST(l.MRP AS varchar), @NullValue) AS ""MRP""," & _
            " l.TaxDescription AS ""TaxDescription""," & _
            " COALESCE(CAST(l.NetAmount AS varchar), @NullValue) AS ""NetAmount""" & _
            " FROM POHeader h JOIN POLine l ON l.StoreCode = h.StoreCode AND l.POSeries = h.POSeries AND l.PONumber = h.PONumber" & _
            POFilter & " ORDER BY l.SNo")
    End Function

    Private Shared Function GetPOCopy4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal NullValue As String, ByVal TableName As String, ByVal Sql As String) As String
        Dim Cmd As DbCommand = Con.CreateCommand
        Cmd.CommandText = Sql
        For Each Param As DictionaryEntry In ParamTable
            Helper.AddParameter(Cmd, CStr(Param.Key), Param.Value)
        Next
        Helper.AddParameter(Cmd, "NullValue", NullValue)
        Dim Adp As DbDataAdapter = DbProviderFactories.GetFactory(Con).CreateDataAdapter
        Adp.SelectCommand = Cmd
        Dim ds As New DataSet
        Adp.Fill(ds, TableName)
        Return ds.GetXml
    End Function
End Class
End Namespace
