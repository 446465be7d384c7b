' Builds a printed internal sales bill by filling an RISPrint4ValnoVia report with header, store
' and line-item data fetched from the database. A caller sets the transaction properties (store
' code, date, series, number) through the IISPrint interface and then calls CreatePrint.
' CreatePrint opens the shared connection, pulls the bill header and detail XML through
' ISBillHelper, and gets the store details from a stored procedure. Header and store attributes go
' into labels, while the detail rows are loaded into a DataSet, padded with blank rows and bound
' to the report's cells. The connection is closed in a Finally block whether or not the report is
' built.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren
Imports System.Text
Imports Fennoren.Shopaid
Imports System
Imports System.Collections
Imports System.IO
''' <summary>
''' Implements IISPrint so callers can set up and create this bill layout through the interface
''' alone.
''' </summary>
Public Class ValnoVia
    Implements Fennoren.Shopaid.Interfaces.IISPrint

    ''' <summary>
    ''' Transaction identity set by the caller. Date, series, number and store code become the
    ''' BDate, BSeries, BNumber and SCode query parameters, while TerminalNumber is only stored.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String

    ''' <summary>
    ''' Type, FilePath and Mode are held for callers through the interface properties; CreatePrint
    ''' reads none of these four fields.
    ''' </summary>
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String

    ''' <summary>
    ''' Opened by CreatePrint and closed in its Finally block, so it is open only during a
    ''' CreatePrint call.
    ''' </summary>
    Private Con As System.Data.Common.DbConnection
    Private ParamTable As Hashtable


    ''' <summary>
    ''' Returns the filled report typed as Object; any exception is rethrown after the Finally block
    ''' has closed the connection.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IISPrint.CreatePrint
        ' Records the stage reached as the method runs.
        Dim stepnumber As String = "1"
        Dim strStoreAddress As New System.Text.StringBuilder
        Dim strStoreDetails As New System.Text.StringBuilder
        Dim xd As Xml.XmlDocument
        Dim ht_Parameters As Collections.Hashtable
        Dim stxHeader As String
        Dim dtDetails As DataSet
        Dim strStoreName As String

        Dim maxrows As Integer
        Dim stxDetails As String 'Value from stored procedure
        Dim myrpt4ValnoVia As RISPrint4ValnoVia
        Dim precision As String
        Dim stxIO As StringReader
        Dim stxStore As String
        Dim xnHeader As Xml.XmlNode
        Dim xnStore As Xml.XmlNode
        Dim xdStore As Xml.XmlDocument
        Dim j As Integer
        Dim dr As DataRow
        Dim ex As Exception


        Try

            stepnumber = "2"
            myrpt4ValnoVia = New RISPrint4ValnoVia
            Con = Web.Help.Helper.GetConnection
            ' Opens the connection only if the helper returned it in another state, so an
            ' already-open connection is reused.
            If Con.State <> ConnectionState.Open Then Con.Open()
            ht_Parameters = New Hashtable
            ht_Parameters.Add("BDate", Print_TransactionDate)
            ht_Parameters.Add("BSeries", Print_TransactionSeries)
            ht_Parameters.Add("BNumber", Print_TransactionNumber)
            ht_Parameters.Add("SCode", Print_StoreCode)
            ' The header comes back as an XML string; it is checked for BillInfo before being
            ' parsed further down.
            stxHeader = Web.Util4ISPrint.ISBillHelper.GetInternalSalesHeader4Print(Con, ht_Parameters)
            stepnumber = "3"
            ht_Parameters.Add("BDate", Print_TransactionDate)
            ht_Parameters.Add("BSeries", Print_TransactionSeries)
            ht_Parameters.Add("BNumber", Print_TransactionNumber)
            ht_Parameters.Add("SCode", Print_StoreCode)

            stxDetails = Web.Util4ISPrint.ISBillHelper.GetInternalSalesDetail4Print(Con, ht_Parameters)
            stepnumber = "4"
            ' The detail XML is read into a DataSet, and its first table is renamed Products so
            ' that binding paths such as Products.ProductCode below resolve against it.
            stxIO = New StringReader(stxDetails)
            dtDetails = New DataSet
            dtDetails.ReadXml(stxIO)
            dtDetails.Tables(0).TableName = "Products"
            stepnumber = "5"

            ' A header without a BillInfo element is treated as an error message from the
            ' procedure and is thrown with the procedure name appended.
            If stxHeader.Contains("<BillInfo>") Then
                xd = New Xml.XmlDocument
                xd.LoadXml(stxHeader)
            Else
                Throw New ApplicationException(stxHeader & "-ssp_GetInternalSalesHeader4Print")
            End If

            xnHeader = xd.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            stepnumber = "6"
            ' StoreCode reads the same field as Print_StoreCode. The store result must contain
            ' StoreDetails, or its text is thrown as the error.
            stxStore = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
            If stxStore.Contains("<StoreDetails>") Then
                xdStore = New Xml.XmlDocument
                xdStore.LoadXml(stxStore)
            Else
                Throw New ApplicationException(stxStore & "-ssp_GetStoreDetails4PrintOut")
            End If
            xnStore = xdStore.SelectSingleNode("//StoreDetails/Store")
            ' Precision is a format string that is later applied to the amount bindings.
            precision = xnStore.Attributes("Precision").Value
            stepnumber = "7"


            ' An empty brand name falls back to the client name from setup, read over the open
            ' connection.
            If xnStore.Attributes("StoreBrandName").Value <> String.Empty Then
                strStoreName = xnStore.Attributes("StoreBrandName").Value
            Else
                strStoreName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If
            ' Only bills whose header TransId equals 55 get the store and receiver blocks; other
            ' bills leave those labels as the report defines them.
            If xnHeader.Attributes("TransId").Value = 55 Then

                With myrpt4ValnoVia
                    .lblStoreName.Text = strStoreName

                    ' Address parts are joined with commas, skipping empty ones, and a non-empty
                    ' Pincode is appended after a dash. For example, Address1 "A", Address2 "",
                    ' Address3 "C" and Pincode "9" give "A,C - 9".
                    If xnStore.Attributes("Address1").Value <> "" Then
                        strStoreAddress.Append(xnStore.Attributes("Address1").Value & ",")
                    End If

                    If xnStore.Attributes("Address2").Value <> "" Then
                        strStoreAddress.Append(xnStore.Attributes("Address2").Value & ",")
                    End If

                    If xnStore.Attributes("Address3").Value <> "" Then
                        strStoreAddress.Append(xnStore.Attributes("Address3").Value)
                    End If
                    If xnStore.Attributes("Pincode").Value IsNot Nothing And xnStore.Attributes("Pincode").Value <> "" Then
                        strStoreAddress.Append(" - " & xnStore.Attributes("Pincode").Value)
                    End If
                    .lblStoreAddress1.Text = strStoreAddress.ToString

                    ' The Phone and TIN entries end in a line break, so each detail prints on its
                    ' own line in the second address label.
                    If xnStore.Attributes("LandLine").Value <> "" Then strStoreDetails.Append("Phone : " & xnStore.Attributes("LandLine").Value & vbCrLf)
                    If xnStore.Attributes("TINNumber").Value <> "" Then strStoreDetails.Append("TIN No : " & xnStore.Attributes("TINNumber").Value & vbCrLf)
                    If xnStore.Attributes("CSTNumber").Value <> "" Then strStoreDetails.Append("CST :" & xnStore.Attributes("CSTNumber").Value)
                    .lblStoreAddress2.Text = strStoreDetails.ToString

                    ' The receiver name label reads CustomerName, a comma, then Address1, and the
                    ' address label reads Address2, a comma, then Address3. An empty first part
                    ' leaves only the second part appended to the label's existing text.
                    If xnHeader.Attributes("CustomerName").Value <> "" Then .txtReceiverName.Text = xnHeader.Attributes("CustomerName").Value & ","
                    If xnHeader.Attributes("Address1").Value <> "" Then .txtReceiverName.Text = .txtReceiverName.Text & xnHeader.Attributes("Address1").Value
                    If xnHeader.Attributes("Address2").Value <> "" Then .txtReceiverAddress.Text = xnHeader.Attributes("Address2").Value & ","
                    If xnHeader.Attributes("Address3").Value <> "" Then .txtReceiverAddress.Text = .txtReceiverAddress.Text & xnHeader.Attributes("Address3").Value
                    .lblStoreAddress1.Text = strStoreAddress.ToString
                End With
            End If
            stepnumber = "8"
            With myrpt4ValnoVia
                ' These three header fields are set for every bill, whatever its TransId.
                .txtISN.Text = xnHeader.Attributes("BillNumber").Value

                .txtBillDate.Text = xnHeader.Attributes("BillDate").Value
                .txtInvNo.Text = xnHeader.Attributes("AdditionalInformation").Value

            End With
            stepnumber = "2"


            ' Blank rows pad the detail table. With fewer than 30 rows, 30 - maxrows + 1 rows are
            ' added, so 12 rows gain 19. Otherwise 30 - (maxrows Mod 30) + 1 rows are added, so 45
            ' rows gain 16.
            maxrows = dtDetails.Tables(0).Rows.Count()
            If (maxrows < 30) Then
                For j = 0 To 30 - maxrows
                    dr = dtDetails.Tables(0).NewRow()
                    dtDetails.Tables(0).Rows.Add(dr)

                Next
            Else
                For j = 0 To 30 - (maxrows Mod 30)
                    dr = dtDetails.Tables(0).NewRow()
                    dtDetails.Tables(0).Rows.Add(dr)
                Next

            End If
            stepnumber = "9"
            With myrpt4ValnoVia

                ' Each cell is bound to a Products column, so the report repeats it per row,
                ' padding rows included; only the three amount columns use precision as their
                ' format.
                .cellProductCode.DataBindings.Add("Text", dtDetails, "Products.ProductCode")
                .cellProductName.DataBindings.Add("Text", dtDetails, "Products.ProductName")
                .cellUnits.DataBindings.Add("Text", dtDetails, "Products.SaleUnit")
                .cellQty.DataBindings.Add("Text", dtDetails, "Products.Quantity")
                .cellRate.DataBindings.Add("Text", dtDetails, "Products.Price")
                .cellAmount.DataBindings.Add("Text", dtDetails, "Products.GrossAmount", precision)
                .cellTax.DataBindings.Add("Text", dtDetails, "Products.Tax")
                .cellTaxAmount.DataBindings.Add("Text", dtDetails, "Products.TaxAmount", precision)
                .cellTotalAmount.DataBindings.Add("Text", dtDetails, "Products.TransactionAmount", precision)

                ' Bill totals are taken from the header attributes, not summed from the detail
                ' rows.
                .cellGrossAmount.Text = xnHeader.Attributes("GrossAmount").Value
                .cellGrossTaxAmount.Text = xnHeader.Attributes("TotalVAT").Value
                .cellGrossTotalAmount.Text = xnHeader.Attributes("BillAmount").Value

            End With

            stepnumber = "10"

            Return myrpt4ValnoVia


        Catch ex
            Throw ex
        Finally
            ' Runs on success and failure alike, closing the shared connection and emptying the
            ' parameter table.
            If Not Con Is Nothing Then Con.Close()
            If Not (ht_Parameters Is Nothing) Then ht_Parameters.Clear()
        End Try

    End Function

    ''' <summary>
    ''' Reads the BillHeaderMessage1 option. When the option is store specific, the value for
    ''' StoreCode in option group 2 is used, and if no such store row exists the global parameter
    ''' value is returned instead.
    ''' </summary>
    Private Function GetBillHeaderMessage1(ByVal StoreCode As String, ByVal Con As System.Data.Common.DbConnection) As String

        Dim op As Shopaid.Data4Sql.OptionParameter
        Dim ops4store As Shopaid.Data4Sql.Option4Store

        Dim strValue As String = ""


        Try

            'Bill Header Message-1
            op = New Shopaid.Data4Sql.OptionParameter("ParameterKey='BillHeaderMessage1'", Con)

            If op.IsStoreSpecific Then
                Try
                    ' The filter condition is built by concatenating the parameter ID and
                    ' StoreCode into the text.
                    ops4store = New Shopaid.Data4Sql.Option4Store("OptionGroupID=2 AND ParameterID=" & op.ParameterID & " AND StoreCode=" & StoreCode, Con)
                    strValue = ops4store.StoreSpecificValue
                Catch ex As Shopaid.Option4StoreNotFoundException
                    strValue = op.ParameterValue
                End Try
            Else
                strValue = op.ParameterValue
            End If

            Return strValue

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Each property passes straight through to its Print_ field. Set the transaction properties
    ''' before calling CreatePrint, since it reads them as query parameters.
    ''' </summary>
    Public Overloads Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Overloads Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    Public Overloads Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Overloads Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Overloads Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Overloads Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Public Overloads Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Overloads Property Type() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

End Class
