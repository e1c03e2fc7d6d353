Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help

Public Class JalneLorTests

  ''' <summary>
  ''' Prints a bill as ShowJalneLor does: the format from the factory, the bill named through
  ''' IBillPrint.
  ''' </summary>
  Private Shared Function Print(ByVal StoreCode As Integer, ByVal BillDate As String, ByVal Series As String, ByVal Number As Integer) As XtraPrint4TelvaLio
    Dim BillPrinter As IBillPrint = BillFormatFactory.PlugFormat("JalneLor")
    BillPrinter.StoreCode = StoreCode
    BillPrinter.TransactionDate = CDate(BillDate)
    BillPrinter.TransactionSeries = Series
    BillPrinter.TransactionNumber = Number
    Return CType(BillPrinter.CreatePrint, XtraPrint4TelvaLio)
  End Function

  Private Shared Function Products(ByVal Report As XtraPrint4TelvaLio) As DataTable
    Return CType(Report.DataSource, DataSet).Tables(Report.DataMember)
  End Function

  <Fact>
  Public Sub PrintsTheTaxInvoiceOfTheSampleBill()
    Dim Report = Print(1, "2017-04-04", "SP", 11)

    Assert.Equal("SP11", Report.lblBillNo.Text)
    Dim DateBinding = Report.lblDate.DataBindings.Single
    Assert.Equal("Header.BillDate", DateBinding.DataMember)
    Assert.Equal("2017-04-04", CType(DateBinding.DataSource, DataSet).Tables("Header").Rows(0)("BillDate"))
    Assert.Equal("Telva Lio Stores.", Report.lblStoreName.Text)
    Assert.Equal("12 Bazaar Street," & vbNewLine & "Gandhipuram," & vbNewLine & "Coimbatore" & vbNewLine & "Pincode  : 641012" & vbNewLine &
                 "LandLine : 0422-2345678" & vbNewLine & "Mobile    : 9876543210" & vbNewLine & "0422-2345679." & vbNewLine, Report.lblStoreDetails.Text)
    Assert.Equal("33123456789", Report.lblTinNo.Text)
    Assert.Equal("CST-4567", Report.lblCSTNo.Text)
    Assert.Equal("Lakshmi Stores.", Report.lblCustomerName.Text)
    Assert.Equal("4 Market Road," & vbNewLine & "Tiruppur," & vbNewLine & "Tamil Nadu," & vbNewLine & "India" & vbNewLine & "Pincode  : 641601" & vbNewLine &
                 "LandLine : 0421-2201234" & vbNewLine & "Email    : lakshmi@example.com," & vbNewLine, Report.lblSupplierDetails.Text)
    Assert.Equal("98765", Report.lblConatctNo.Text)
    Assert.Equal("33987654321", Report.lblSPTinNo.Text)
    Assert.Equal("CST-9876", Report.lblSPCstNo.Text)

    Assert.Equal({"Basmati Rice 5 Kg", "Groundnut Oil 1 Ltr"}, Products(Report).Rows.Cast(Of DataRow).Select(Function(Row) Row("ProductName")))
    Assert.Equal("2.000", Products(Report).Rows(0)("Quantity"))
    Assert.Equal("Product.TransactionAmount", Report.lblAmount.DataBindings.Single.DataMember)
    Assert.Equal("/shopaid/logo/TelvaLio/BillLogo.jpg", Report.Pboxlogo.ImageUrl)

    Assert.Equal("3.000", Report.lblTQty.Text)
    Assert.Equal("3.000", Report.lblT1Qty.Text)
    Assert.Equal("1176.00", Report.lblT1UnitAmt.Text)
    Assert.Equal("58.80", Report.lblTTaxAmt.Text)
    Assert.Equal("1234.80", Report.lblTAmount.Text)
    Assert.Equal("0.20", Report.lblRoundOff.Text)
    Assert.Equal("", Report.lblTaxType.Text)
    Assert.Equal("Rupees One Thousand Two Hundred Thirty Five Only", Report.lblAmtInWords.Text)
  End Sub

  <Theory>
  <InlineData(1)>
  <InlineData(2)>
  Public Sub ABillWithoutCustomerPrintsNoCustomer(ByVal Number As Integer)
    Dim Report = Print(1, "2017-04-05", "T", Number)

    Assert.Equal("", Report.lblCustomerName.Text)
    Assert.Equal("", Report.lblSupplierDetails.Text)
    Assert.Equal("", Report.lblConatctNo.Text)
  End Sub

  <Theory>
  <InlineData(1, "Against 'C' Form")>
  <InlineData(2, "Against 'H' Form")>
  Public Sub TheTaxDescriptionPicksTheFormLine(ByVal Number As Integer, ByVal FormLine As String)
    Assert.Equal(FormLine, Print(1, "2017-04-05", "T", Number).lblTaxType.Text)
  End Sub

  <Theory>
  <InlineData("2017-04-05", "T", 1, "2.00")>
  <InlineData("2017-04-04", "SP", 11, "5.00")>
  <InlineData("2017-04-05", "T", 2, "0")>
  Public Sub CentralSalesTaxAboveZeroReplacesTheTaxRate(ByVal BillDate As String, ByVal Series As String, ByVal Number As Integer, ByVal TaxRate As String)
    Dim Report = Print(1, BillDate, Series, Number)

    Assert.Equal(TaxRate, Products(Report).Rows(0)("TaxRate"))
  End Sub

  <Fact>
  Public Sub AnUnknownBillFailsAtStepTwoNamingTheHeaderProcedure()
    Dim Failure = Assert.Throws(Of ApplicationException)(Sub() Print(1, "2017-04-04", "SP", 12))

    Assert.StartsWith("Error At : 2 ", Failure.Message)
    Assert.EndsWith(" - ssp_BillCopyHeader4Print", Failure.Message)
  End Sub

  <Fact>
  Public Sub AnUnknownStoreKeepsTheReportsOwnStoreText()
    Dim Report = Print(9, "2017-04-05", "T", 3)
    Dim Blank As New XtraPrint4TelvaLio

    Assert.Equal(Blank.lblStoreName.Text, Report.lblStoreName.Text)
    Assert.Equal(Blank.lblStoreDetails.Text, Report.lblStoreDetails.Text)
    Assert.Equal(Blank.lblTinNo.Text, Report.lblTinNo.Text)
    Assert.Equal("Lakshmi Stores.", Report.lblCustomerName.Text)
  End Sub

  <Theory>
  <InlineData(1234.5, "Rupees One Thousand Two Hundred Thirty Four and Paise Fifty Only")>
  <InlineData(250000, "Rupees Two Lakh Fifty Thousand Only")>
  <InlineData(123456789.01, "Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine and Paise One Only")>
  Public Sub AmountInWordsCountsInThousandsLakhsAndCrores(ByVal Amount As Double, ByVal Words As String)
    Assert.Equal(Words, Helper.AmountInWords(Amount))
  End Sub

End Class
