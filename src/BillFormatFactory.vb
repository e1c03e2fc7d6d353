Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Hands out this project's bill print formats by their class name.
''' </summary>
Public Class BillFormatFactory

  Public Shared Function PlugFormat(ByVal FormatName As String) As IBillPrint
    Return CType(Activator.CreateInstance(GetType(BillFormatFactory).Assembly.GetType(GetType(BillFormatFactory).Namespace & "." & FormatName, True)), IBillPrint)
  End Function

End Class
