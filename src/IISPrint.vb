Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A print format for an internal sale. The caller sets the sale's key (StoreCode,
    ''' TransactionDate, TransactionSeries, TransactionNumber) and the print's options, then calls
    ''' CreatePrint.
    ''' </summary>
    Public Interface IISPrint
        Property StoreCode As Integer
        Property TerminalNumber As Integer
        Property TransactionDate As Date
        Property TransactionSeries As String
        Property TransactionNumber As Integer
        Property Type As String
        Property Mode As String
        Property FilePath As String

        Function CreatePrint() As Object
    End Interface

End Namespace
