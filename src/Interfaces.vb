Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A bill print as the store's web application uses it: it sets the bill's store code, date,
    ''' series and number, then calls CreatePrint for the filled report.
    ''' </summary>
    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property Mode() As String
        Function CreatePrint() As Object
    End Interface

End Namespace

Namespace Global.Fennoren.Shopaid.Interfaces.Common

    ''' <summary>What a bill copy is read for.</summary>
    Public Enum DataType
        Print
    End Enum

    Public Class DCHeaderOtherInfo
    End Class

End Namespace
