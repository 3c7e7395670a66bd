' Stand-in for the print contract of the store program (the host) that loads this plug-in: the
' host sets the bill's properties and calls CreatePrint.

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
