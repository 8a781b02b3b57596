''' <summary>
''' Does the store's web application's part for one bill, and no more: inside an ASP.NET hosted domain
''' over the web root (the folder above this program's bin), it creates IxraVo as an IBillPrint, sets
''' the bill from the command line, calls CreatePrint and prints the filled bill as text.
''' </summary>
Public Class WebApplication
    Inherits MarshalByRefObject

    Private Shared ReadOnly BandOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(BottomMarginBand)}

    Public Shared Function Main(ByVal Args As String()) As Integer
        If Args.Length <> 4 Then
            Console.Error.WriteLine("Usage: BillPrintExample.exe <store code> <bill date yyyy-MM-dd> <series> <number>")
            Return 2
        End If
        Dim WebRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
        Dim Host As WebApplication = ApplicationHost.CreateApplicationHost(GetType(WebApplication), "/", WebRoot)
        Try
            Console.Write(Host.Print(CInt(Args(0)), Date.ParseExact(Args(1), "yyyy-MM-dd", CultureInfo.InvariantCulture), Args(2), CInt(Args(3))))
            Return 0
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>The bill as text, band by band from the top; each table row on a line of its own.</summary>
    Public Function Print(ByVal StoreCode As Integer, ByVal BillDate As Date, ByVal Series As String, ByVal Number As Integer) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", TextWriter.Null))
        Dim Bill As IBillPrint = New IxraVo
        Bill.StoreCode = StoreCode
        Bill.TransactionDate = BillDate
        Bill.TransactionSeries = Series
        Bill.TransactionNumber = Number
        Dim Report As XtraReport = Bill.CreatePrint
        Dim Text As New StringBuilder
        For Each Band As Band In Report.Bands.OrderBy(Function(Item) Array.IndexOf(BandOrder, Item.GetType))
            For Each Control As XRControl In Band.Controls.OrderBy(Function(Item) Item.Location.Y)
                If TypeOf Control Is XRTable Then
                    For Each Row As XRTableRow In CType(Control, XRTable).Rows
                        If TypeOf Band Is DetailBand Then
                            For Each Product As DataRow In CType(Report.DataSource, DataSet).Tables(Report.DataMember).Rows
                                Text.AppendLine(String.Join(" | ", Row.Cells.Select(Function(Cell) Bound(Cell, Product))))
                            Next
                        Else
                            Text.AppendLine(String.Join(" | ", Row.Cells.Select(Function(Cell) Cell.Text)))
                        End If
                    Next
                ElseIf TypeOf Control Is XRRichText Then
                    Text.AppendLine(CType(Control, XRRichText).SerializableRtfString)
                ElseIf Control.Text <> "" Then
                    Text.AppendLine(Control.Text)
                End If
            Next
        Next
        Return Text.ToString
    End Function

    ''' <summary>The cell's text as its binding gives it for the product, in the binding's format.</summary>
    Private Shared Function Bound(ByVal Cell As XRTableCell, ByVal Product As DataRow) As String
        If Cell.DataBindings.Count = 0 Then Return Cell.Text
        Dim Binding As XRBinding = Cell.DataBindings(0)
        Dim Value As Object = Product(Binding.DataMember.Substring(Binding.DataMember.IndexOf("."c) + 1))
        Return Replace(If(Binding.FormatString Is Nothing, CStr(Value), String.Format(Binding.FormatString, Value)), vbCrLf, " / ")
    End Function

End Class
