Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports System.Xml
Imports System.Text
Imports System.Data.Common
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Data4Sql.STrTran
Imports Fennoren.Web.Util4BillPrint
Imports DevExpress.XtraReports.UI

''' <summary>
''' Tax invoice print
''' </summary>
''' <remarks>
''' </remarks>
Public Class JalneLor
  Implements Fennoren.Shopaid.Interfaces.IBillPrint

  '---- meber variables declaration start ----

  ' to hold store code
  Private Print_StoreCode As Integer
  ' to hold terminal number
  Private Print_TerminalNumber As Integer
  '   to hold transaction date
  Private Print_TransactionDate As DateTime
  '   to hold transaction number
  Private Print_TransactionNumber As Integer
  ' to hold transtction series
  Private Print_TransactionSeries As String
  '   to hold type
  Private Print_Type As String
  ' to hold Get and set file path
  Private Print_FilePath As String
  ' to hold Mode(print OR rePrint OR Display)
  Private Print_Mode As String
  Private Print_ImagePath As String

  Private St As State

  ''' <summary>
  ''' Raw XML text returned by ssp_GetStoreDetails4PrintOut; CreatePrint replaces it on each call
  ''' and checks it for a StoreDetails element before parsing.
  ''' </summary>
  Private StoreDetails As String
  ''' <summary>
  ''' Parsed form of StoreDetails; StoreNode below is its Store element, and its attributes fill the
  ''' store labels.
  ''' </summary>
  Private StoreXML As System.Xml.XmlDocument
  Private StoreNode As System.Xml.XmlNode

  ''' <summary>
  ''' Taken from Helper.GetConnection in CreatePrint, opened only if not already open, and closed in
  ''' that method's Finally block.
  ''' </summary>
  Private Con As DbConnection
  Private Cmd As DbCommand
  Private rdr As DbDataReader
  ''' <summary>
  ''' Holds the keys BDate, BSeries, BNumber and SCode, and is passed to both the header and the
  ''' detail helpers so they read the same bill.
  ''' </summary>
  Private ParamTable As Hashtable

  Private S As Store
  Private C As Currency
  Private CurDesc As String = ""
  Private Ref() As String
  Private Result As String = ""


#Region "Print_StoreCode"

  ''' <summary>
  ''' Passed as SCode to the bill helpers and as the argument to ssp_GetStoreDetails4PrintOut, so it
  ''' must be set before CreatePrint.
  ''' </summary>
  Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.StoreCode
    Get
      StoreCode = Print_StoreCode
    End Get
    Set(ByVal Value As Integer)
      Print_StoreCode = Value
    End Set
  End Property

#End Region

#Region "Print_TerminalNumber"

  Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TerminalNumber
    Get
      TerminalNumber = Print_TerminalNumber
    End Get
    Set(ByVal Value As Integer)
      Print_TerminalNumber = Value
    End Set
  End Property

#End Region

#Region "Print_TransactionDate"

  ''' <summary>
  ''' Sent as BDate; with series, number and store code it selects the bill CreatePrint prints.
  ''' </summary>
  Public Property TransactionDate() As DateTime Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionDate
    Get
      TransactionDate = Print_TransactionDate
    End Get
    Set(ByVal Value As DateTime)
      Print_TransactionDate = Value
    End Set
  End Property

#End Region

#Region "Print_TransactionNumber"

  Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionNumber
    Get
      TransactionNumber = Print_TransactionNumber
    End Get
    Set(ByVal Value As Integer)
      Print_TransactionNumber = Value
    End Set
  End Property

#End Region

#Region "Print_TransactionSeries"

  ''' <summary>
  ''' Sent as BSeries and also used as the prefix of the printed bill number, so series "A" with
  ''' number 15 prints as A15.
  ''' </summary>
  Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionSeries
    Get
      TransactionSeries = Print_TransactionSeries
    End Get
    Set(ByVal Value As String)
      Print_TransactionSeries = Value
    End Set
  End Property

#End Region

#Region "Print_Type"

  Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Type
    Get
      Type = Print_Type
    End Get
    Set(ByVal Value As String)
      Print_Type = Value
    End Set
  End Property

#End Region

