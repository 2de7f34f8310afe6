Imports Fennoren.Web.Help
Imports Npgsql

''' <summary>
''' Puts stores and transfers into the test database; each call first removes what it replaces.
''' </summary>
Friend Module TestData
    Friend Const ClientName As String = "Test Client"

    Friend Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con = DirectCast(Helper.GetConnection(), NpgsqlConnection), cmd As New NpgsqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Sub AddStore(ByVal code As Integer, ByVal name As String, ByVal brand As String)
        Execute("DELETE FROM Setup; INSERT INTO Setup (ClientName) VALUES (@p0)", ClientName)
        Execute("DELETE FROM Store WHERE StoreCode = @p0", code)
        Execute("INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Precision) VALUES (@p0, @p1, @p2, 'Main Road', 2)", code, name, brand)
    End Sub

    ''' <summary>A transfer whose items are given as (product, item cost, MRP).</summary>
    Friend Sub AddTransfer(ByVal fromStore As Integer, ByVal toStore As Integer, ByVal series As String, ByVal number As Integer, ByVal day As Date, ByVal remarks As String, ByVal ParamArray items()() As Object)
        RemoveTransfer(fromStore, series, number)
        Execute("INSERT INTO TransferOut (FromStore, ToSeries, ToNumber, ToDate, ToStore, Remarks) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", fromStore, series, number, day, toStore, remarks)
        For i = 0 To items.Length - 1
            Execute("INSERT INTO TransferOutDetail (FromStore, ToSeries, ToNumber, SNo, Brand, ProductName, BatchDescription, ItemCost, MRP) " &
                    "VALUES (@p0, @p1, @p2, @p3, 'Acme', @p4, 'B' || @p3, @p5, @p6)", fromStore, series, number, i + 1, items(i)(0), items(i)(1), items(i)(2))
        Next
    End Sub

    Friend Sub RemoveTransfer(ByVal fromStore As Integer, ByVal series As String, ByVal number As Integer)
        Execute("DELETE FROM TransferOut WHERE FromStore = @p0 AND ToSeries = @p1 AND ToNumber = @p2", fromStore, series, number)
    End Sub
End Module
