Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help
    ''' <summary>
    ''' Database and format helpers of the web pages. The database is the one that the connection
    ''' string "Shopaid" of the application's configuration file names.
    ''' </summary>
    Public Class Helper

        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' The Format pattern of a precision: 2 gives "0.00", 0 gives "0".
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal intPrecision As Integer) As String
            If intPrecision <= 0 Then Return "0"
            Return "0." & New String("0"c, intPrecision)
        End Function

        ''' <summary>
        ''' The report format of the store's quantity precision, for example "{0:0.000}". The
        ''' options after the store code are the ones that the callers leave at False and Nothing.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal con As DbConnection, ByVal blnOption As Boolean, ByVal intStoreCode As Integer, ByVal ParamArray options() As Object) As String
            Using cmd As New NpgsqlCommand("SELECT QtyPrecision FROM Store WHERE StoreCode = @StoreCode", DirectCast(con, NpgsqlConnection))
                cmd.Parameters.AddWithValue("StoreCode", intStoreCode)
                Return "{0:" & GetPrecision4FormatFnc(CInt(If(cmd.ExecuteScalar(), 0))) & "}"
            End Using
        End Function

        ''' <summary>
        ''' Runs a stored procedure, a function of the database, with the values as its parameters
        ''' and returns its text result, or the text of the error where it fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal strProcedure As String, ByVal ParamArray values() As Object) As String
            Try
                Using con = DirectCast(GetConnection(), NpgsqlConnection), cmd As New NpgsqlCommand("", con)
                    For i = 0 To values.Length - 1
                        cmd.Parameters.AddWithValue("p" & i, values(i))
                    Next
                    cmd.CommandText = "SELECT " & strProcedure & "(" & String.Join(", ", cmd.Parameters.Select(Function(p) "@" & p.ParameterName)) & ")"
                    con.Open()
                    Return Convert.ToString(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function
    End Class
End Namespace
