' Stands in for DevExpress XtraReports 8.2 (DevExpress.XtraReports.UI), which no registry serves:
' the report, its bands and controls keep what the designer and the caller set on them.

Namespace DevExpress.XtraReports.UI

  Public Class XRControl
    Public Property Name As String
    Public Property Text As String = ""
    Public Property Location As Point
    Public Property Size As Size
    Public Property Font As Font
    Public Property Borders As BorderSide
    Public Property Padding As PaddingInfo
    Public Property TextAlignment As TextAlignment
    Public ReadOnly Property StylePriority As New StylePriority
    Public ReadOnly Property Controls As New List(Of XRControl)
    Public ReadOnly Property DataBindings As New XRBindingCollection
  End Class

  Public Class StylePriority
    Public Property UseBorders As Boolean
    Public Property UseFont As Boolean
    Public Property UseTextAlignment As Boolean
  End Class

  ''' <summary>
  ''' One binding of a control's property to a column, named "Table.Column" in the data source.
  ''' </summary>
  Public Class XRBinding
    Public Property PropertyName As String
    Public Property DataSource As Object
    Public Property DataMember As String
    Public Property FormatString As String
  End Class

  Public Class XRBindingCollection
    Inherits List(Of XRBinding)

    Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = Nothing)
      Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
    End Sub
  End Class

  Public Class XRLabel
    Inherits XRControl
    Public Property Multiline As Boolean
  End Class

  Public Class XRTableCell
    Inherits XRLabel
  End Class

  Public Class XRTableRow
    Inherits XRControl
    Public ReadOnly Property Cells As New List(Of XRTableCell)
  End Class

  Public Class XRTable
    Inherits XRControl
    Implements ISupportInitialize

    Public ReadOnly Property Rows As New List(Of XRTableRow)

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  Public Class XRPictureBox
    Inherits XRControl
    Public Property ImageUrl As String
  End Class

  Public Class Band
    Inherits XRControl
    Public Property Height As Integer
  End Class

  Public Class PageHeaderBand
    Inherits Band
  End Class

  Public Class GroupHeaderBand
    Inherits Band
  End Class

  Public Class DetailBand
    Inherits Band
  End Class

  Public Class GroupFooterBand
    Inherits Band
  End Class

  Public Class ReportFooterBand
    Inherits Band
  End Class

  Public Class PageFooterBand
    Inherits Band
  End Class

  Public Class XtraReport
    Inherits Component
    Implements ISupportInitialize

    Public ReadOnly Property Bands As New List(Of Band)
    Public Property DataSource As Object
    Public Property DataMember As String
    Public Property Font As Font
    Public Property Margins As Printing.Margins
    Public Property PageHeight As Integer
    Public Property PageWidth As Integer
    Public Property PaperKind As Printing.PaperKind
    Public Property Version As String

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

End Namespace
