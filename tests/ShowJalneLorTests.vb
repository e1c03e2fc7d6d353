Imports System.Net

Public Class ShowJalneLorTests

  ''' <summary>
  ''' Needs the program started, as the test command does: start.sh serves the page on PORT.
  ''' </summary>
  <Fact>
  Public Sub ThePageShowsTheSampleBillsTaxInvoice()
    Dim Page As String = New WebClient().DownloadString("http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080") & "/ShowJalneLor.aspx")

    For Each Expected In {"TAX INVOICE", "SP11", "Telva Lio Stores.", "Groundnut Oil 1 Ltr", "184.80", "1234.80", "Rupees One Thousand Two Hundred Thirty Five Only"}
      Assert.Contains(Expected, Page)
    Next
  End Sub

End Class
