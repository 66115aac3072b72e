Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A slip print that the web site picks: the site sets the transaction through the properties,
    ''' calls CreatePrint and gets the filled report back.
    ''' </summary>
    Public Interface IInvoicePrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property isTempGRN() As Boolean
        Property ImagePath() As String
    End Interface

End Namespace
