Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.GenericStore
    ''' <summary>
    ''' The store that a filter text such as "StoreCode=12" selects. Where none fits, Precision
    ''' stays 0.
    ''' </summary>
    Public Class Store
        Public Sub New(ByVal strFilter As String, ByVal con As DbConnection)
            Dim stores As New DataTable
            Using cmd = con.CreateCommand()
                cmd.CommandText = "SELECT * FROM Store"
                stores.Load(cmd.ExecuteReader())
            End Using
            For Each row In stores.Select(strFilter)
                Precision = CInt(row("Precision"))
            Next
        End Sub

        Public ReadOnly Property Precision As Integer
    End Class
End Namespace

Namespace Global.Fennoren.Shopaid.Help
    ''' <summary>
    ''' The client's settings.
    ''' </summary>
    Public Class Setup
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd = con.CreateCommand()
                cmd.CommandText = "SELECT ClientName FROM Setup"
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
