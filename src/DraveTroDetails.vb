' Builds a printable transfer-out detail report, a DevExpress XtraReport, for one stock transfer
' from one store to another. CreatePrint opens the shared connection and fetches the transfer
' header and line details as XML through ToPrintHelper. It then reads both stores' details from a
' stored procedure, writes an issue remarks block, loads the line XML into a DataSet bound to the
' report cells, and sums the MRP and item cost totals. The caller must set StoreCode, ToStoreCode,
' TransactionDate, TransactionNumber and TransactionSeries before calling CreatePrint, because
' together they form the transfer lookup key.
Imports Fennoren.Shopaid.Data4Sql
Imports SqlClient = System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.IO
Imports DevExpress.XtraReports.Web
Imports Fennoren.Shopaid.Interfaces
Imports System.Xml
Imports System.Text

Imports DevExpress.XtraReports.UI

Imports System.Web.HttpContext
Imports Fennoren.Shopaid.GenericStore
Imports Fennoren.Shopaid.Help
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TOPrint
Imports WHelp = Fennoren.Web.Help.Helper

Public Class DraveTroDetails
    Implements ITOPrint
    ''' <summary>
    ''' Set inside CreatePrint and closed in its Finally block, so it is only open while a print is
    ''' being built.
    ''' </summary>
    Dim Con As System.Data.Common.DbConnection

    Public Function CreatePrint() As Object Implements ITOPrint.CreatePrint
        Dim StoreBrandName, ToStoreBrandName, ClientName As String
        Dim ToStoreName, FromStoreName, FromAddress1, FromAddress2, FromAddress3, FromDLNumber, FromLandLine, FromTINNumber As String
        Dim ToAddress1, ToAddress2, ToAddress3, ToDLNumber, ToStoreLandLine, ToTINNumber As String
        Dim ToIssueName As String
        Dim objReturn As Object
        ' Holds the last stage reached; the Catch puts it in the error text. Example: if the
        ' destination store XML lacks an Address1 attribute, the message starts "Error At: D9". D3
        ' and D11 are each set twice, so those markers cover two stages each.
        Dim strStep = "D1"
        Try

            Dim docResult As XmlDocument
            Dim dsData As DataSet
            Dim strData As String

            Dim dicPrimaryKey As Hashtable

            '\\ Open connection 

            Con = WHelp.GetConnection
            ' A connection that is already open is reused as is; otherwise it is opened here.
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            strStep = "D2"

            ' Loads the issuing store by the filter "StoreCode=<code>" and turns its Precision
            ' into a format string. That string goes to both helper calls and to the report's
            ' Precision parameter.
            Dim storeclass As New Store("StoreCode=" & Me.Print_StoreCode, Con)
            Dim strPrecision As String = WHelp.GetPrecision4FormatFnc(storeclass.Precision)

            Dim strQtyPrecision As String = WHelp.GetPrecision4XtraReportQty(Con, False, Me.Print_StoreCode, False, Nothing, False, Nothing)


            strStep = "D3"
            ' The key pairs the issuing store (FromStore = StoreCode) with the destination
            ' (ToStore = ToStoreCode), along with the transfer date, number and series.
            dicPrimaryKey = New Hashtable
            dicPrimaryKey.Add("ToDate", Print_TransactionDate)
            dicPrimaryKey.Add("ToNumber", Print_TransactionNumber)
            dicPrimaryKey.Add("ToStore", Print_ToStoreCode)
            dicPrimaryKey.Add("FromStore", Print_StoreCode)
            dicPrimaryKey.Add("ToSeries", Print_TransactionSeries)
            Dim strCopy = ToPrintHelper.GetTransferOutCopyHeader4Print(Con, dicPrimaryKey, strPrecision, strQtyPrecision)


            strStep = "D3"
            ' The indexer replaces existing values in place. Calling Add again would throw,
            ' because every key is already present.
            dicPrimaryKey("ToDate") = Print_TransactionDate
            dicPrimaryKey("ToNumber") = Print_TransactionNumber
            dicPrimaryKey("ToStore") = Print_ToStoreCode
            dicPrimaryKey("FromStore") = Print_StoreCode
            dicPrimaryKey("ToSeries") = Print_TransactionSeries
            strData = ToPrintHelper.GetTransferOutCopyDetail4Print(Con, dicPrimaryKey, 0, strPrecision, strQtyPrecision)

            strStep = "D4"
            strStep = "D5"
            '\\ Get From Store details.

            Dim strHeaderXML As String
            ' The procedure returns a string. Any result without "<StoreDetails>" is treated as
            ' error text and thrown with the procedure name appended.
            strHeaderXML = WHelp.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Me.Print_StoreCode)
            Dim docHeader As XmlDocument
            Dim nodHeader As XmlNode
            If strHeaderXML.Contains("<StoreDetails>") Then
                docHeader = New XmlDocument
                docHeader.LoadXml(strHeaderXML)
            Else
                Throw New ApplicationException(strHeaderXML & "-ssp_GetStoreDetails4PrintOut")
            End If

            strStep = "D6"
            '\\ Get From Store headers.
            nodHeader = docHeader.SelectSingleNode("//StoreDetails/Store")
            ' GetNamedItem returns Nothing for a missing attribute, so reading .Value then throws;
            ' the error is reported as step D6. A missing Store node fails in the same way.
            FromAddress1 = nodHeader.Attributes.GetNamedItem("Address1").Value
            FromAddress2 = nodHeader.Attributes.GetNamedItem("Address2").Value
            FromAddress3 = nodHeader.Attributes.GetNamedItem("Address3").Value
            FromLandLine = nodHeader.Attributes.GetNamedItem("LandLine").Value
            ClientName = Setup.GetClientName(Con)
            FromStoreName = nodHeader.Attributes.GetNamedItem("StoreName").Value
            FromTINNumber = nodHeader.Attributes.GetNamedItem("TINNumber").Value
            FromDLNumber = nodHeader.Attributes.GetNamedItem("DLNumber").Value
            StoreBrandName = nodHeader.Attributes.GetNamedItem("StoreBrandName").Value

            strStep = "D7"
            ' The sender's printed name is the brand name when non-empty, otherwise the client
            ' name. Either way the StoreName read above is replaced.
            If StoreBrandName <> "" Then
                FromStoreName = StoreBrandName
            Else
                FromStoreName = ClientName
            End If


            strStep = "D8"
            strHeaderXML = WHelp.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Me.Print_ToStoreCode)
            If strHeaderXML.Contains("<StoreDetails>") Then
                docHeader = New XmlDocument
                docHeader.LoadXml(strHeaderXML)
            Else
                Throw New ApplicationException(strHeaderXML & "-ssp_GetStoreDetails4PrintOut")
            End If
            strStep = "D9"
            '\\ Get To Store headers.
            nodHeader = docHeader.SelectSingleNode("//StoreDetails/Store")
            ToAddress1 = nodHeader.Attributes.GetNamedItem("Address1").Value
            ToAddress2 = nodHeader.Attributes.GetNamedItem("Address2").Value
            ToAddress3 = nodHeader.Attributes.GetNamedItem("Address3").Value
            ToStoreName = nodHeader.Attributes.GetNamedItem("StoreName").Value
            ToTINNumber = nodHeader.Attributes.GetNamedItem("TINNumber").Value
            ToDLNumber = nodHeader.Attributes.GetNamedItem("DLNumber").Value
            ToStoreLandLine = nodHeader.Attributes.GetNamedItem("LandLine").Value
            ToStoreBrandName = nodHeader.Attributes.GetNamedItem("StoreBrandName").Value

            Dim objFormHeaderCopy As XmlNode
            strStep = "D10"
            ' Unlike the sender, the destination falls back to its own StoreName rather than the
            ' client name.
            If ToStoreBrandName <> "" Then
                ToIssueName = ToStoreBrandName
            Else
                ToIssueName = ToStoreName
            End If


            strStep = "D11"
            docResult = New XmlDocument
            docResult.LoadXml(strCopy)
            ' A path starting with // searches the whole document, so this finds the first
            ' TransferOut element under TransferOutCopy. TransferOutDate and Remarks are read from
            ' it.
            objFormHeaderCopy = docResult.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")

            strStep = "D11"
            Dim objRTOPrint4Details As New RTOPrint4Details
            objRTOPrint4Details.Parameters("Precision").Value = strPrecision


            Dim strRemarks As StringBuilder
            strRemarks = New StringBuilder
            ' Builds three lines: the issue date, then "Reference Number <series> <number>
            ' Remarks : <remarks>", then the sender and destination names.
            strRemarks.Append("Issue Details On " & objFormHeaderCopy.Attributes.GetNamedItem("TransferOutDate").Value)
            strRemarks.Append(vbCrLf)
            strRemarks.Append("Reference Number " & Print_TransactionSeries & " " & Print_TransactionNumber & "  Remarks : " & objFormHeaderCopy.Attributes.GetNamedItem("Remarks").Value)
            strRemarks.Append(vbCrLf)
            strRemarks.Append("Issue From : " & FromStoreName & ".  Issue To : " & ToIssueName)

            objRTOPrint4Details.CellIssueDetails.Text = strRemarks.ToString

            strStep = "D12"
            ' ReadXml infers tables from the element names. DataMember and the bindings below
            ' expect a table named ProductDetail, so the detail XML must contain that element.
            dsData = New DataSet("ProductDetail")
            Dim sr As New StringReader(strData)
            dsData.ReadXml(sr)


            objRTOPrint4Details.DataSource = dsData
            objRTOPrint4Details.DataMember = "ProductDetail"

            strStep = "D13"
            Dim TotalMRP As Double
            Dim TotalCostPrice As Double
            Dim dr As DataRow
            ' Totals are summed over the first table, which is assumed to be ProductDetail. The
            ' cell values are converted by late binding, so a null MRP or ItemCost fails here and
            ' is reported as step D13. Example: MRP values 10.50 and 4.25 give TotalMRP 14.75.
            For Each dr In dsData.Tables(0).Rows
                TotalMRP = TotalMRP + dr("MRP")
                TotalCostPrice = TotalCostPrice + dr("ItemCost")
            Next
            strStep = "D14"
            ' Each detail cell is bound to a column through the path "ProductDetail.<column>", so
            ' the rows print once per product line.
            objRTOPrint4Details.cellSNo.DataBindings.Add("Text", dsData, "ProductDetail.SNo")
            objRTOPrint4Details.cellCompName.DataBindings.Add("Text", dsData, "ProductDetail.Brand")
            objRTOPrint4Details.cellMName.DataBindings.Add("Text", dsData, "ProductDetail.ProductName")
            objRTOPrint4Details.CellBarCode.DataBindings.Add("Text", dsData, "ProductDetail.BatchDescription")
            objRTOPrint4Details.cellPRate.DataBindings.Add("Text", dsData, "ProductDetail.ItemCost")
            objRTOPrint4Details.cellMRP.DataBindings.Add("Text", dsData, "ProductDetail.MRP")

            ' The Fixed named format always shows two decimal places, whatever the store precision
            ' is. For example, 14.75 prints as "14.75" and 20 as "20.00".
            objRTOPrint4Details.cellTotalMRP.Text = Format(TotalMRP, "FIXED")
            objRTOPrint4Details.cellTotalPRate.Text = Format(TotalCostPrice, "FIXED")

            strStep = "D15"
            objReturn = objRTOPrint4Details
        Catch ex As Exception
            ' Only the original message is kept, prefixed with the step. Example: "Error At: D5
            ' Error : <message>".
            Throw New ApplicationException("Error At: " & strStep & " Error : " & ex.Message)
        Finally
            ' The report holds its data in the DataSet, so the connection is closed on both paths.
            If Con IsNot Nothing Then Con.Close()
        End Try

        ' objReturn is assigned only at step D15, and any earlier failure throws, so a normal
        ' return always carries the built report.
        Return objReturn
    End Function

    Public Property FilePath() As String Implements ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Private Print_FilePath As String

    Public Property ImagePath() As String Implements ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property
    Private Print_ImagePath As String

    Public Property Mode() As String Implements ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    Private Print_Mode As String

    ''' <summary>
    ''' The issuing store. It drives the Store lookup, the precision formats, the sender details and
    ''' the FromStore key.
    ''' </summary>
    Public Property StoreCode() As Integer Implements ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Private Print_StoreCode As Integer

    Public Property TerminalNumber() As Integer Implements ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    Private Print_TerminalNumber As Integer

    ''' <summary>
    ''' Used as the ToDate key for both the header and the detail lookups.
    ''' </summary>
    Public Property TransactionDate() As Date Implements ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Private Print_TransactionDate As Date

    ''' <summary>
    ''' Used as the ToNumber key and printed in the reference line.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Private Print_TransactionNumber As Integer

    ''' <summary>
    ''' Used as the ToSeries key and printed in front of the number in the reference line.
    ''' </summary>
    Public Property TransactionSeries() As String Implements ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    Private Print_TransactionSeries As String


    ''' <summary>
    ''' The destination store. It is used as the ToStore key and for the second store details
    ''' lookup.
    ''' </summary>
    Public Property ToStoreCode() As Integer Implements ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property
    Private Print_ToStoreCode As Integer

    Public Property Type() As String Implements ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
    Private Print_Type As String
End Class
