Namespace Shopaid.Interfaces
    ''' <summary>
    ''' A print format for a received stock transfer. Callers set the properties first, then call
    ''' CreatePrint, which returns the filled report.
    ''' </summary>
    Public Interface ITIPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FromStoreCode() As Integer
    End Interface
End Namespace
