Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' Connections, adapters and settings from the config file: the connection string named
    ''' "Shopaid" with its provider, and the "Precision" setting (decimals of printed amounts).
    ''' </summary>
    Public Class Helper

        Private Shared Function Provider() As DbProviderFactory
            Return DbProviderFactories.GetFactory(ConfigurationManager.ConnectionStrings("Shopaid").ProviderName)
        End Function

        ''' <summary>A new connection, not yet open.</summary>
        Public Shared Function GetConnection() As DbConnection
            Dim Con As DbConnection = Provider().CreateConnection
            Con.ConnectionString = ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString
            Return Con
        End Function

        Public Shared Function GetDataAdapter() As DbDataAdapter
            Return Provider().CreateDataAdapter
        End Function

        ''' <summary>
        ''' Runs the stored routine with the one value on a connection of its own and returns the
        ''' text it gives.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Using Con As DbConnection = GetConnection()
                Con.Open()
                Return GetResult(Con, ProcedureName, New Hashtable From {{"", Value}})
            End Using
        End Function

        ''' <summary>Runs the stored routine with the named values and returns the text it gives.</summary>
        Friend Shared Function GetResult(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal Values As Hashtable) As String
            Using Cmd As DbCommand = Con.CreateCommand
                Cmd.CommandText = ProcedureName
                Cmd.CommandType = CommandType.StoredProcedure
                For Each Value As DictionaryEntry In Values
                    Cmd.Parameters.Add(Factory.CreateParameter(Con, Value.Key, Value.Value))
                Next
                Return CStr(Cmd.ExecuteScalar)
            End Using
        End Function

        ''' <summary>The format string of amounts bound in reports, for example "{0:F2}".</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return "{0:" & GetPrecision4Trans() & "}"
        End Function

        ''' <summary>The format of amounts in transactions, for example "F2".</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return "F" & ConfigurationManager.AppSettings("Precision")
        End Function

    End Class

    Public Class Factory

        ''' <summary>A parameter of the connection's provider; an empty name passes it by position.</summary>
        Public Shared Function CreateParameter(ByVal Con As DbConnection, ByVal Name As String, ByVal Value As Object) As DbParameter
            Using Cmd As DbCommand = Con.CreateCommand
                Dim Parameter As DbParameter = Cmd.CreateParameter
                Parameter.ParameterName = Name
                Parameter.Value = Value
                Return Parameter
            End Using
        End Function

    End Class

    ''' <summary>The rows of one table that a filter (an SQL condition) selects.</summary>
    Public MustInherit Class FilteredTable
        Inherits DataTable

        Protected Sub New(ByVal Table As String, ByVal Filter As String, ByVal Con As DbConnection)
            Using Cmd As DbCommand = Con.CreateCommand, da As DbDataAdapter = Helper.GetDataAdapter
                Cmd.CommandText = "SELECT * FROM " & Table & " WHERE " & Filter
                da.SelectCommand = Cmd
                da.Fill(Me)
            End Using
        End Sub
    End Class

    Public Class OptionGroup
        Inherits FilteredTable

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("OptionGroup", Filter, Con)
        End Sub
    End Class

    Public Class OptionParameter
        Inherits FilteredTable

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("OptionParameter", Filter, Con)
        End Sub
    End Class

    Public Class NumberSeries
        Inherits FilteredTable

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("NumberSeries", Filter, Con)
        End Sub
    End Class

End Namespace
