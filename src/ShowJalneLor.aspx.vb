Imports Fennoren.Shopaid.Interfaces

Partial Public Class ShowJalneLor
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs on every request, postbacks included, so the sample bill is rebuilt each time.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ''setup the default print without entity and fill with data

        Dim BillPrinter As IBillPrint = BillFormatFactory.PlugFormat("JalneLor")
        BillPrinter.StoreCode = 1
        BillPrinter.TerminalNumber = 1
        BillPrinter.TransactionDate = CDate("2017-04-04")
        BillPrinter.TransactionNumber = 11
        BillPrinter.TransactionSeries = "SP"
        BillPrinter.FilePath = "D:\Projects\Web\Shared\eshopaid\shopaid\billpages\bills\Store\1"
        BillPrinter.Mode = ""

        Dim result = BillPrinter.CreatePrint

        ' CType throws InvalidCastException unless the "JalneLor" format's CreatePrint returns an
        ' XtraReport.
        Me.rptViewer.Report = CType(result, DevExpress.XtraReports.UI.XtraReport)
    End Sub

End Class
