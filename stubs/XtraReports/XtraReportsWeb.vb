' Stands in for DevExpress XtraReports 8.2 (DevExpress.XtraReports.Web), which no registry serves:
' the viewer shows the report as plain HTML, with no paging, printing or export.

Namespace DevExpress.XtraReports.Web

  Public Class ReportToolbar
    Inherits WebControl

    Public Sub New()
      MyBase.New(HtmlTextWriterTag.Div)
    End Sub
  End Class

  Public Class ReportViewer
    Inherits WebControl

    Public Property Report As XtraReport

    Public Sub New()
      MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    ''' <summary>
    ''' Writes the bands in report order, the detail band once per row of the DataMember table.
    ''' </summary>
    Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
      If Report Is Nothing Then Return
      Dim DataSet As DataSet = TryCast(Report.DataSource, DataSet)
      For Each Kind In {GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}
        For Each Band In Report.Bands.Where(Function(b) b.GetType() Is Kind)
          If Kind Is GetType(DetailBand) AndAlso DataSet IsNot Nothing AndAlso DataSet.Tables.Contains(Report.DataMember) Then
            For Each Row As DataRow In DataSet.Tables(Report.DataMember).Rows
              WriteBand(writer, Band, Row)
            Next
          Else
            WriteBand(writer, Band, Nothing)
          End If
        Next
      Next
    End Sub

    Private Sub WriteBand(ByVal writer As HtmlTextWriter, ByVal band As Band, ByVal row As DataRow)
      writer.AddStyleAttribute("position", "relative")
      writer.AddStyleAttribute("height", band.Height & "px")
      If Report.Font IsNot Nothing Then writer.AddStyleAttribute("font", Report.Font.SizeInPoints & "pt " & Report.Font.Name)
      writer.RenderBeginTag(HtmlTextWriterTag.Div)
      For Each Control In band.Controls
        WriteControl(writer, Control, row)
      Next
      writer.RenderEndTag()
    End Sub

    ''' <summary>
    ''' Writes the control as a box at its location and size; a control that holds others shows
    ''' them instead of its own text.
    ''' </summary>
    Private Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
      writer.AddStyleAttribute("position", "absolute")
      writer.AddStyleAttribute("left", control.Location.X & "px")
      writer.AddStyleAttribute("top", control.Location.Y & "px")
      writer.AddStyleAttribute("width", control.Size.Width & "px")
      writer.AddStyleAttribute("height", control.Size.Height & "px")
      writer.AddStyleAttribute("overflow", "hidden")
      If control.Font IsNot Nothing AndAlso control.Font.Bold Then writer.AddStyleAttribute("font-weight", "bold")
      If control.TextAlignment = TextAlignment.TopRight Then writer.AddStyleAttribute("text-align", "right")
      For Each Side In {BorderSide.Left, BorderSide.Top, BorderSide.Right, BorderSide.Bottom}
        If (control.Borders And Side) = Side Then writer.AddStyleAttribute("border-" & Side.ToString().ToLower(), "1px solid black")
      Next
      writer.RenderBeginTag(HtmlTextWriterTag.Div)

      Dim Children As IEnumerable(Of XRControl) = control.Controls
      If TypeOf control Is XRTable Then Children = DirectCast(control, XRTable).Rows
      If TypeOf control Is XRTableRow Then Children = DirectCast(control, XRTableRow).Cells
      If TypeOf control Is XRPictureBox Then
        writer.AddAttribute(HtmlTextWriterAttribute.Src, DirectCast(control, XRPictureBox).ImageUrl)
        writer.RenderBeginTag(HtmlTextWriterTag.Img)
        writer.RenderEndTag()
      ElseIf Not Children.Any() Then
        writer.Write(String.Join("<br />", TextOf(control, row).Split({vbNewLine}, StringSplitOptions.None).Select(AddressOf HttpUtility.HtmlEncode)))
      End If
      For Each Child In Children
        WriteControl(writer, Child, row)
      Next
      writer.RenderEndTag()
    End Sub

    ''' <summary>
    ''' A bound Text shows the column's value, from the current detail row where the binding is to
    ''' its table, else from the first row of the bound table, formatted by the binding's format.
    ''' </summary>
    Private Shared Function TextOf(ByVal control As XRControl, ByVal row As DataRow) As String
      For Each Binding In control.DataBindings.Where(Function(b) b.PropertyName = "Text")
        Dim Member() As String = Binding.DataMember.Split("."c)
        Dim Table As DataTable = DirectCast(Binding.DataSource, DataSet).Tables(Member(0))
        If row Is Nothing OrElse row.Table IsNot Table Then
          If Table.Rows.Count = 0 Then Return ""
          row = Table.Rows(0)
        End If
        Dim Value As Object = row(Member(1))
        If Binding.FormatString IsNot Nothing AndAlso IsNumeric(Value) Then Return CDbl(Value).ToString(Binding.FormatString)
        Return Convert.ToString(Value)
      Next
      Return control.Text
    End Function
  End Class

End Namespace