#Region "Print_FilePath"


  Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.FilePath
    ' this property used to set the path
    Get
      FilePath = Print_FilePath
    End Get
    Set(ByVal Value As String)
      Print_FilePath = Value
    End Set
  End Property

#End Region

#Region "Print_Mode"

  Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Mode
    Get
      Mode = Print_Mode
    End Get
    Set(ByVal value As String)
      Print_Mode = value
    End Set
  End Property

#End Region

#Region "Create Print"

  ''' <summary>
  ''' Returns a new report filled for the bill named by the properties; each failure is rethrown as
  ''' an ApplicationException that carries the last PrintStep reached.
  ''' </summary>
  Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IBillPrint.CreatePrint

    Dim Da As DbDataAdapter = Nothing
    Dim node As System.Xml.XmlNode
    Dim InvHeader, CustomerCode, BillInfo, InvDetails, CustomerDetails As String
    Dim CustomerNode As System.Xml.XmlNode
    Dim CustomerXMLDoc As System.Xml.XmlDocument
    Dim InvDetailsXML As System.Xml.XmlDocument
    Dim InvDetailsDS As DataSet
    Dim InvMasterDS As DataSet
    Dim PrintStep As UShort
    Dim BillInfoXML As New System.Xml.XmlDocument
    Dim PrecnQty As String
    Dim Precision4Trans As String
    Dim Precision4Reports As String
    Dim rptMasterBilling As New XtraPrint4TelvaLio
    Dim SBill As New StringBuilder
    Dim SCustomer As New StringBuilder
    Dim TaxObj As Tax
    Dim sReader As IO.StringReader
    Dim sReader1 As IO.StringReader
    Dim ReportRows As Int32
    Dim i2 As Double = 0
    Dim detailRow As DataRow
    Dim TransAmount As Double
    Dim GrossAmount As Double
    Dim TaxAmount As Double
    Dim Quantity As Double
    Dim NetWeight As Double = 0
    Dim TaxCode As String
    Dim QuantityXtra As Double

    Try
      ' A fresh table on each call, because Hashtable.Add throws on a key that is already present,
      ' so reusing the old table would fail on a second call.
      ParamTable = New Hashtable
      ' PrintStep marks the last step reached and the catch below puts it in the error text, so keep
      ' the markers in step order when moving code.
      PrintStep = 1

      Con = Helper.GetConnection
      If Con.State <> ConnectionState.Open Then
        Con.Open()
      End If

      ParamTable.Add("BDate", Print_TransactionDate)
      ParamTable.Add("BSeries", Print_TransactionSeries)
      ParamTable.Add("BNumber", Print_TransactionNumber)
      ParamTable.Add("SCode", Print_StoreCode)

      BillInfo = Print_TransactionSeries & Print_TransactionNumber

      ' The store's quantity precision comes back as text and goes through CInt; a value that is
      ' not numeric throws here and is reported as step 1.
      PrecnQty = Helper.GetWebSettingsOptionValue("Precision4Quantity", Print_StoreCode, Con, Nothing)


      InvHeader = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, CInt(PrecnQty))
      InvDetails = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, CInt(PrecnQty))

      ' Each helper returns XML on success; any text without a BillInfo element is taken as an
      ' error message and thrown together with the procedure name.
      PrintStep = 2

      '**********  GETTING BILL HEADER NODE ******************
      If InvHeader.Contains("<BillInfo>") Then
        BillInfoXML = New System.Xml.XmlDocument
        BillInfoXML.LoadXml(InvHeader)
      Else
        Throw New ApplicationException(InvHeader & " - ssp_BillCopyHeader4Print")
      End If
      PrintStep = 3

      ' If the header XML has no BillHeader element, node is Nothing and the first attribute read
      ' after step 5 throws, which is reported as step 5.
      node = BillInfoXML.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
      PrintStep = 4

      If InvDetails.Contains("<BillInfo>") Then
        InvDetailsXML = New System.Xml.XmlDocument
        InvDetailsXML.LoadXml(InvDetails)
      Else
        Throw New ApplicationException(InvDetails & " - ssp_BillCopyDetail4Print")
      End If
      PrintStep = 5

      '**********  GETTING CUSTOMER NODE ******************

      CustomerCode = node.Attributes("CustomerCode").Value
      If CustomerCode <> "" And CustomerCode <> "0" And CustomerCode IsNot Nothing Then

        ' The customer procedure takes the code as read from the header attribute, and its XML
        ' result is checked for a CustomerDetails element just like the bill XML.
        CustomerDetails = Fennoren.Web.Util4BillPrint.BillPrintHelper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CustomerCode)
        If CustomerDetails.Contains("<CustomerDetails>") Then
          CustomerXMLDoc = New System.Xml.XmlDocument
          CustomerXMLDoc.LoadXml(CustomerDetails)
        Else
          Throw New ApplicationException(CustomerDetails & " - ssp_GetCustomerDetails4PrintOut")
        End If
        CustomerNode = CustomerXMLDoc.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
      Else
        ' Every attribute is empty here, so each non-empty check in the customer section fails and
        ' the customer labels keep their designer text.
        CustomerDetails = "<CustomerDetails><Customer CustomerNameCode='' CustomerCode='' CustomerName='' GenderName='' CustomerGroupName='' AlternateCode='' CAAddress1='' CAAddress2='' CAAddress3='' CAPinCode='' CAAreaName='' CACityName='' CAStateName='' CountryName='' CALandLine='' CAMobile='' CAFax='' CAEmail='' CARemarks='' DLNumber='' DLNumber2='' CSTNumber='' TINNumber='' BankName='' TransportName='' DocByName='' AgentName='' BAAddress1='' BAAddress2='' BAAddress3='' BAPinCode='' BACity='' BAMobile='' DAAddressOption='' DAAddress1='' DAAddress2='' DAAddress3='' DACity='' DAPinCode='' DALandLine='' DAMobile='' CreditDays='' PaymentTerms='' ClosingBalance='' CACity='' BACityName='' DACityName=''/></CustomerDetails>"
        CustomerXMLDoc = New System.Xml.XmlDocument
        CustomerXMLDoc.LoadXml(CustomerDetails)
      End If

      '**********  GETTING STORE NODE ******************
      StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
      If StoreDetails.Contains("<StoreDetails>") Then
        StoreXML = New System.Xml.XmlDocument
        StoreXML.LoadXml(StoreDetails)
      Else
        Throw New ApplicationException(StoreDetails & " - ssp_GetStoreDetails4PrintOut")
      End If
      ' The path starts at the document root, so the Store element is found anywhere under
      ' StoreDetails.
      StoreNode = StoreXML.SelectSingleNode("//StoreDetails/Store")


      ' The store labels are filled only when the store XML has a non-empty StoreCode; otherwise
      ' lblStoreName, lblStoreDetails, lblTinNo and lblCSTNo are left untouched.
      If (StoreNode.Attributes("StoreCode") IsNot Nothing) AndAlso StoreNode.Attributes("StoreCode").Value <> "" Then

        If (StoreNode.Attributes("StoreBrandName") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("StoreBrandName").Value <> "") Then
          rptMasterBilling.lblStoreName.Text = StoreNode.Attributes("StoreBrandName").Value & "."
        End If

        If (StoreNode.Attributes("Address1") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("Address1").Value <> "") Then
          ' Address lines end with a comma and a line break, the city ends with just a line break,
          ' and Pincode, LandLine and Mobile get a fixed label, so Address1 "Road 1" and CityName
          ' "Town" give "Road 1," then "Town" on the next line.
          SBill.Append(StoreNode.Attributes("Address1").Value & "," & vbNewLine)
        End If

        If (StoreNode.Attributes("Address2") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("Address2").Value <> "") Then
          SBill.Append(StoreNode.Attributes("Address2").Value & "," & vbNewLine)
        End If

        If (StoreNode.Attributes("Address3") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("Address3").Value <> "") Then
          SBill.Append(StoreNode.Attributes("Address3").Value & "," & vbNewLine)
        End If

        If (StoreNode.Attributes("CityName") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("CityName").Value <> "") Then
          SBill.Append(StoreNode.Attributes("CityName").Value & vbNewLine)
        End If

        If (StoreNode.Attributes("Pincode") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("Pincode").Value <> "") Then
          SBill.Append("Pincode  : " & StoreNode.Attributes("Pincode").Value & vbNewLine)
        End If

        If (StoreNode.Attributes("LandLine") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("LandLine").Value <> "") Then
          SBill.Append("LandLine : " & StoreNode.Attributes("LandLine").Value & vbNewLine)
        End If

        If (StoreNode.Attributes("Mobile") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("Mobile").Value <> "") Then
          SBill.Append("Mobile    : " & StoreNode.Attributes("Mobile").Value & vbNewLine)
        End If

        If (StoreNode.Attributes("Fax") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("Fax").Value <> "") Then
          ' Fax is added with no label and ends with a full stop.
          SBill.Append(StoreNode.Attributes("Fax").Value & "." & vbNewLine)
        End If
        ' The whole address block is set on the label once, after all the parts are appended.
        rptMasterBilling.lblStoreDetails.Text = SBill.ToString

        ' TIN and CST are trimmed before the empty test, so a value made only of spaces leaves the
        ' label unchanged.
        If (StoreNode.Attributes("TINNumber") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("TINNumber").Value) <> "" Then
          rptMasterBilling.lblTinNo.Text = StoreNode.Attributes("TINNumber").Value
        End If

        If (StoreNode.Attributes("CSTNumber") IsNot Nothing) AndAlso Trim(StoreNode.Attributes("CSTNumber").Value) <> "" Then
          rptMasterBilling.lblCSTNo.Text = StoreNode.Attributes("CSTNumber").Value
        End If
      End If

      PrintStep = 6

      '****** Customer Details
      CustomerNode = CustomerXMLDoc.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")

      If (CustomerNode.Attributes("CustomerName") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CustomerName").Value) <> "" Then
        rptMasterBilling.lblCustomerName.Text = CustomerNode.Attributes("CustomerName").Value & "."
      End If


      PrintStep = 7

      ' The customer address is built the same way as the store address, except that email also
      ' ends with a comma; the block goes on lblSupplierDetails.
      If (CustomerNode.Attributes("CAAddress1") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAAddress1").Value) <> "" Then
        SCustomer.Append(CustomerNode.Attributes("CAAddress1").Value & "," & vbNewLine)
      End If
      If (CustomerNode.Attributes("CAAddress2") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAAddress2").Value) <> "" Then
        SCustomer.Append(CustomerNode.Attributes("CAAddress2").Value & "," & vbNewLine)
      End If
      If (CustomerNode.Attributes("CAAddress3") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAAddress3").Value) <> "" Then
        SCustomer.Append(CustomerNode.Attributes("CAAddress3").Value & "," & vbNewLine)
      End If
      If (CustomerNode.Attributes("CACityName") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CACityName").Value) <> "" Then
        SCustomer.Append(CustomerNode.Attributes("CACityName").Value & "," & vbNewLine)
      End If
      If (CustomerNode.Attributes("CAStateName") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAStateName").Value) <> "" Then
        SCustomer.Append(CustomerNode.Attributes("CAStateName").Value & "," & vbNewLine)
      End If
      If (CustomerNode.Attributes("CountryName") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CountryName").Value) <> "" Then
        SCustomer.Append(CustomerNode.Attributes("CountryName").Value & vbNewLine)
      End If
      If (CustomerNode.Attributes("CAPinCode") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAPinCode").Value) <> "" Then
        SCustomer.Append("Pincode  : " & CustomerNode.Attributes("CAPinCode").Value & vbNewLine)
      End If
      If (CustomerNode.Attributes("CALandLine") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CALandLine").Value) <> "" Then
        SCustomer.Append("LandLine : " & CustomerNode.Attributes("CALandLine").Value & vbNewLine)
      End If
      If (CustomerNode.Attributes("CAEmail") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAEmail").Value) <> "" Then
        SCustomer.Append("Email    : " & CustomerNode.Attributes("CAEmail").Value & "," & vbNewLine)
      End If

      rptMasterBilling.lblSupplierDetails.Text = SCustomer.ToString
      PrintStep = 8

      If (CustomerNode.Attributes("CAMobile") IsNot Nothing) AndAlso Trim(CustomerNode.Attributes("CAMobile").Value) <> "" Then
        ' Val reads the leading number and skips blanks, so a mobile of "12 34" is shown as 1234
        ' and any text after the digits is dropped.
        rptMasterBilling.lblConatctNo.Text = Val(CustomerNode.Attributes("CAMobile").Value)
      End If

      PrintStep = 9

      '****** Invoice Details

      sReader1 = New IO.StringReader(InvHeader)
      ' Both DataSets are read from the same XML strings that were checked above; the bindings
      ' below expect the XML to give tables named Header and Product.
      InvMasterDS = New DataSet("Header")
      InvMasterDS.ReadXml(sReader1)

      sReader = New IO.StringReader(InvDetails)
      InvDetailsDS = New DataSet("Product")
      InvDetailsDS.ReadXml(sReader)

      PrintStep = 10

      TaxCode = ""
      ' These precision values are used as format strings for the bound columns and for the amount
      ' label at step 12.
      Precision4Trans = Helper.GetPrecision4Trans
      Precision4Reports = Helper.GetPrecision4Reports

      ' From here PrecnQty holds the report quantity precision, not the store setting read
      ' earlier; both quantity totals below use its format, strFormatQty.
      PrecnQty = Helper.GetPrecision4XtraReportQty(Con, False, Nothing, False, Nothing, False, Nothing)


      ' Format string built from the report quantity precision; the summed quantity and both
      ' quantity total labels use it.
      Dim strFormatQty As String = Helper.GetPrecision4FormatFnc(CInt(PrecnQty))

      'To Get Total Amount
      ReportRows = InvDetailsDS.Tables("Product").Rows.Count
      ' With no product rows every total stays 0 and TaxCode stays empty, so the tax type label is
      ' not set.
      If ReportRows > 0 Then
        For Each detailRow In InvDetailsDS.Tables("Product").Rows
          TransAmount += CDbl(detailRow.Item("TransactionAmount"))
          GrossAmount += CDbl(detailRow.Item("GrossAmount"))
          TaxAmount += CDbl(detailRow.Item("TaxAmount"))
          Quantity += CDbl(detailRow.Item("Quantity"))
          ' Each row overwrites TaxCode, so the last row's sales tax code decides the tax type
          ' label for the whole bill.
          TaxCode = detailRow.Item("SalesTaxCode")
          ' The TaxRate column is rewritten for display: central sales tax wins when it is above
          ' 0, otherwise the row's own rate is kept, otherwise 0; for example CentralSalesTax 2
          ' with TaxRate 5 prints 2.
          If CDbl(detailRow.Item("CentralSalesTax")) > 0 Then
            detailRow.Item("TaxRate") = detailRow.Item("CentralSalesTax")
          ElseIf CDbl(detailRow.Item("TaxRate")) > 0 Then
            detailRow.Item("TaxRate") = detailRow.Item("TaxRate")
          Else
            detailRow.Item("TaxRate") = 0
          End If
        Next
      End If
      ' The summed quantity is passed through the strFormatQty format first, so both quantity labels
      ' show the same rounded total.
      QuantityXtra = CDbl(Format(Quantity, strFormatQty))

      If TaxCode <> "" Then
        ' The tax is looked up by a filter string with the code inside single quotes.
        TaxObj = New Tax("TaxCode='" & TaxCode & "'", Con)
        ' "CST" is matched case-sensitively, while "exempted" and "no tax" are matched on the
        ' lower-cased description; a description of "CST 2%" gives the C form text.
        If TaxObj.Description.Contains("CST") = True Then
          rptMasterBilling.lblTaxType.Text = "Against 'C' Form"
        Else
          If LCase(TaxObj.Description).Contains("exempted") = True Or LCase(TaxObj.Description).Contains("no tax") = True Then
            rptMasterBilling.lblTaxType.Text = "Against 'H' Form"
          Else
            rptMasterBilling.lblTaxType.Text = ""
          End If
        End If
      End If

      PrintStep = 11

      ' Setting the report's DataSource and DataMember makes the detail band repeat once for each
      ' Product row; the Header bindings read from the second DataSet.
      rptMasterBilling.DataSource = InvDetailsDS
      rptMasterBilling.DataMember = "Product"
      rptMasterBilling.lblPoheader.Text = "TAX INVOICE"

      rptMasterBilling.lblBillNo.Text = Print_TransactionSeries & Print_TransactionNumber
      ' The bindings are added to a report created on this call, so each one is added once per
      ' report.
      rptMasterBilling.lblSN0.DataBindings.Add("Text", InvDetailsDS, "Product.SNo")
      rptMasterBilling.lblDate.DataBindings.Add("Text", InvMasterDS, "Header.BillDate")
      rptMasterBilling.lblDGoods.DataBindings.Add("Text", InvDetailsDS, "Product.ProductName")
      rptMasterBilling.lblGms.DataBindings.Add("Text", InvDetailsDS, "Product.Weight", Precision4Reports)
      rptMasterBilling.lblQty.DataBindings.Add("Text", InvDetailsDS, "Product.Quantity", Precision4Reports)
      rptMasterBilling.cellMRP.DataBindings.Add("Text", InvDetailsDS, "Product.MRP", Precision4Reports)
      rptMasterBilling.lblunitAmt.DataBindings.Add("Text", InvDetailsDS, "Product.GrossAmount", Precision4Reports)
      rptMasterBilling.lblUnitRate.DataBindings.Add("Text", InvDetailsDS, "Product.Rate", Precision4Reports)
      rptMasterBilling.lblTaxRate.DataBindings.Add("Text", InvDetailsDS, "Product.TaxRate", Precision4Reports)
      rptMasterBilling.lblTaxAmt.DataBindings.Add("Text", InvDetailsDS, "Product.TaxAmount", Precision4Reports)
      rptMasterBilling.lblAmount.DataBindings.Add("Text", InvDetailsDS, "Product.TransactionAmount", Precision4Reports)
      rptMasterBilling.lblT1Amount.DataBindings.Add("Text", InvMasterDS, "Header.BillAmount", Precision4Reports)
      ' Totals use fixed two-decimal formatting, not Precision4Reports, so a TransAmount of 1234.5
      ' shows as 1234.50.
      rptMasterBilling.lblTAmount.Text = String.Format("{0:F2}", TransAmount)
      ' Spaces are removed from the client name to form the folder, so a client named "Ab Cd"
      ' gives /shopaid/logo/AbCd/BillLogo.jpg.
      rptMasterBilling.Pboxlogo.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con).Replace(" ", "") & "/BillLogo.jpg"

      ''Text Boxes to display the Total Calculated Values With Format 
      rptMasterBilling.lblT1UnitAmt.Text = String.Format("{0:F2}", GrossAmount)
      ' Both copies of each total label get the same text.
      rptMasterBilling.lblTUnitAmt.Text = String.Format("{0:F2}", GrossAmount)
      rptMasterBilling.lblT1Qty.Text = QuantityXtra.ToString(strFormatQty)
      rptMasterBilling.lblTQty.Text = QuantityXtra.ToString(strFormatQty)
      rptMasterBilling.lblTTaxAmt.Text = String.Format("{0:F2}", TaxAmount)
      rptMasterBilling.lblT1TaxAmt.Text = String.Format("{0:F2}", TaxAmount)

      ' Round-off, TIN and CST are read straight from the header node; a missing attribute throws
      ' and is reported as step 11.
      rptMasterBilling.lblRoundOff.Text = node.Attributes("ROD").Value
      rptMasterBilling.lblSPTinNo.Text = node.Attributes("TINNumber").Value
      rptMasterBilling.lblSPCstNo.Text = node.Attributes("CSTNumber").Value

      PrintStep = 12
      If Not IsDBNull(TransAmount) Then
        ' The amount label gets the summed detail amount, but the words are built from the header
        ' BillAmount attribute.
        rptMasterBilling.lblAmount.Text = Format(TransAmount, Precision4Reports)
        rptMasterBilling.lblAmtInWords.Text = Fennoren.Web.Help.Helper.AmountInWords(CDbl(node.Attributes("BillAmount").Value))
      Else
        rptMasterBilling.lblAmount.Text = "0.00"
        rptMasterBilling.lblAmtInWords.Text = ""
      End If


      Return rptMasterBilling
    Catch ex As Exception
      ' Only the message text is kept; the result looks like "Error At : 3     Error : ..." where
      ' the number is the last PrintStep reached.
      Throw New ApplicationException("Error At : " & PrintStep & "     Error : " & ex.Message)
    Finally
      ' Runs after both the return and the rethrow, so the connection opened at step 1 is closed
      ' either way.
      If Not Con.State = ConnectionState.Closed Then Con.Close()
    End Try

  End Function

#End Region

End Class
