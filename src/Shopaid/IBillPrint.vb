Namespace Global.Fennoren.Shopaid.Interfaces

  ''' <summary>
  ''' A bill print format: the caller names the bill by store, date, series and number, and
  ''' CreatePrint builds its print.
  ''' </summary>
  Public Interface IBillPrint
    Property StoreCode() As Integer
    Property TerminalNumber() As Integer
    Property TransactionDate() As DateTime
    Property TransactionNumber() As Integer
    Property TransactionSeries() As String
    Property Type() As String
    Property FilePath() As String
    Property Mode() As String
    Function CreatePrint() As Object
  End Interface

End Namespace
