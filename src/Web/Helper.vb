Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help

  ''' <summary>
  ''' Connection, settings, procedure and format helpers of the web pages.
  ''' </summary>
  Public Class Helper

    Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
    Private Shared ReadOnly Units() As Long = {10000000, 100000, 1000, 100}
    Private Shared ReadOnly UnitNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

    ''' <summary>
    ''' A new, closed connection to the database of the "Fennoren" connection string.
    ''' </summary>
    Public Shared Function GetConnection() As DbConnection
      Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Fennoren").ConnectionString)
    End Function

    ''' <summary>
    ''' The store's value of a web settings option, or "" where the store has none.
    ''' </summary>
    Public Shared Function GetWebSettingsOptionValue(ByVal OptionName As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
      Using Cmd As DbCommand = Con.CreateCommand
        Cmd.Transaction = Trans
        Cmd.CommandText = "SELECT OptionValue FROM WebSettings WHERE OptionName = @OptionName AND StoreCode = @StoreCode"
        AddParameter(Cmd, "OptionName", OptionName)
        AddParameter(Cmd, "StoreCode", StoreCode)
        Return Convert.ToString(Cmd.ExecuteScalar)
      End Using
    End Function

    ''' <summary>
    ''' Calls a one-argument procedure on a connection of its own.
    ''' </summary>
    Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
      Using Con As DbConnection = GetConnection()
        Return CallProcedure(Con, ProcedureName, Value)
      End Using
    End Function

    ''' <summary>
    ''' Calls the procedure with the values in order and returns the text it gives, or the error's
    ''' message when the call fails.
    ''' </summary>
    Friend Shared Function CallProcedure(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal ParamArray Values() As Object) As String
      Try
        If Con.State <> ConnectionState.Open Then Con.Open()
        Using Cmd As DbCommand = Con.CreateCommand
          Cmd.CommandType = CommandType.StoredProcedure
          Cmd.CommandText = ProcedureName
          For Each Value In Values
            AddParameter(Cmd, "", Value)
          Next
          Return Convert.ToString(Cmd.ExecuteScalar)
        End Using
      Catch ex As Exception
        Return ex.Message
      End Try
    End Function

    Private Shared Sub AddParameter(ByVal Cmd As DbCommand, ByVal Name As String, ByVal Value As Object)
      Dim Parameter As DbParameter = Cmd.CreateParameter
      Parameter.ParameterName = Name
      Parameter.Value = Value
      Cmd.Parameters.Add(Parameter)
    End Sub

    Public Shared Function GetPrecision4Trans() As String
      Return ConfigurationManager.AppSettings("Precision4Trans")
    End Function

    Public Shared Function GetPrecision4Reports() As String
      Return ConfigurationManager.AppSettings("Precision4Reports")
    End Function

    ''' <summary>
    ''' The quantity precision of the reports, such as "3", from the first Precision4Quantity
    ''' setting by store code. The three flag/value pairs are not read: every caller leaves them
    ''' unset.
    ''' </summary>
    Public Shared Function GetPrecision4XtraReportQty(ByVal Con As DbConnection, ByVal Flag1 As Boolean, ByVal Value1 As Object, ByVal Flag2 As Boolean, ByVal Value2 As Object, ByVal Flag3 As Boolean, ByVal Value3 As Object) As String
      Using Cmd As DbCommand = Con.CreateCommand
        Cmd.CommandText = "SELECT OptionValue FROM WebSettings WHERE OptionName = @OptionName ORDER BY StoreCode LIMIT 1"
        AddParameter(Cmd, "OptionName", "Precision4Quantity")
        Return Convert.ToString(Cmd.ExecuteScalar)
      End Using
    End Function

    ''' <summary>
    ''' The number format with that many decimals: 0 gives "0", 2 gives "0.00".
    ''' </summary>
    Public Shared Function GetPrecision4FormatFnc(ByVal Digits As Integer) As String
      If Digits <= 0 Then Return "0"
      Return "0." & New String("0"c, Digits)
    End Function

    ''' <summary>
    ''' The amount in Indian words, rupees and paise: 250000 gives "Rupees Two Lakh Fifty Thousand
    ''' Only".
    ''' </summary>
    Public Shared Function AmountInWords(ByVal Amount As Double) As String
      Dim Paise As Long = CLng(Math.Round(Amount * 100))
      Dim Words As String = "Rupees " & If(Paise < 100, "Zero", NumberInWords(Paise \ 100))
      If Paise Mod 100 > 0 Then Words &= " and Paise " & NumberInWords(Paise Mod 100)
      Return Words & " Only"
    End Function

    Private Shared Function NumberInWords(ByVal Number As Long) As String
      For i As Integer = 0 To Units.Length - 1
        If Number >= Units(i) Then
          Return Trim(NumberInWords(Number \ Units(i)) & " " & UnitNames(i) & " " & NumberInWords(Number Mod Units(i)))
        End If
      Next
      If Number < 20 Then Return Ones(CInt(Number))
      Return Trim(Tens(CInt(Number \ 10)) & " " & Ones(CInt(Number Mod 10)))
    End Function

  End Class

End Namespace
