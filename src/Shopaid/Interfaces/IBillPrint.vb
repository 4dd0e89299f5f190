Namespace Shopaid.Interfaces
    ''' <summary>
    ''' A bill-printing plug-in. The host program sets the stored bill's keys, calls CreatePrint and
    ''' prints the report that it returns.
    ''' </summary>
    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property [Type]() As String
        Property FilePath() As String
        Property Mode() As String
        Function CreatePrint() As Object
    End Interface
End Namespace
