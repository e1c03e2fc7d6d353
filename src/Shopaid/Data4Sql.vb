Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

  ''' <summary>
  ''' The Tax row that the filter selects.
  ''' </summary>
  Public Class Tax
    Public Property Description As String

    Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
      Using Cmd As DbCommand = Con.CreateCommand
        Cmd.CommandText = "SELECT Description FROM Tax WHERE " & Filter
        Description = Convert.ToString(Cmd.ExecuteScalar)
      End Using
    End Sub
  End Class

  Public Class Setup
    ''' <summary>
    ''' The name of the client that runs the shop.
    ''' </summary>
    Public Shared Function GetClientName(ByVal Con As DbConnection) As String
      Using Cmd As DbCommand = Con.CreateCommand
        Cmd.CommandText = "SELECT ClientName FROM Setup"
        Return Convert.ToString(Cmd.ExecuteScalar)
      End Using
    End Function
  End Class

  Public Class State
  End Class

  Public Class Store
  End Class

  Public Class Currency
  End Class

End Namespace
