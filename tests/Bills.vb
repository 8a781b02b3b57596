''' <summary>
''' Runs the tests as the store's web application runs the bill print: inside an ASP.NET hosted
''' domain over a web root whose web.config is this project's App.config, within a request.
''' </summary>
Public Class Bills
    Inherits MarshalByRefObject

    Private Shared ReadOnly WebRoot As String = Path.Combine(Path.GetTempPath(), "fennoren-tests-" & Process.GetCurrentProcess.Id)
    Private Shared ReadOnly Host As New Lazy(Of Bills)(AddressOf CreateHost)

    ''' <summary>Loads bills.sql and starts the hosted domain.</summary>
    Private Shared Function CreateHost() As Bills
        Dim Bin As String = Directory.CreateDirectory(Path.Combine(WebRoot, "bin")).FullName
        For Each Name As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            File.Copy(Name, Path.Combine(Bin, Path.GetFileName(Name)), True)
        Next
        File.Copy(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, Path.Combine(WebRoot, "web.config"), True)
        Using Con = Fennoren.Shopaid.Data4Sql.Helper.GetConnection(), Cmd = Con.CreateCommand
            Con.Open()
            Cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bills.sql"))
            Cmd.ExecuteNonQuery()
        End Using
        Return ApplicationHost.CreateApplicationHost(GetType(Bills), "/", WebRoot)
    End Function

    ''' <summary>Runs the test in the hosted domain; a failure comes back as its text.</summary>
    Public Shared Sub Hosted(ByVal Test As Action)
        Host.Value.Run(Test)
    End Sub

    Private Sub Run(ByVal Test As Action)
        Try
            Test()
        Catch ex As Exception
            Throw New Exception(ex.ToString())
        End Try
    End Sub

    ''' <summary>CreatePrint for the bill of 2026-12-01 at the store, within a request.</summary>
    Public Shared Function Print(ByVal Number As Integer, Optional ByVal Store As Integer = 901, Optional ByVal Series As String = "AB") As Jalribex4.Jalribex4Retail
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", TextWriter.Null))
        Dim Bill As IBillPrint = New IxraVo
        Bill.StoreCode = Store
        Bill.TransactionDate = New DateTime(2026, 12, 1)
        Bill.TransactionSeries = Series
        Bill.TransactionNumber = Number
        Return Bill.CreatePrint
    End Function

End Class
