' Runs ValnoVia.CreatePrint as the host does, against the database that stubs/Shopaid/shopaid.sql
' sets up (connection setting SHOPAID_DB), and reads the report as the report stand-in writes it.
' Each test makes its own store and bill, so the tests pass in any order.
Public Class ValnoViaTests

    Private Shared ReadOnly BillDate As Date = #8/1/2026#
    Private Const Headings As String = "CODE | ITEM DESCRIPTION | UNITS | QTY | RATE | AMOUNT | TAX | TAX AMOUNT | TOTAL AMOUNT"

    ''' <summary>Runs the SQL on a connection of its own, the values as the parameters @p0, @p1, ...</summary>
    Private Shared Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using con As New Npgsql.NpgsqlConnection(Environment.GetEnvironmentVariable("SHOPAID_DB"))
            con.Open()
            Using cmd As New Npgsql.NpgsqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Makes anew the store (none when brandName is Nothing, its Address2 blank, amounts in
    ''' {0:0.0}) and its bill T/1 of the given TransId with as many items.
    ''' </summary>
    Private Shared Sub MakeBill(ByVal store As Integer, ByVal brandName As String, ByVal transId As Integer, ByVal items As Integer)
        Exec("DELETE FROM Store WHERE StoreCode = @p0", store)
        Exec("DELETE FROM InternalSalesHeader WHERE StoreCode = @p0", store)
        If brandName IsNot Nothing Then
            Exec("INSERT INTO Store VALUES (@p0, @p1, '7 Mill Lane', '', 'Eastfield', '600042', '044-555123', 'TIN-42', 'CST-42', '{0:0.0}')", store, brandName)
        End If
        Exec("INSERT INTO InternalSalesHeader VALUES (@p0, 'T', 1, @p1, @p2, 'South Depot', '9 Dock Road', 'Pier 3', 'Harbourside', 'INV-77', 64.5, 3.225, 67.725)", BillDate, store, transId)
        Exec("INSERT INTO InternalSalesItem SELECT @p0, 'T', 1, @p1, n, 'C' || n, 'Item ' || n, 'NOS', 2, 10.75, 21.5, 5, 1.075, 22.575 FROM generate_series(1, @p2) n", BillDate, store, items)
    End Sub

    ''' <summary>The report of the store's bill T/1, set up as the host does it and written as text.</summary>
    Private Shared Function Print(ByVal store As Integer) As String()
        Dim plugin As Fennoren.Shopaid.Interfaces.IISPrint = New Fennoren.InternalSales.Transaction.ValnoVia
        plugin.StoreCode = store
        plugin.TransactionDate = BillDate
        plugin.TransactionSeries = "T"
        plugin.TransactionNumber = 1
        Dim path = IO.Path.GetTempFileName()
        CType(plugin.CreatePrint(), DevExpress.XtraReports.UI.XtraReport).ExportToText(path)
        Return File.ReadAllLines(path)
    End Function

    ''' <summary>The lines of the item list, between the column headings and the totals.</summary>
    Private Shared Function ItemLines(ByVal lines As String()) As String()
        Return lines.SkipWhile(Function(l) l <> Headings).Skip(1).TakeWhile(Function(l) Not l.StartsWith("TOTAL |")).ToArray()
    End Function

    ''' <summary>The text printed after a caption.</summary>
    Private Shared Function After(ByVal lines As String(), ByVal caption As String) As String
        Return lines(Array.IndexOf(lines, caption) + 1)
    End Function

    <Fact>
    Public Sub PrintsTheInternalSalesNoteOfABill()
        MakeBill(901, "Test Mart", 55, 3)
        Dim lines = Print(901)

        Assert.Equal(New String() {"Test Mart", "7 Mill Lane,Eastfield - 600042", "Phone : 044-555123", "TIN No : TIN-42", "CST :CST-42", "INTERNAL SALES NOTE"}, lines.Take(6))
        Assert.Equal("South Depot,9 Dock Road", After(lines, "RECEIVER'S NAME:"))
        Assert.Contains("Pier 3,Harbourside", lines)
        Assert.Equal("1", After(lines, "ISN NO."))
        Assert.Equal("01/08/2026", After(lines, "DATE:"))
        Assert.Equal("INV-77", After(lines, "INV NO.& DATE:"))

        Dim items = ItemLines(lines)
        Assert.Equal(31, items.Length)
        Assert.Equal("C1 | Item 1 | NOS | 2.000 | 10.7500 | 21.5 | 5.00 | 1.1 | 22.6", items(0))
        Assert.Equal("C3 | Item 3 | NOS | 2.000 | 10.7500 | 21.5 | 5.00 | 1.1 | 22.6", items(2))
        Assert.All(items.Skip(3), Sub(l) Assert.Equal(" |  |  |  |  |  |  |  | ", l))
        Assert.Equal("TOTAL | 64.5000 |  | 3.2250 | 67.7250", lines.Last())
    End Sub

    <Fact>
    Public Sub FillsAListOfMoreThan30ItemsUpToTheNextBlock()
        MakeBill(902, "Test Mart", 55, 45)
        Dim items = ItemLines(Print(902))

        Assert.Equal(61, items.Length)
        Assert.StartsWith("C45 | Item 45 |", items(44))
        Assert.Equal(" |  |  |  |  |  |  |  | ", items(45))
    End Sub

    <Fact>
    Public Sub LeavesTheStoreAndReceiverBlocksEmptyForAnotherTransId()
        MakeBill(903, "Test Mart", 60, 1)
        Dim lines = Print(903)

        Assert.Equal(New String() {"", "", "", "INTERNAL SALES NOTE"}, lines.Take(4))
        Assert.Equal("", After(lines, "RECEIVER'S NAME:"))
        Assert.Equal("1", After(lines, "ISN NO."))
        Assert.Equal("TOTAL | 64.5000 |  | 3.2250 | 67.7250", lines.Last())
    End Sub

    <Fact>
    Public Sub NamesTheClientFromSetupForAStoreWithoutBrandName()
        MakeBill(904, "", 55, 1)

        Assert.Equal(Exec("SELECT ClientName FROM Setup"), Print(904)(0))
    End Sub

    <Fact>
    Public Sub FailsWithTheProcedureNameForAStoreWithoutDetailsOrAMissingBill()
        MakeBill(905, Nothing, 55, 1)

        Dim ex = Assert.Throws(Of ApplicationException)(Function() Print(905))
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", ex.Message)
        Assert.Equal(ConnectionState.Closed, Fennoren.Web.Help.Helper.GetConnection().State)

        Exec("DELETE FROM InternalSalesHeader WHERE StoreCode = @p0", 905)
        ex = Assert.Throws(Of ApplicationException)(Function() Print(905))
        Assert.Equal("No bill T/1 of 01/08/2026 for store 905-ssp_GetInternalSalesHeader4Print", ex.Message)
    End Sub

End Class
