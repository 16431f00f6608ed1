Imports System.Data.Common
Imports System.Globalization
Imports Npgsql

Namespace Web.Help
''' <summary>
''' Shared helpers of the web application: the database connection, its functions and store
''' options, and amounts in words for printing.
''' </summary>
Public Class Helper
    Private Shared ReadOnly Ones As String() = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
        "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private Shared ReadOnly Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
    ' Indian grouping: crore is 1,00,00,000 and lakh is 1,00,000.
    Private Shared ReadOnly GroupValues As Long() = {10000000, 100000, 1000, 100}
    Private Shared ReadOnly GroupNames As String() = {"Crore", "Lakh", "Thousand", "Hundred"}

    ''' <summary>
    ''' A new connection, not yet open, to the database that the FennorenConnectionString setting
    ''' names.
    ''' </summary>
    Public Shared Function GetConnection() As DbConnection
        Return New NpgsqlConnection(My.Settings.FennorenConnectionString)
    End Function

    ''' <summary>
    ''' Calls the database function ProcedureName with one parameter on a connection of its own and
    ''' returns the text it gives. When the call fails, the error's text is returned instead.
    ''' </summary>
    Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Parameter As String) As String
        Try
            Using Con As DbConnection = GetConnection()
                Con.Open()
                Dim Cmd As DbCommand = Con.CreateCommand
                Cmd.CommandText = "SELECT " & ProcedureName & "(@Parameter)"
                AddParameter(Cmd, "Parameter", Parameter)
                Return CStr(Cmd.ExecuteScalar)
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The value of one store option, read on Con (and Trans when it is given). An option that is
    ''' not set reads as "0".
    ''' </summary>
    Public Shared Function GetOptionValue(ByVal OptionGroup As Integer, ByVal OptionNumber As Integer, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
        Dim Cmd As DbCommand = Con.CreateCommand
        Cmd.Transaction = Trans
        Cmd.CommandText = "SELECT OptionValue FROM StoreOption WHERE OptionGroup = @OptionGroup AND OptionNumber = @OptionNumber AND StoreCode = @StoreCode"
        AddParameter(Cmd, "OptionGroup", OptionGroup)
        AddParameter(Cmd, "OptionNumber", OptionNumber)
        AddParameter(Cmd, "StoreCode", StoreCode)
        Dim Value As Object = Cmd.ExecuteScalar
        If Value Is Nothing Then
            Return "0"
        End If
        Return CStr(Value)
    End Function

    ''' <summary>
    ''' The amount spelled in words as rupees and paise, for example "1234.50" gives "One Thousand
    ''' Two Hundred Thirty Four Rupees And Fifty Paise Only".
    ''' </summary>
    Public Shared Function AmountInWords(ByVal Amount As String) As String
        Dim Value As Decimal = Math.Round(Decimal.Parse(Amount, CultureInfo.InvariantCulture), 2)
        Dim Rupees As Long = CLng(Decimal.Truncate(Value))
        Dim Paise As Long = CLng((Value - Rupees) * 100)
        Dim Words As String = NumberInWords(Rupees) & " Rupees"
        If Paise > 0 Then
            Words = Words & " And " & NumberInWords(Paise) & " Paise"
        End If
        Return Words & " Only"
    End Function

    Private Shared Function NumberInWords(ByVal Number As Long) As String
        If Number < 20 Then
            Return Ones(CInt(Number))
        End If
        If Number < 100 Then
            Return Tens(CInt(Number \ 10)) & If(Number Mod 10 > 0, " " & Ones(CInt(Number Mod 10)), "")
        End If
        For i As Integer = 0 To GroupValues.Length - 1
            If Number >= GroupValues(i) Then
                Dim Rest As Long = Number Mod GroupValues(i)
                Return NumberInWords(Number \ GroupValues(i)) & " " & GroupNames(i) & If(Rest > 0, " " & NumberInWords(Rest), "")
            End If
        Next
        Return ""
    End Function

    ''' <summary>Adds a parameter named Name with Value to Cmd.</summary>
    Friend Shared Sub AddParameter(ByVal Cmd As DbCommand, ByVal Name As String, ByVal Value As Object)
        Dim Param As DbParameter = Cmd.CreateParameter
        Param.ParameterName = Name
        Param.Value = Value
        Cmd.Parameters.Add(Param)
    End Sub
End Class
End Namespace
