Imports System.Globalization
Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Prints a purchase order the way the web application does: GardeNix as an IPOPrint, its
''' properties set from the command line, then CreatePrint. Writes what the returned report holds.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length < 4 Then
            Console.WriteLine("Usage: mono POPrint.exe <store code> <PO series> <PO number> <PO date yyyy-MM-dd> [pending]")
            Return 2
        End If
        Dim Print As IPOPrint = New GardeNix
        Print.StoreCode = CInt(args(0))
        Print.TransactionSeries = args(1)
        Print.TransactionNumber = CInt(args(2))
        Print.TransactionDate = Date.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        Print.IsPending = args.Length > 4 AndAlso args(4) = "pending"
        Dim Report As XtraReport
        Try
            Report = CType(Print.CreatePrint(), XtraReport)
        Catch ex As Exception
            Console.Error.WriteLine("Error: " & ex.Message)
            Return 1
        End Try
        For Each Band As Band In Report.Bands
            WriteBand(Band, "", Nothing)
        Next
        Return 0
    End Function

    ''' <summary>Writes the band and its controls; under a detail report, its data's lines follow its detail band.</summary>
    Private Sub WriteBand(ByVal Band As Band, ByVal Indent As String, ByVal Report As DetailReportBand)
        Console.WriteLine(Indent & "[" & Band.Name & "]")
        For Each Control As XRControl In Band.Controls
            WriteControl(Control, Indent & "  ")
        Next
        If TypeOf Band Is DetailReportBand Then
            For Each Inner As Band In CType(Band, DetailReportBand).Bands
                WriteBand(Inner, Indent & "  ", CType(Band, DetailReportBand))
            Next
        ElseIf TypeOf Band Is DetailBand AndAlso Report IsNot Nothing Then
            WriteLines(Band, Report, Indent & "  ")
        End If
    End Sub

    Private Sub WriteControl(ByVal Control As XRControl, ByVal Indent As String)
        If Control.Text <> "" Then
            Console.WriteLine(Indent & Control.Name & ": " & Control.Text)
        End If
        For Each Child As XRControl In Children(Control)
            WriteControl(Child, Indent)
        Next
    End Sub

    ''' <summary>Each row of the report's data, with the columns that the band's cells are bound to, in the cells' order.</summary>
    Private Sub WriteLines(ByVal Band As Band, ByVal Report As DetailReportBand, ByVal Indent As String)
        Dim Columns As New List(Of String)
        CollectBindings(Band, Columns)
        For Each Row As DataRow In CType(Report.DataSource, DataSet).Tables(Report.DataMember).Rows
            Dim Values As New List(Of String)
            For Each Column As String In Columns
                Values.Add(Row(Column.Substring(Report.DataMember.Length + 1)).ToString)
            Next
            Console.WriteLine(Indent & "| " & String.Join(" | ", Values))
        Next
    End Sub

    Private Sub CollectBindings(ByVal Control As XRControl, ByVal Columns As List(Of String))
        For Each Binding As XRBinding In Control.DataBindings
            Columns.Add(Binding.DataMember)
        Next
        For Each Child As XRControl In Children(Control)
            CollectBindings(Child, Columns)
        Next
    End Sub

    Private Function Children(ByVal Control As XRControl) As List(Of XRControl)
        Dim Result As New List(Of XRControl)(Control.Controls)
        If TypeOf Control Is XRTable Then
            Result.AddRange(CType(Control, XRTable).Rows)
        ElseIf TypeOf Control Is XRTableRow Then
            Result.AddRange(CType(Control, XRTableRow).Cells)
        End If
        Return Result
    End Function
End Module
