Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4BillPrint

  ''' <summary>
  ''' Reads a bill for its print: each call returns the procedure's XML text, or the error's
  ''' message when the call fails.
  ''' </summary>
  Public Class BillPrintHelper

    ''' <summary>
    ''' The bill named by the table's BDate, BSeries, BNumber and SCode: its header.
    ''' </summary>
    Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Precision As Integer) As String
      Return CallBillProcedure(Con, "ssp_BillCopyHeader4Print", ParamTable, Precision)
    End Function

    ''' <summary>
    ''' The same bill's lines, with quantities rounded to the precision.
    ''' </summary>
    Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Precision As Integer) As String
      Return CallBillProcedure(Con, "ssp_BillCopyDetail4Print", ParamTable, Precision)
    End Function

    Private Shared Function CallBillProcedure(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal ParamTable As Hashtable, ByVal Precision As Integer) As String
      Return Helper.CallProcedure(Con, ProcedureName, ParamTable("BDate"), ParamTable("BSeries"), ParamTable("BNumber"), ParamTable("SCode"), Precision)
    End Function

    Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
      Return Helper.GetResult4StoredProcedure(ProcedureName, Value)
    End Function

  End Class

End Namespace
