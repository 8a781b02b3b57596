Public Class BillPrintTests

    <Fact>
    Public Sub PrintsTheBill()
        Hosted(Sub()
                   Dim Report = Print(1)
                   Assert.Equal("Fennoren Fresh", Report.lblStoreBrandName.Text)
                   Assert.Equal("29ABCDE1234F1Z5", Report.LblTinVal.Text)
                   Assert.Equal("(901)AB1", Report.cellInvoiceNo.Text)
                   Assert.Equal("01/12/2026", Report.cellDate.Text)
                   Assert.Equal("Ravi", Report.CellServedVal.Text)
                   Assert.Equal("Asha Rao", Report.CellNameVal.Text)
                   Dim Products As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
                   Assert.Equal("Blue Cotton Shirt" & vbCrLf & "A12 - M", Products.Rows(0)("CombineDesc"))
                   Dim Amount = Report.CellAmount.DataBindings(0)
                   Assert.Equal({"Product.TransactionAmount", "{0:F2}"}, {Amount.DataMember, Amount.FormatString})
                   Assert.Equal("35.50", Report.CellTotDisc.Text)
                   Assert.Equal("1180.00", Report.CellTotAmt.Text)
                   Assert.Equal({"Cash", "Tender", "1200.00"}, Report.TableDes.Rows(2).Cells.Select(Function(Cell) Cell.Text))
                   Assert.Equal("20.00", Report.LblChangeDue.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TaxTypeChoosesTheStateTaxCaptionsAndTotal()
        Hosted(Sub()
                   ' Bill 3 has tax type 2, bill 2 type 3 and bill 4 type 4; each has SGST 12 and UTGST 30.
                   For Each Expected In {({3, "SGST %", "Total SGST", "12.00"}), ({2, "UTGST %", "Total UTGST", "30.00"}), ({4, "SGST %", "Total SGST", ""})}
                       Dim Report = Print(Expected(0))
                       Assert.Equal(Expected.Skip(1), {Report.lblSGST.Text, Report.TotalVAT.Text, Report.CellTotalSGST.Text})
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub SubItemsAreNumberedUnderTheirItemAndNamesPutInProperCase()
        Hosted(Sub()
                   Dim Report = Print(5)
                   Dim Products As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
                   Assert.Equal({"1", "1.1", "1.2", "4"}, Products.Rows.Cast(Of DataRow).Select(Function(Row) Row("SNo")))
                   ' An empty article leaves only the size; a non-zero PDiscountAmt replaces the discount.
                   Assert.Equal({"Denim Jeans" & vbCrLf & "32", "Belt" & vbCrLf & "B7 - ", "Bag" & vbCrLf, "Polo Tee" & vbCrLf & "P2 - L"},
                                Products.Rows.Cast(Of DataRow).Select(Function(Row) Row("CombineDesc")))
                   Assert.Equal({"5", "0", "0", "25.00"}, Products.Rows.Cast(Of DataRow).Select(Function(Row) Row("Discount")))
               End Sub)
    End Sub

    <Fact>
    Public Sub MoreThanThreeProductsMoveTheHeaderTableDown()
        Hosted(Sub()
                   Dim Report = Print(5)
                   Assert.Equal(2, Report.PageHeader.Controls.Count)
                   Assert.Equal(New Point(0, 40), Report.XrTable4.Location)
                   Report = Print(1)
                   Assert.Equal(1, Report.PageHeader.Controls.Count)
                   Assert.Equal(New Point(0, 0), Report.XrTable4.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomerIsLookedUpOnlyForANonZeroCode()
        Hosted(Sub()
                   Dim Report = Print(7)
                   Assert.Equal({"0", ""}, {Report.CellcustIDVal.Text, Report.CellNameVal.Text})
                   Dim Failure = Assert.Throws(Of ApplicationException)(Sub() Print(6))
                   Assert.Equal("Error At : 11     Error : Customer not found - ssp_GetCustomerDetails4PrintOut", Failure.Message)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachPaymentFillsARowFromTheThird()
        Hosted(Sub()
                   Dim Report = Print(7)
                   Assert.Equal({"Cash Tender 500.00", "Card Visa 300.50", "Voucher Gift 199.50"},
                                Report.TableDes.Rows.Skip(2).Select(Function(Row) String.Join(" ", Row.Cells.Select(Function(Cell) Cell.Text))))
                   Report = Print(2)
                   Assert.Equal(3, Report.TableDes.Rows.Count)
                   Assert.Equal("", Report.Celltender.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DiscountTotalAndServedByFallBackOnWhatIsPresent()
        Hosted(Sub()
                   Dim Report = Print(7)
                   Assert.Equal({"7.50", "Meena"}, {Report.CellTotDisc.Text, Report.CellServedVal.Text})
                   Report = Print(2)
                   Assert.Equal({"0.00", ""}, {Report.CellTotDisc.Text, Report.CellServedVal.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub StoreNameAndAddressLine()
        Hosted(Sub()
                   Dim Report = Print(1)
                   Assert.Equal("Mg Road, Block B, Near Park, Bengaluru - 560001, Phone : 080-4000", Report.LblAddress1.Text)
                   Assert.Equal("DL-42", Report.LblPMC.Text)
                   Report = Print(1, Store:=902)
                   Assert.Equal({"FENNOREN OUTLET", "Station Road, Mysuru"}, {Report.lblStoreBrandName.Text, Report.LblAddress1.Text})
                   ' Store code zero looks up no store details: its labels keep the layout's text.
                   Report = Print(1, Store:=0)
                   Assert.Equal({"(0)AB1", "", ""}, {Report.cellInvoiceNo.Text, Report.lblStoreBrandName.Text, Report.LblAddress1.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub StoreFooterFileReplacesTheTerms()
        Hosted(Sub()
                   Dim Layout As String = New Jalribex4.Jalribex4Retail().LblTerms.SerializableRtfString
                   Assert.Equal(Layout, Print(1).LblTerms.SerializableRtfString)
                   Dim Footer As String = Directory.CreateDirectory(HttpRuntime.AppDomainAppPath & "shopaid/billpages/bills/Footer").FullName
                   File.WriteAllText(Path.Combine(Footer, "902.rtf"), "{\rtf1 Goods once sold are not taken back.}")
                   Assert.Equal("{\rtf1 Goods once sold are not taken back.}", Print(1, Store:=902).LblTerms.SerializableRtfString)
               End Sub)
    End Sub

    <Fact>
    Public Sub SeriesWithAQuoteIsFound()
        Hosted(Sub() Assert.Equal("(901)O'K1", Print(1, Series:="O'K").cellInvoiceNo.Text))
    End Sub

    <Fact>
    Public Sub AFailedStepIsReportedWithItsMarkerAndRoutine()
        Hosted(Sub()
                   Dim Failure = Assert.Throws(Of ApplicationException)(Sub() Print(99))
                   Assert.Equal("Error At : 5     Error : Bill not found - ssp_BillCopyHeader4Print", Failure.Message)
               End Sub)
    End Sub

End Class
