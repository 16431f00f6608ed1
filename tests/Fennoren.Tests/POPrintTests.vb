Imports System.Data.Common
Imports System.IO
Imports DevExpress.XtraPrinting
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4POPrint
Imports Xunit

''' <summary>Loads TestData.sql into the database that the application's setting names.</summary>
Public Class TestData
    Public Sub New()
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData.sql"))
            Cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class

Public Class POPrintTests
    Implements IClassFixture(Of TestData)

    ''' <summary>Prints an approved order of series T dated 2026-12-05 as the web application does.</summary>
    Private Shared Function Print(ByVal StoreCode As Integer, ByVal PONumber As Integer) As RPO
        Dim POPrint As IPOPrint = New GardeNix
        POPrint.StoreCode = StoreCode
        POPrint.TransactionSeries = "T"
        POPrint.TransactionNumber = PONumber
        POPrint.TransactionDate = New Date(2026, 12, 5)
        POPrint.IsPending = False
        Return CType(POPrint.CreatePrint(), RPO)
    End Function

    <Fact>
    Public Sub CreatePrintFillsTheReportFromTheDatabase()
        Dim Report As RPO = Print(91, 7)

        Assert.IsType(Of System.Drawing.Bitmap)(Report.XrPictureBox1.Image)
        Assert.Equal("Purchase Order", Report.CellTitle.Text)
        Assert.Equal("TM/7  / 05-12-2026", Report.CellPONo.Text)
        Assert.Equal("Test Mart", Report.CellStoreBrandName.Text)
        Assert.Equal("1 Main Road", Report.CellAddress1.Text)
        Assert.Equal("Anna Nagar, Block B", Report.CellAddress2.Text)
        Assert.Equal("Madurai  625020", Report.CellAddress3.Text)
        Assert.Equal("Phone No  0452-111", Report.lblPhoneNo.Text)
        Assert.Equal("TIN NO     TIN91", Report.lblTinNumber.Text)
        Assert.Equal(" Vaigai Traders", Report.cellSupName.Text)
        Assert.Equal("Salem-636001", Report.cellsupcode.Text)
        Assert.Equal("  Supplier Code  991", Report.Cellsup.Text)
        Assert.Equal(" Phone No   98400", Report.CellPNo.Text)
        Assert.Equal("", Report.cellCSTNumber.Text)
        Assert.Equal("3", Report.lblTotItems.Text)
        Assert.Equal("30.00", Report.lblQuantity.Text)
        Assert.Equal("1000.00", Report.CellsubTot.Text)
        Assert.Equal("50.50", Report.CellTotVAt.Text)
        Assert.Equal("1050.50", Report.cellTotAmt.Text)
        Assert.Equal("bala", Report.lblCheckedBy.Text)
        Assert.Equal("Amount In Words: One Thousand Fifty Rupees And Fifty Paise Only", Report.lblAmtInWords.Text)

        Dim Lines As DataTable = CType(Report.DetailReport.DataSource, DataSet).Tables(Report.DetailReport.DataMember)
        Assert.Equal({"Rice", "Oil", "Tea"}, From Row As DataRow In Lines.Rows Select CStr(Row("ProductName")))
        Assert.Equal({0.5, 2.0, 4.0}, From Row As DataRow In Lines.Rows Select CDbl(Row("FreeDis")))
        Assert.Equal("Products.FreeDis", Report.cellFree.DataBindings(0).DataMember)
    End Sub

    <Theory>
    <InlineData(91, 7, True)>
    <InlineData(92, 8, False)>
    Public Sub StoreOption7_4PrintsOrRemovesTheMRPColumn(ByVal StoreCode As Integer, ByVal PONumber As Integer, ByVal ShowMRP As Boolean)
        Dim Report As RPO = Print(StoreCode, PONumber)

        Assert.Equal(ShowMRP, Report.XrTableRow2.Cells.Contains(Report.cellMRP))
        Assert.Equal(ShowMRP, Report.XrTableRow1.Cells.Contains(Report.celllblMRP))
        Assert.Equal(ShowMRP, Report.cellMRP.DataBindings.Count = 1)
        Assert.Equal(If(ShowMRP, TextAlignment.MiddleLeft, TextAlignment.MiddleRight), Report.lblQuantity.TextAlignment)
    End Sub

    <Fact>
    Public Sub ACancelledOrderIsTitledSo()
        Assert.Equal("Purchase Order Cancelled", Print(91, 9).CellTitle.Text)
    End Sub

    <Fact>
    Public Sub AStoreWithOneAddressLineAndNoCityAndASupplierWithOneLinePrintNoLayoutText()
        Dim Report As RPO = Print(92, 8)

        Assert.Equal("5 Bazaar Street", Report.CellAddress1.Text)
        Assert.Equal("", Report.CellAddress3.Text)
        Assert.Equal("", Report.cellAddress.Text)
    End Sub

    <Fact>
    Public Sub CreatePrintReleasesItsConnection()
        Print(91, 7)
        Dim Connections As Long = OpenConnections()
        Print(91, 7)
        Print(91, 7)
        Assert.Equal(Connections, OpenConnections())
    End Sub

    Private Shared Function OpenConnections() As Long
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = "SELECT count(*) FROM pg_stat_activity WHERE datname = current_database()"
            Return CLng(Cmd.ExecuteScalar)
        End Using
    End Function

    <Theory>
    <InlineData(93, 10, "No store has the code 93-ssp_GetStoreDetails4PrintOut")>
    <InlineData(91, 11, "No supplier has the code 992-ssp_GetSupplierDetails4PrintOut")>
    Public Sub AnUnknownStoreOrSupplierRaisesTheFunctionsError(ByVal StoreCode As Integer, ByVal PONumber As Integer, ByVal Message As String)
        Assert.Equal(Message, Assert.Throws(Of ApplicationException)(Function() Print(StoreCode, PONumber)).Message)
    End Sub

    <Fact>
    Public Sub TheOrderXmlGivesTheNullTextForAMissingAmountAndListsLinesInSNoOrder()
        Dim ParamTable As New Hashtable From {{"SCode", 92}, {"POSeries", "T"}, {"PONumber", 8}, {"PODate", New Date(2026, 12, 5)}, {"Status", False}}
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Assert.Contains("<TotalVat>0.00</TotalVat>", POPrintHelper.GetPOCopyHeader4Print(Con, ParamTable, "0.00"))
            Dim Detail As String = POPrintHelper.GetPOCopyDetail4Print(Con, ParamTable, "0.00")
            Assert.Contains("<MRP>0.00</MRP>", Detail)
            Assert.True(Detail.IndexOf("Sugar") < Detail.IndexOf("Salt"))
        End Using
    End Sub

    <Theory>
    <InlineData("0.75", "Zero Rupees And Seventy Five Paise Only")>
    <InlineData("115.5", "One Hundred Fifteen Rupees And Fifty Paise Only")>
    <InlineData("250000", "Two Lakh Fifty Thousand Rupees Only")>
    <InlineData("123456789.01", "Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine Rupees And One Paise Only")>
    Public Sub AmountInWordsSpellsRupeesInIndianGroupingAndPaise(ByVal Amount As String, ByVal Words As String)
        Assert.Equal(Words, Helper.AmountInWords(Amount))
    End Sub
End Class
