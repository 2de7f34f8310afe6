Imports System.Data.Common
Imports System.Text
Imports System.Xml
Imports Npgsql

Namespace Global.Fennoren.Web.Util4TOPrint
    ''' <summary>
    ''' Reads a transfer-out as XML for its print. The keys ToDate, ToNumber, ToStore, FromStore
    ''' and ToSeries name the transfer.
    ''' </summary>
    Public Class ToPrintHelper
        Private Shared ReadOnly Keys As String() = {"ToDate", "ToNumber", "ToStore", "FromStore", "ToSeries"}
        Private Const KeyFilter As String = " WHERE ToDate = @ToDate AND ToNumber = @ToNumber AND ToStore = @ToStore AND FromStore = @FromStore AND ToSeries = @ToSeries"

        ''' <summary>
        ''' &lt;TransferOutCopy&gt;&lt;TransferOut TransferOutDate="dd/mm/yyyy" Remarks="..."/&gt;&lt;/TransferOutCopy&gt;
        ''' </summary>
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal con As DbConnection, ByVal dicPrimaryKey As Hashtable, ByVal strPrecision As String, ByVal strQtyPrecision As String) As String
            Using cmd = TransferCommand(con, dicPrimaryKey, "SELECT xmlelement(name ""TransferOutCopy"", (SELECT xmlagg(xmlelement(name ""TransferOut"", " &
                    "xmlattributes(to_char(ToDate, 'DD/MM/YYYY') AS ""TransferOutDate"", Remarks AS ""Remarks""))) FROM TransferOut" & KeyFilter & "))::text")
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' &lt;TransferOutCopy&gt; with one &lt;ProductDetail SNo Brand ProductName BatchDescription
        ''' ItemCost MRP/&gt; an item line, the amounts in the Format pattern strPrecision. Every
        ''' line is read, whatever intOption is.
        ''' </summary>
        Public Shared Function GetTransferOutCopyDetail4Print(ByVal con As DbConnection, ByVal dicPrimaryKey As Hashtable, ByVal intOption As Integer, ByVal strPrecision As String, ByVal strQtyPrecision As String) As String
            Dim xml As New StringBuilder
            Using cmd = TransferCommand(con, dicPrimaryKey, "SELECT SNo, Brand, ProductName, BatchDescription, ItemCost, MRP FROM TransferOut " &
                    "JOIN TransferOutDetail USING (FromStore, ToSeries, ToNumber)" & KeyFilter & " ORDER BY SNo"),
                  reader = cmd.ExecuteReader(),
                  writer = XmlWriter.Create(xml, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                writer.WriteStartElement("TransferOutCopy")
                While reader.Read()
                    writer.WriteStartElement("ProductDetail")
                    For Each column In {"SNo", "Brand", "ProductName", "BatchDescription"}
                        writer.WriteAttributeString(column, reader(column).ToString())
                    Next
                    writer.WriteAttributeString("ItemCost", Format(reader("ItemCost"), strPrecision))
                    writer.WriteAttributeString("MRP", Format(reader("MRP"), strPrecision))
                    writer.WriteEndElement()
                End While
                writer.WriteEndElement()
            End Using
            Return xml.ToString()
        End Function

        Private Shared Function TransferCommand(ByVal con As DbConnection, ByVal dicPrimaryKey As Hashtable, ByVal strQuery As String) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(strQuery, DirectCast(con, NpgsqlConnection))
            For Each key In Keys
                cmd.Parameters.AddWithValue(key, dicPrimaryKey(key))
            Next
            Return cmd
        End Function
    End Class
End Namespace
