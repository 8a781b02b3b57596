Public Class BillPrintTests

    <Fact>
    Public Sub PrintsTheBill()
        Hosted(Sub()
                   Dim Report = Print(1)
                   Assert.Equal("Fennoren Fresh", Report.lblStoreBrandName.Text)
                   Assert.Equal("(901)AB1", Report.cellInvoiceNo.Text)
                   Assert.Equal("01/12/2026", Report.cellDate.Text)
                   Assert.Equal("Ravi", Report.CellServedVal.Text)
                   Assert.Equal("35.50", Report.CellTotDisc.Text)
                   Assert.Equal("1180.00", Report.CellTotAmt.Text)
                   Assert.Equal("Cash", Report.TableDes.Rows(2).Cells(0).Text)
                   Assert.Equal("1200.00", Report.TableDes.Rows(2).Cells(2).Text)
                   Assert.Equal("20.00", Report.LblChangeDue.Text)
               End Sub)
    End Sub

End Class
