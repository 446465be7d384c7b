' Does the host's part for one bill: creates the plug-in, sets it up, calls CreatePrint and exports
' the returned report as text to FilePath.
' Arguments: store code, bill date (yyyy-MM-dd), bill series, bill number, output file.
Module Program

    Sub Main(ByVal args As String())
        Dim print As Fennoren.Shopaid.Interfaces.IISPrint = New Fennoren.InternalSales.Transaction.ValnoVia
        print.StoreCode = CInt(args(0))
        print.TransactionDate = CDate(args(1))
        print.TransactionSeries = args(2)
        print.TransactionNumber = CInt(args(3))
        print.FilePath = args(4)
        CType(print.CreatePrint(), DevExpress.XtraReports.UI.XtraReport).ExportToText(print.FilePath)
    End Sub

End Module
