' Builds a printable purchase order report for one transaction and returns it. The caller sets the
' store code, transaction number, date, series and pending flag through the IPOPrint properties
' before calling CreatePrint. CreatePrint opens a shared connection and loads the order header and
' line items as XML into DataSets. It then fetches store and supplier details as XML from stored
' procedures and copies their attributes into the labels and cells of an RPO report. It binds the
' line items to the report's detail band, fills the totals and closes the connection whatever the
' outcome.
Imports System.Data.Common
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports System.Xml
Imports System.IO
Imports System.Text
Imports Fennoren.Web.Help
Imports Fennoren.PO.Transaction
Imports Fennoren.Web.Util4POPrint


Namespace PO.Transaction
''' <summary>
''' Holds the print request values in the Print_ fields through the IPOPrint properties, and
''' CreatePrint reads those fields directly, so every property a print depends on must be set before
''' CreatePrint runs.
''' </summary>
Public Class GardeNix
    Implements IPOPrint
#Region "-----Variables-----"
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    ''' <summary>
    ''' Passed to the header and detail queries under the "Status" key, so it selects which state of
    ''' the order is printed.
    ''' </summary>
    Private Print_IsPending As Boolean

#End Region
    ''' <summary>
    ''' Class-level connection shared by CreatePrint: it is assigned and opened there and closed in
    ''' its Finally block, so two overlapping CreatePrint calls on one instance would share and
    ''' close the same connection.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
    Dim Adp As DbDataAdapter
#Region "--------Printing Purpose------------"

    Public Property FilePath() As String Implements IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Public Property Mode() As String Implements IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    Public Property StoreCode() As Integer Implements IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    Public Property Type() As String Implements IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
    Public Property IsPending() As Boolean Implements IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property
    Public Property ImagePath() As String Implements IPOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    ''' <summary>
    ''' Returns a filled RPO report as Object. Any exception from the queries, the XML parsing or a
    ''' missing attribute is rethrown to the caller, and no partial report is returned.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IPOPrint.CreatePrint
        Try
            Dim ClientName As String = String.Empty
            Dim PrintDetail As RPO = New RPO
            ' Both POPrintHelper calls receive this same table, so the header and the detail lines
            ' come from the same date, number, store, status and series.
            Dim ParamTable As Hashtable = New Hashtable
            ' The date is kept as year-month-day text so that splitting on hyphens later yields
            ' the year, month and day in a known order for the PO reference.
            Dim Date1 As String = Format(Print_TransactionDate, "yyyy-MM-dd")
            ParamTable.Add("PODate", Print_TransactionDate)
            ParamTable.Add("PONumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Status", IsPending)
            ParamTable.Add("POSeries", Print_TransactionSeries)
            Dim POHeader As String
            Dim POdetails As String
            Con = Helper.GetConnection
            ' Opens only when needed, so a connection that Helper.GetConnection returns already
            ' open is reused rather than opened twice.
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ' Both helpers return XML text that is parsed below. Row 0 of the header's first table
            ' supplies the supplier code, validity, totals and user names used later, so an empty
            ' header result fails at those reads.
            POHeader = POPrintHelper.GetPOCopyHeader4Print(Con, ParamTable, "0.00")
            POdetails = POPrintHelper.GetPOCopyDetail4Print(Con, ParamTable, "0.00")
            Dim ds As DataSet
            Dim sr As StringReader
            sr = New StringReader(POHeader)
            Dim dsHeader As DataSet = New DataSet
            dsHeader.ReadXml(sr)
            sr = New StringReader(POdetails)
            ds = New DataSet
            ds.ReadXml(sr)
            ' Renamed so that the detail band's DataMember "Products" and every "Products.Column"
            ' binding path resolve against this table, whatever name ReadXml inferred.
            ds.Tables(0).TableName = "Products"
            Dim sb As New StringBuilder
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ClientName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            sb.Append(ClientName & vbNewLine)
            Dim Responsetext, ResponsetextSupp As String
            ' The response must contain a StoreDetails element. Any other text is treated as an
            ' error message and thrown with the procedure name appended, so the caller sees which
            ' lookup failed.
            Responsetext = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Print_StoreCode))

            Dim XStoreDetails As XmlDocument
            Dim XStoreDetail As XmlNode

            If Responsetext.Contains("<StoreDetails>") = True Then
                XStoreDetails = New XmlDocument
                XStoreDetails.LoadXml(Responsetext)
            Else
                Throw New ApplicationException(Responsetext & "-ssp_GetStoreDetails4PrintOut")
            End If
            ' Only the first Store element is read. Each attribute named below must exist, because
            ' ItemOf returns Nothing for a missing attribute and reading Value on it throws.
            XStoreDetail = XStoreDetails.SelectSingleNode("//StoreDetails/Store")
            PrintDetail.CellStoreBrandName.Text = XStoreDetail.Attributes.ItemOf("StoreBrandName").Value
            PrintDetail.lblsName.Text = XStoreDetail.Attributes.ItemOf("StoreBrandName").Value
            If XStoreDetail.Attributes.ItemOf("Address1").Value <> "" Then
                PrintDetail.CellAddress1.Text = XStoreDetail.Attributes.ItemOf("Address1").Value
            Else
                PrintDetail.CellAddress1.Text = ""
            End If
            If XStoreDetail.Attributes.ItemOf("Address2").Value <> "" Then
                ' Address3 is shown only when Address2 is non-empty. An empty Address3 still
                ' leaves the separator, so Address2 "X" with an empty Address3 prints "X, ".
                PrintDetail.CellAddress2.Text = XStoreDetail.Attributes.ItemOf("Address2").Value & ", " & XStoreDetail.Attributes.ItemOf("Address3").Value
            Else
                PrintDetail.CellAddress2.Text = ""
            End If
            ' City must be numeric text, because CDbl throws on an empty or non-numeric value.
            ' Zero means no city, which blanks the line. Otherwise the city name is shown,
            ' followed by the pincode after two spaces when one exists.
            If CDbl(XStoreDetail.Attributes.ItemOf("City").Value) <> 0 Then
                PrintDetail.CellAddress3.Text = XStoreDetail.Attributes.ItemOf("CityName").Value
                If (XStoreDetail.Attributes.ItemOf("Pincode").Value <> "") Then
                    PrintDetail.CellAddress3.Text = PrintDetail.CellAddress3.Text & "  " & XStoreDetail.Attributes.ItemOf("Pincode").Value
                End If
            Else
                PrintDetail.CellAddress3.Text = ""
            End If
            ' This line has no Else, so an empty landline leaves the label's existing text in
            ' place instead of clearing it.
            If XStoreDetail.Attributes.ItemOf("LandLine").Value <> "" Then
                PrintDetail.lblPhoneNo.Text = "Phone No  " & XStoreDetail.Attributes.ItemOf("LandLine").Value
            End If
            If XStoreDetail.Attributes.ItemOf("TINNumber").Value <> "" Then
                PrintDetail.lblTinNumber.Text = "TIN NO     " & XStoreDetail.Attributes.ItemOf("TINNumber").Value
            Else
                PrintDetail.lblTinNumber.Text = ""
            End If
            If XStoreDetail.Attributes.ItemOf("CSTNumber").Value <> "" Then
                PrintDetail.lblCstNo.Text = "CST NO  " & XStoreDetail.Attributes.ItemOf("CSTNumber").Value
            Else
                PrintDetail.lblCstNo.Text = ""
            End If
            If XStoreDetail.Attributes.ItemOf("DLNumber").Value <> "" Then
                PrintDetail.lblDLNUmber.Text = "DL No     " & XStoreDetail.Attributes.ItemOf("DLNumber").Value
            Else
                PrintDetail.lblDLNUmber.Text = ""
            End If
            ' The supplier is looked up by the SupplierCode from the order header, not by anything
            ' set on this class.
            ResponsetextSupp = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", CStr(dsHeader.Tables(0).Rows(0).Item("SupplierCode")))

            Dim XSupplierDetails As XmlDocument
            Dim XSupplierDetail As XmlNode

            If ResponsetextSupp.Contains("<SupplierDetails>") = True Then
                XSupplierDetails = New XmlDocument
                XSupplierDetails.LoadXml(ResponsetextSupp)
            Else
                Throw New ApplicationException(ResponsetextSupp & "-ssp_GetSupplierDetails4PrintOut")
            End If
            XSupplierDetail = XSupplierDetails.SelectSingleNode("//SupplierDetails/Supplier")
            ' Supplier texts get a leading space as padding inside their cells. Empty SPAddress1
            ' and SPAddress3 have no Else branch and leave those cells unchanged.
            PrintDetail.cellSupName.Text = " " & XSupplierDetail.Attributes.ItemOf("SupplierName").Value
            If XSupplierDetail.Attributes.ItemOf("SPAddress1").Value <> String.Empty Then
                PrintDetail.cellSupAddress1.Text = " " & XSupplierDetail.Attributes.ItemOf("SPAddress1").Value
            End If
            If XSupplierDetail.Attributes.ItemOf("SPAddress2").Value <> String.Empty Then
                PrintDetail.cellAddress.Text = " " & XSupplierDetail.Attributes.ItemOf("SPAddress2").Value
            Else
                PrintDetail.cellAddress.Text = ""
            End If
            If XSupplierDetail.Attributes.ItemOf("SPAddress3").Value <> String.Empty Then
                PrintDetail.cellSupAddress3.Text = " " & XSupplierDetail.Attributes.ItemOf("SPAddress3").Value
            End If
            ' A non-zero SPCity prints as "CityName-PinCode". An empty pincode still leaves the
            ' hyphen.
            If CDbl(XSupplierDetail.Attributes.ItemOf("SPCity").Value) <> 0 Then
                PrintDetail.cellsupcode.Text = XSupplierDetail.Attributes.ItemOf("SPCityName").Value & "-" & XSupplierDetail.Attributes.ItemOf("SPPinCode").Value
            End If

            PrintDetail.Cellsup.Text = "  Supplier Code  " & XSupplierDetail.Attributes.ItemOf("SupplierCode").Value
            If XSupplierDetail.Attributes.ItemOf("TDCSTNumber").Value <> "" Then
                PrintDetail.cellCSTNumber.Text = " CST No    " & XSupplierDetail.Attributes.ItemOf("TDCSTNumber").Value
            Else
                PrintDetail.cellCSTNumber.Text = ""
            End If
            If XSupplierDetail.Attributes.ItemOf("TDTINNumber").Value <> "" Then
                PrintDetail.cellTINNumber.Text = " TIN No       " & XSupplierDetail.Attributes.ItemOf("TDTINNumber").Value
            Else
                PrintDetail.cellTINNumber.Text = ""
            End If
            If XSupplierDetail.Attributes.ItemOf("TDDLNumber").Value <> "" Then
                PrintDetail.cellDLNumber.Text = " DL.No      " & XSupplierDetail.Attributes.ItemOf("TDDLNumber").Value
            Else
                PrintDetail.cellDLNumber.Text = ""
            End If
            ' The landline takes precedence. The mobile number is printed only when the landline
            ' is empty, and the cell is cleared when both are empty.
            If XSupplierDetail.Attributes.ItemOf("SPLandLine").Value <> "" Then
                PrintDetail.CellPNo.Text = " Phone No   " & XSupplierDetail.Attributes.ItemOf("SPLandLine").Value
            ElseIf XSupplierDetail.Attributes.ItemOf("SPMobile").Value <> "" Then
                PrintDetail.CellPNo.Text = " Phone No   " & XSupplierDetail.Attributes.ItemOf("SPMobile").Value
            Else
                PrintDetail.CellPNo.Text = ""
            End If

            ' A TransactionValidity of 1 in the header switches the title to the cancelled
            ' wording. Every other value prints the normal title.
            If dsHeader.Tables(0).Rows(0).Item("TransactionValidity") = 1 Then
                PrintDetail.CellTitle.Text = "Purchase Order Cancelled"
            Else
                PrintDetail.CellTitle.Text = "Purchase Order"
            End If
            Dim dateArray As String()
            Dim sDateResp As String
            dateArray = Date1.Split("-"c)
            ' Reorders the year-month-day parts into day-month-year, so the reference reads
            ' "Abbreviation/Number  / dd-MM-yyyy". For example, abbreviation "AB" and number 57
            ' give "AB/57  / " followed by the reordered date.
            sDateResp = dateArray(2) & "-" & dateArray(1) & "-" & dateArray(0)
            PrintDetail.CellPONo.Text = XStoreDetail.Attributes.ItemOf("StoreAbbrevation").Value & "/" & Print_TransactionNumber & "  / " & sDateResp

            Dim FreeDisExpression As String
            Dim myNewFreeDisColumn As DataColumn
            Dim myNewFreeQtyColumn As DataColumn
            Dim myNewDiscount As DataColumn

            ' ReadXml without a schema infers every column as a string. These computed Double
            ' copies make the FreeDis expression compare and divide numbers instead of text.
            myNewFreeQtyColumn = New DataColumn("FreeQty1", System.Type.GetType("System.Double"), "FreeQty")
            ds.Tables(0).Columns.Add(myNewFreeQtyColumn)
            myNewDiscount = New DataColumn("DiscountPer1", System.Type.GetType("System.Double"), "DiscountPer")
            ds.Tables(0).Columns.Add(myNewDiscount)
            ' When both values are positive, the column shows FreeQty divided by DiscountPer, so 2
            ' and 4 give 0.5. Otherwise it shows whichever value is positive, so free 2 gives 2
            ' and discount 5 gives 5. When neither is positive it shows 0.
            FreeDisExpression = "IIF(FreeQty1 > 0 AND DiscountPer1 > 0, FreeQty1/DiscountPer1, IIF(FreeQty1 > 0, FreeQty1, IIF(DiscountPer1 > 0, DiscountPer1, 0)))"
            myNewFreeDisColumn = New DataColumn("FreeDis", System.Type.GetType("System.Double"), FreeDisExpression)
            ds.Tables(0).Columns.Add(myNewFreeDisColumn)


            ' The detail band repeats once per Products row. The cell bindings below use the same
            ' DataSet and table prefix, so they follow the current row.
            PrintDetail.DetailReport.DataSource = ds
            PrintDetail.DetailReport.DataMember = "Products"

            PrintDetail.cellSNo.DataBindings.Add("Text", ds, "Products.SNo")
            PrintDetail.cellPName.DataBindings.Add("Text", ds, "Products.ProductName")
            PrintDetail.cellUnit.DataBindings.Add("Text", ds, "Products.PurchaseUnit")
            PrintDetail.cellQty.DataBindings.Add("Text", ds, "Products.StockOrdered")
            PrintDetail.cellFree.DataBindings.Add("Text", ds, "Products.FreeDis")
            PrintDetail.cellRate.DataBindings.Add("Text", ds, "Products.PurchasePrice")
            ' Counts line rows, not quantities. The total quantity comes from the header's
            ' TotalQty instead.
            PrintDetail.lblTotItems.Text = CStr(ds.Tables(0).Rows.Count)
            PrintDetail.lblQuantity.Text = CStr(dsHeader.Tables(0).Rows(0).Item("TotalQty"))
            PrintDetail.celldesc.DataBindings.Add("Text", ds, "Products.UnitDescription")
            ' Reads a per-store option through Helper on the still-open connection. CBool turns it
            ' into the switch for whether the MRP column is printed.
            Dim ShowMRP As Boolean = CBool(Helper.GetOptionValue(7, 4, Print_StoreCode, Con, Nothing))
            If ShowMRP Then
                PrintDetail.cellMRP.DataBindings.Add("Text", ds, "Products.MRP")
                PrintDetail.lblTotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
                PrintDetail.lblQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            Else
                PrintDetail.lblTotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                PrintDetail.lblQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                PrintDetail.lblQtyCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                PrintDetail.lblItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                ' Without MRP, the MRP value and caption cells are removed from their rows. The
                ' name, unit, description, quantity and free columns are then resized so the
                ' remaining cells fill the table width.
                PrintDetail.XrTableRow2.Cells.Remove(PrintDetail.cellMRP)
                PrintDetail.XrTableRow1.Cells.Remove(PrintDetail.celllblMRP)
                PrintDetail.cellPNameCaption.Size = New System.Drawing.Size(238, 20)
                PrintDetail.cellPName.Size = New System.Drawing.Size(238, 20)
                PrintDetail.cellUnitCaption.Size = New System.Drawing.Size(40, 20)
                PrintDetail.cellUnit.Size = New System.Drawing.Size(40, 20)
                PrintDetail.CellUDesc.Size = New System.Drawing.Size(40, 20)
                PrintDetail.celldesc.Size = New System.Drawing.Size(40, 20)
                PrintDetail.cellQtyCaption.Size = New System.Drawing.Size(62, 20)
                PrintDetail.cellQty.Size = New System.Drawing.Size(62, 20)
                PrintDetail.cellFreeCaption.Size = New System.Drawing.Size(62, 20)
                PrintDetail.cellFree.Size = New System.Drawing.Size(62, 20)
            End If


            PrintDetail.cellTax.DataBindings.Add("Text", ds, "Products.TaxDescription")
            PrintDetail.cellAmt.DataBindings.Add("Text", ds, "Products.NetAmount")
            ' The named "Fixed" format prints at least one digit before the decimal point and
            ' exactly two after, so 1234.5 becomes "1234.50".
            PrintDetail.CellsubTot.Text = Format(dsHeader.Tables(0).Rows(0).Item("SubTotal"), "FIXED")
            PrintDetail.CellTotVAt.Text = Format(dsHeader.Tables(0).Rows(0).Item("TotalVat"), "FIXED")
            PrintDetail.cellTotAmt.Text = Format(dsHeader.Tables(0).Rows(0).Item("TotalAmount"), "FIXED")
            PrintDetail.lblPreparedBy.Text = CStr(dsHeader.Tables(0).Rows(0).Item("UserName"))
            PrintDetail.lblCheckedBy.Text = CStr(dsHeader.Tables(0).Rows(0).Item("ApprovedBY"))
            Dim TotalAmountText As String = dsHeader.Tables(0).Rows(0).Item("TotalAmount").ToString
            ' The total is converted to words from its raw text, not from the formatted value
            ' shown in the total cell.
            PrintDetail.lblAmtInWords.Text = "Amount In Words: " & Helper.AmountInWords(TotalAmountText)
            ' The report carries its data in the in-memory DataSets and label texts, so the
            ' connection closed in Finally is not needed once the report is returned.
            Return PrintDetail
        Catch ex As Exception
            ' Rethrown so that the caller handles the failure. The Finally block still runs before
            ' the exception leaves the method.
            Throw ex
        Finally
            ' Closes the shared connection on both success and failure. The Nothing check covers
            ' the case where Helper.GetConnection throws before Con is assigned on a first call.
            If Con IsNot Nothing Then Con.Close()
        End Try
    End Function

#End Region
End Class
End Namespace
