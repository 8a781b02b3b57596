Namespace Global.Fennoren.Web.Util4BillPrint

    ''' <summary>
    ''' Reads a bill copy on an open connection. The parameter table holds the routines' named
    ''' values (BDate, BSeries, BNumber, SCode). Each returns the routine's text: the bill as XML, or
    ''' its error text when the bill isn't found.
    ''' </summary>
    Public Class BillPrintHelper

        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Type As DataType) As String
            Return Helper.GetResult(Con, "ssp_BillCopyHeader4Print", ParamTable)
        End Function

        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Type As DataType) As String
            Return Helper.GetResult(Con, "ssp_BillCopyDetail4Print", ParamTable)
        End Function

    End Class

End Namespace
