' Stand-in for the host's plug-in interface: the members that the host sets and calls on a print
' plug-in such as ValnoVia.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IISPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface

End Namespace
