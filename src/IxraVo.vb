' Builds a printable retail bill report for one transaction. It pulls the bill header, line
' details, store details and customer details as XML from stored procedures, reshapes the line
' items into a DataSet and binds them to a predesigned report layout. The IBillPrint properties
' carry the bill key, and CreatePrint reads the date, series, number and store code from them, so
' those must be set before it is called. CreatePrint opens the shared connection and works through
' numbered steps, recording each one in ErrorCheck, while it fills labels, line bindings, tax
' totals and the payment table. The Finally block closes the connection whatever the outcome, and
' any failure surfaces as an ApplicationException prefixed with the last recorded step.
Imports Fennoren.Shopaid.Interfaces
Imports DevExpress.XtraReports.UI
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Text
Imports Fennoren.Shopaid.Data4Sql
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Xml
Imports DevExpress.XtraPrinting
Imports Jalribex4
Imports Fennoren.Shopaid.Interfaces.Common
Imports System.Data.Common
Imports Fennoren.Web.Util4BillPrint
Imports Fennoren.Web.Help
Imports ReportsHelper
Public Class IxraVo
    Implements IBillPrint

#Region " Private Variables "
    Private PrintResult As String = "1"
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    ''' <summary>
    ''' CreatePrint opens this at its start and closes it in its Finally block. Every
    ''' stored-procedure call, data adapter and option lookup in between shares it, so any new
    ''' database work must stay inside that Try.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private ParentFolderName As String
    Private PrecisionText As String
    ''' <summary>
    ''' CreatePrint rebuilds this on each call with the keys BDate, BSeries, BNumber and SCode, and
    ''' passes it to both BillPrintHelper calls so they read the same bill.
    ''' </summary>
    Dim ParamTable As Hashtable
    Dim T As DCHeaderOtherInfo
    ''' <summary>
    ''' Holds a step marker that CreatePrint overwrites as it progresses. The Catch block copies the
    ''' last value into the exception message, so a new step should set its own marker before any
    ''' call that can fail.
    ''' </summary>
    Dim ErrorCheck As String
#End Region

    ''' <summary>
    ''' These properties only store and return their backing fields. CreatePrint reads the store
    ''' code, transaction date, series and number from those fields to identify the bill.
    ''' </summary>
    Public Property StoreCode() As Integer Implements IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As DateTime Implements IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As DateTime)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Property Type() As String Implements IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    Public Property FilePath() As String Implements IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property
    Sub New()

    End Sub

    Dim testprint As String = ""
    Dim teststorecode As Integer
    ''' <summary>
    ''' This method builds a Jalribex4Retail report for the bill identified by the date, series,
    ''' number and store code properties. It returns the report, or raises ApplicationException
    ''' tagged with the failed step.
    ''' </summary>
    Public Function CreatePrint() Implements IBillPrint.CreatePrint
        Try
            ErrorCheck = "1"
            ' The helper may hand back a connection that is already open, so Open is called only
            ' when it is not, which avoids an exception from opening twice.
            Con = Helper.GetConnection

            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ErrorCheck = "2"
            Dim BillReport As New Jalribex4.Jalribex4Retail()
            ErrorCheck = "3"

            ' The same four parameter names are reused below for ssp_GetBillPaymentDetail, so
            ' header, detail and payment data all refer to one bill.
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)
            Dim BNumber As String
            ' Series and number are joined as text, for example series "A" with number 345 gives
            ' "A345". This becomes part of the invoice cell.
            BNumber = Print_TransactionSeries & Print_TransactionNumber
            Dim xmlBillHeaderFooterandInfo As String
            xmlBillHeaderFooterandInfo = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, DataType.Print)
            ErrorCheck = "4"
            Dim xmlBillHeaderFooterandInfoDoc As XmlDocument

            ErrorCheck = "5"
            Dim xmlBillDetail As String
            xmlBillDetail = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, DataType.Print)
            Dim xmlBillDetailDoc As XmlDocument
            ' The helper returns either the XML or an error text. The presence of the BillInfo tag
            ' decides which, and error text is rethrown with the procedure name appended. Setting
            ' XmlResolver to Nothing stops the parser from fetching external entities or DTDs.
            If xmlBillHeaderFooterandInfo.Contains("<BillInfo>") Then
                xmlBillHeaderFooterandInfoDoc = New XmlDocument
                xmlBillHeaderFooterandInfoDoc.XmlResolver = Nothing
                xmlBillHeaderFooterandInfoDoc.LoadXml(xmlBillHeaderFooterandInfo)
            Else
                Throw New ApplicationException(xmlBillHeaderFooterandInfo & " - ssp_BillCopyHeader4Print")
            End If
            ErrorCheck = "6"
            ' The detail XML passes the same BillInfo check. It is also loaded twice, here as a
            ' document for the product nodes and below into a DataSet for binding.
            If xmlBillDetail.Contains("<BillInfo>") Then
                xmlBillDetailDoc = New XmlDocument
                xmlBillDetailDoc.XmlResolver = Nothing
                xmlBillDetailDoc.LoadXml(xmlBillDetail)
            Else
                Throw New ApplicationException(xmlBillDetail & " - ssp_BillCopyDetail4Print")
            End If
            ErrorCheck = "7"
            Dim xmlStoreDetailResult As String
            Dim xmlStoreDetailDoc As XmlDocument
            ' Store details are fetched only for a non-zero store code; for store code zero the
            ' store labels keep the layout's own text.
            If StoreCode <> 0 Then
                ' This follows the same pattern as the bill XML: a result lacking the StoreDetails
                ' tag is treated as an error message and rethrown.
                xmlStoreDetailResult = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If xmlStoreDetailResult.Contains("<StoreDetails>") Then
                    xmlStoreDetailDoc = New XmlDocument
                    xmlStoreDetailDoc.XmlResolver = Nothing
                    xmlStoreDetailDoc.LoadXml(xmlStoreDetailResult)
                Else
                    Throw New ApplicationException(xmlStoreDetailResult & " - ssp_GetStoreDetails4PrintOut")
                End If
            End If


            Dim xmlCustomerDetailResult As String
            Dim xmlCustomerDetailDoc As XmlDocument
            ErrorCheck = "8"

            Dim Nd_billHeader As XmlNode
            Dim Nd_billCustomer As XmlNode = Nothing
            Dim Nd_store As XmlNode

            ErrorCheck = "9"
            ''Customer result
            Dim xmlCustCode As String
            ' When the store code is zero no store document exists and Nd_store stays Nothing, so
            ' the whole store label block below is skipped.
            If xmlStoreDetailDoc IsNot Nothing Then Nd_store = xmlStoreDetailDoc.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ErrorCheck = "10"
            Nd_billHeader = xmlBillHeaderFooterandInfoDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            ' TaxType must be present and numeric. A missing attribute or a non-numeric value
            ' throws, and the error is reported under marker "10".
            Dim Taxtype As Integer = CInt(Nd_billHeader.Attributes("TaxType").Value)
            ErrorCheck = "11"
            ' The customer lookup runs only for a non-blank code that also converts to a non-zero
            ' number. A code such as "0" skips it, while a non-numeric code makes CDbl throw under
            ' marker "11". Because And does not short-circuit, every part of the inner test is
            ' evaluated.
            If Not (Nd_billHeader.Attributes("CustomerCode") Is Nothing OrElse Trim(Nd_billHeader.Attributes("CustomerCode").Value) = "") Then
                xmlCustCode = Nd_billHeader.Attributes("CustomerCode").Value
                If xmlCustCode <> "" And CDbl(xmlCustCode) <> 0 And xmlCustCode IsNot Nothing Then
                    xmlCustomerDetailResult = Helper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", xmlCustCode)
                    If xmlCustomerDetailResult.Contains("<CustomerDetails>") Then

                        xmlCustomerDetailDoc = New XmlDocument
                        xmlCustomerDetailDoc.XmlResolver = Nothing
                        xmlCustomerDetailDoc.LoadXml(xmlCustomerDetailResult)
                    Else
                        Throw New ApplicationException(xmlCustomerDetailResult & " - ssp_GetCustomerDetails4PrintOut")
                    End If
                    Nd_billCustomer = xmlCustomerDetailDoc.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
                End If
            End If
            ErrorCheck = "12"
            ' ReadXml infers tables from the detail XML. Rows of the first table are treated as
            ' line items, and later steps also address that data as the table named Product.
            Dim Sreader As New System.IO.StringReader(xmlBillDetail)
            Dim tds4Sql As New DataSet("Products")
            tds4Sql.ReadXml(Sreader)
            ErrorCheck = "13"

            Dim BillProductsCount As Double = tds4Sql.Tables(0).Rows.Count
            ' With more than three line items, a blank 40-unit label is placed at the top of the
            ' page header and XrTable4 is moved down by the same 40 units. For example, four items
            ' get the spacer, while three keep the layout's original position.
            If BillProductsCount > 3 Then
                Dim rowspace As New XRLabel
                rowspace.Height = 40
                rowspace.Width = 691
                rowspace.Text = ""
                rowspace.Location = New System.Drawing.Point(0, 0)
                BillReport.PageHeader.Controls.Add(rowspace)
                BillReport.XrTable4.Location = New System.Drawing.Point(0, 40)
            End If

            ' Tax types 1 and 2 both label the state column as SGST and type 3 as UTGST. Any other
            ' value leaves the layout's own captions.
            If Taxtype = 1 Then
                BillReport.lblSGST.Text = "SGST %"
                BillReport.TotalVAT.Text = "Total SGST"
            ElseIf Taxtype = 2 Then
                BillReport.lblSGST.Text = "SGST %"
                BillReport.TotalVAT.Text = "Total SGST"
            ElseIf Taxtype = 3 Then
                BillReport.lblSGST.Text = "UTGST %"
                BillReport.TotalVAT.Text = "Total UTGST"
            End If


            Dim SNo As Integer
            Dim RowCount As Integer
            ' Billed items keep their own SNo, and each following non-billed row is renumbered
            ' under it. For example, a billed row with SNo 2 followed by two non-billed rows gives
            ' "2", "2.1", "2.2". The counter restarts at every billed row.
            For Each Row4Sql As DataRow In tds4Sql.Tables(0).Rows
                If CBool(Row4Sql.Item("IsBilledItem")) Then
                    SNo = CType(Row4Sql.Item("SNo"), Integer)
                    RowCount = 0
                Else
                    RowCount = RowCount + 1
                    Row4Sql.Item("SNo") = SNo & "." & RowCount
                End If
            Next

            ErrorCheck = "14"
            Dim Nd_products As XmlNodeList
            Nd_products = xmlBillDetailDoc.DocumentElement.SelectNodes("//BillInfo/Product")
            Dim TAmount As Decimal
            Dim FindAmount As Decimal
            Dim FindQuantity As Integer
            Dim FindDiscount As Double
            Dim FindMRP As Double
            Dim FindPDiscount As Double
            ErrorCheck = "15"
            ''Retrieving Tax amount and Bill Amount from inner xml
            For Each Nd_product As Object In Nd_products
                FindAmount += Val(Nd_product.Attributes("TaxAmount").value)
                TAmount += Val(Nd_product.Attributes("TransactionAmount").value)
                FindQuantity += Val(Nd_product.Attributes("Quantity").value)
                FindPDiscount += Val(Nd_product.Attributes("PDiscountAmt").value)
                FindMRP += Val(Nd_product.Attributes("MRP").value)
                FindDiscount += Val(Nd_product.Attributes("Discount").value)
            Next
            ErrorCheck = "16"
            ErrorCheck = "17"
            Dim OptionGroup As New OptionGroup("OptionGroupDescription = 'Bill'", Con)
            ErrorCheck = "18"
            Dim optionBillFormat As New OptionParameter("ParameterKey = 'BillFormat'", Con)
            ErrorCheck = "19"
            ' Apostrophes in the series are doubled so the name stays inside the quoted filter
            ' text. For example, A'1 becomes 'A''1'.
            Dim NumberSeries As New NumberSeries("SeriesName = '" & Replace(Print_TransactionSeries, "'", "''") & "'", Con)
            ErrorCheck = "20"
            ''Label part starts here
            If Nd_store IsNot Nothing Then
                ' The brand name is preferred. When it is missing or blank, StoreName is used, and
                ' that attribute is then required.
                If Not (Nd_store.Attributes("StoreBrandName") Is Nothing OrElse Trim(Nd_store.Attributes("StoreBrandName").Value) = "") Then
                    BillReport.lblStoreBrandName.Text = Nd_store.Attributes("StoreBrandName").Value
                Else
                    BillReport.lblStoreBrandName.Text = Nd_store.Attributes("StoreName").Value
                End If
                ErrorCheck = "21"
                ErrorCheck = "22"
                ' The address line is built by appending each non-blank part in turn. For example,
                ' Address1 "main road", CityName "pune" and Pincode "411001" give "Main Road, Pune
                ' - 411001". Proper-casing applies to the address parts and city, not to pincode
                ' or phone.
                If Not (Nd_store.Attributes("Address1") Is Nothing OrElse Trim(Nd_store.Attributes("Address1").Value) = "") Then
                    BillReport.LblAddress1.Text = StrConv(Nd_store.Attributes("Address1").Value, VbStrConv.ProperCase) & ", "
                End If
                ErrorCheck = "23"
                If Not (Nd_store.Attributes("Address2") Is Nothing OrElse Trim(Nd_store.Attributes("Address2").Value) = "") Then
                    BillReport.LblAddress1.Text += StrConv(Nd_store.Attributes("Address2").Value, VbStrConv.ProperCase) & ", "
                End If
                ErrorCheck = "24"
                If Not (Nd_store.Attributes("Address3") Is Nothing OrElse Trim(Nd_store.Attributes("Address3").Value) = "") Then
                    BillReport.LblAddress1.Text += StrConv(Nd_store.Attributes("Address3").Value, VbStrConv.ProperCase) & ", "
                End If
                ErrorCheck = "25"
                If Not (Nd_store.Attributes("CityName") Is Nothing OrElse Trim(Nd_store.Attributes("CityName").Value) = "") Then
                    BillReport.LblAddress1.Text += StrConv(Nd_store.Attributes("CityName").Value, VbStrConv.ProperCase)
                End If
                ErrorCheck = "26"
                If Not (Nd_store.Attributes("Pincode") Is Nothing OrElse Trim(Nd_store.Attributes("Pincode").Value) = "") Then
                    BillReport.LblAddress1.Text += " - " & Nd_store.Attributes("Pincode").Value
                End If
                ErrorCheck = "27"
                If Not (Nd_store.Attributes("LandLine") Is Nothing OrElse Trim(Nd_store.Attributes("LandLine").Value) = "") Then
                    BillReport.LblAddress1.Text += ", Phone : " & Nd_store.Attributes("LandLine").Value
                End If
                ErrorCheck = "28"
                ' The GST number is written into the label named for TIN, and the DL number into
                ' LblPMC. Blank values leave the layout text as it was.
                If Not (Nd_store.Attributes("GSTNumber") Is Nothing OrElse Trim(Nd_store.Attributes("GSTNumber").Value) = "") Then
                    BillReport.LblTinVal.Text = Nd_store.Attributes("GSTNumber").Value
                End If
                ErrorCheck = "29"
                ErrorCheck = "30"
                If Not (Nd_store.Attributes("DLNumber") Is Nothing OrElse Trim(Nd_store.Attributes("DLNumber").Value) = "") Then
                    BillReport.LblPMC.Text = Nd_store.Attributes("DLNumber").Value
                End If
            End If
            ''Label part ends here
            ErrorCheck = "31"
            If xmlCustCode <> 0 Then
                ErrorCheck = "32"
                ErrorCheck = "33"
                ErrorCheck = "35"
                ErrorCheck = "38"
            End If
            ErrorCheck = "39"
            If xmlCustCode <> 0 Then
                ErrorCheck = "40"
            End If
            ErrorCheck = "41"

            ' This is a format string used for the monetary column bindings below.
            Dim Precision4Reports As String = Helper.GetPrecision4Reports
            ErrorCheck = "42"
            ' The invoice cell shows the store code in brackets before the bill number. For
            ' example, store 12 and bill "A345" give "(12)A345". The date is printed as
            ' day/month/four-digit year.
            BillReport.cellInvoiceNo.Text = "(" & Print_StoreCode & ")" & BNumber
            BillReport.cellDate.Text = Format(Print_TransactionDate, "dd/MM/yyyy")

            ErrorCheck = "43"


            ErrorCheck = "44"
            ' A non-zero product discount amount replaces the Discount value. The "%" sign is then
            ' stripped from tax and discount, so "9%" prints as "9", and product names are
            ' proper-cased. These values are changed on the DataSet rows themselves, so the bound
            ' cells show the altered values.
            For Each row As DataRow In tds4Sql.Tables(0).Rows
                If row("PDiscountAmt") <> 0 Then
                    row("Discount") = row("PDiscountAmt")
                End If
                row("LocalSalesTax") = row("LocalSalesTax").Replace("%", "")
                row("Discount") = row("Discount").Replace("%", "")
                row("ProductName") = StrConv(row("ProductName"), VbStrConv.ProperCase)
            Next

            ErrorCheck = "45"


            ErrorCheck = "46"

            ErrorCheck = "10"


            ' CombineDesc joins the product name, a line break, the article followed by " - ", and
            ' the size, with blank article or size left out. For example, "Shirt", "A1" and "M"
            ' give "Shirt", then "A1 - M" on the next line.
            Dim CombineDesc As DataColumn = New DataColumn("CombineDesc", System.Type.GetType("System.String"))
            tds4Sql.Tables("Product").Columns.Add(CombineDesc)
            For Each Row As DataRow In tds4Sql.Tables("Product").Rows
                Dim str As New StringBuilder
                str.Append(Row.Item("ProductName") & vbCrLf)
                If Row.Item("Article") <> "" Then str.Append(Row.Item("Article") & " - ")
                If Row.Item("Size") <> "" Then str.Append(Row.Item("Size"))
                Row.Item("CombineDesc") = str.ToString

            Next

            ' The detail band repeats once per Product row. The bindings below use
            ' "Product."-prefixed paths against the same DataSet, so they follow that member.
            BillReport.DataSource = tds4Sql
            BillReport.DataMember = "Product"

            ErrorCheck = "47"
            BillReport.cellUPC.DataBindings.Add("Text", tds4Sql, "Product.EANCode")
            BillReport.cellHSN.DataBindings.Add("Text", tds4Sql, "Product.HSNCode")
            BillReport.CellDesc.DataBindings.Add("Text", tds4Sql, "Product.CombineDesc")
            BillReport.CellQty.DataBindings.Add("Text", tds4Sql, "Product.Quantity")
            BillReport.CellMRP.DataBindings.Add("Text", tds4Sql, "Product.MRP")
            ' Only discount, gross amount, both tax values and the line amount get the precision
            ' format. Code, HSN, description, quantity and MRP print as stored.
            BillReport.CellDisc.DataBindings.Add("Text", tds4Sql, "Product.Discount", Precision4Reports)
            BillReport.CellPrice.DataBindings.Add("Text", tds4Sql, "Product.GrossAmount", Precision4Reports)
            BillReport.CellCGST.DataBindings.Add("Text", tds4Sql, "Product.CSTValue", Precision4Reports)
            BillReport.CellSGST.DataBindings.Add("Text", tds4Sql, "Product.LSTValue", Precision4Reports)
            BillReport.CellAmount.DataBindings.Add("Text", tds4Sql, "Product.TransactionAmount", Precision4Reports)
            ErrorCheck = "48"
            Dim ApplnDisc As Double = 0
            ErrorCheck = "49"
            Dim numSalesman() As String
            ' SalesManDetails is split on ":" and the second part is taken as the name. For
            ' example, "7:ABC" gives "ABC". A value without a colon has no second part, and the
            ' fallback below then throws.
            If Not (Nd_billHeader.Attributes("SalesManDetails") Is Nothing OrElse Trim(Nd_billHeader.Attributes("SalesManDetails").Value) = "") Then
                numSalesman = Nd_billHeader.Attributes("SalesManDetails").Value.Split(":")
            End If
            ErrorCheck = "49.1"

            ' An explicit SalesmanName takes precedence. The split details are used only when the
            ' name attribute is missing or blank.
            If Not (Nd_billHeader.Attributes("SalesmanName") Is Nothing OrElse Trim(Nd_billHeader.Attributes("SalesmanName").Value) = "") Then
                BillReport.CellServedVal.Text = Nd_billHeader.Attributes("SalesmanName").Value
            ElseIf Not (Nd_billHeader.Attributes("SalesManDetails") Is Nothing OrElse Trim(Nd_billHeader.Attributes("SalesManDetails").Value) = "") Then
                BillReport.CellServedVal.Text = numSalesman(1)

            End If

            ErrorCheck = "50"
            If Not (Nd_billHeader.Attributes("UserName") Is Nothing OrElse Trim(Nd_billHeader.Attributes("UserName").Value) = "") Then

                BillReport.CellCasNameVal.Text = Nd_billHeader.Attributes("UserName").Value
            End If
            ErrorCheck = "51"
            If Not (Nd_billHeader.Attributes("CustomerName") Is Nothing OrElse Trim(Nd_billHeader.Attributes("CustomerName").Value) = "") Then
                BillReport.CellNameVal.Text = Nd_billHeader.Attributes("CustomerName").Value
            End If
            ErrorCheck = "52"
            If Not (Nd_billHeader.Attributes("CustomerCode") Is Nothing OrElse Trim(Nd_billHeader.Attributes("CustomerCode").Value) = "") Then
                BillReport.CellcustIDVal.Text = Nd_billHeader.Attributes("CustomerCode").Value
            End If
            ErrorCheck = "53"
            If Not (Nd_billHeader.Attributes("CAMobile") Is Nothing OrElse Trim(Nd_billHeader.Attributes("CAMobile").Value) = "") Then
                BillReport.CellContactVal.Text = Nd_billHeader.Attributes("CAMobile").Value
            End If

            ErrorCheck = "54"
            ' Both discount attributes are added together and printed with two decimals. For
            ' example, 10 and 2.5 give "12.50". A missing attribute counts as nothing, but a
            ' non-numeric one makes CDbl throw.
            If Not (Nd_billHeader.Attributes("DiscountAmount") Is Nothing OrElse Trim(Nd_billHeader.Attributes("DiscountAmount").Value) = "") Then
                ApplnDisc += CDbl(Nd_billHeader.Attributes("DiscountAmount").Value)
            End If
            ErrorCheck = "55"
            If Not (Nd_billHeader.Attributes("OtherDiscountAmount") Is Nothing OrElse Trim(Nd_billHeader.Attributes("OtherDiscountAmount").Value) = "") Then
                ApplnDisc += CDbl(Nd_billHeader.Attributes("OtherDiscountAmount").Value)
            End If
            ErrorCheck = "55.1"
            BillReport.CellTotDisc.Text = String.Format("{0:F2}", ApplnDisc)

            ErrorCheck = "SGST"
            ' SGST and UTGST share one total cell. Tax types 1 and 2 take the SGST value and type
            ' 3 takes the UTGST value, so only the attribute matching the tax type is shown.
            If Not (Nd_billHeader.Attributes("SGST") Is Nothing OrElse Trim(Nd_billHeader.Attributes("SGST").Value) = "") Then
                If Taxtype = 1 Or Taxtype = 2 Then
                BillReport.CellTotalSGST.Text = Nd_billHeader.Attributes("SGST").Value
                End If
            End If
            ErrorCheck = "UTGST"
            If Not (Nd_billHeader.Attributes("UTGST") Is Nothing OrElse Trim(Nd_billHeader.Attributes("UTGST").Value) = "") Then
                If Taxtype = 3 Then
                BillReport.CellTotalSGST.Text = Nd_billHeader.Attributes("UTGST").Value
                End If
            End If
            ErrorCheck = "CGST "
            If Not (Nd_billHeader.Attributes("CGST") Is Nothing OrElse Trim(Nd_billHeader.Attributes("CGST").Value) = "") Then
                BillReport.cellTotCGST.Text = Nd_billHeader.Attributes("CGST").Value
            End If
            ErrorCheck = "56"
            If Not (Nd_billHeader.Attributes("BillAmount") Is Nothing OrElse Trim(Nd_billHeader.Attributes("BillAmount").Value) = "") Then
                BillReport.CellTotAmt.Text = Nd_billHeader.Attributes("BillAmount").Value
            End If
            ErrorCheck = "57"

            ' The Using block disposes the table, command and adapter. The local Cmd hides the
            ' class field of the same name, so the field is not touched here.
            Using dtBillPayment As New DataTable
                Using Cmd As DbCommand = Con.CreateCommand
                    With Cmd
                        Using da As DbDataAdapter = Helper.GetDataAdapter
                            .CommandText = "ssp_GetBillPaymentDetail"
                            .CommandType = CommandType.StoredProcedure
                            .Parameters.Add(Factory.CreateParameter(Con, "BDate", Print_TransactionDate))
                            .Parameters.Add(Factory.CreateParameter(Con, "BSeries", Print_TransactionSeries))
                            .Parameters.Add(Factory.CreateParameter(Con, "BNumber", Print_TransactionNumber))
                            .Parameters.Add(Factory.CreateParameter(Con, "SCode", Print_StoreCode))
                            da.SelectCommand = Cmd
                            da.Fill(dtBillPayment)
                        End Using
                    End With
                End Using
                ErrorCheck = "58"
                Dim dtBillRowCount As Integer = dtBillPayment.Rows.Count
                ErrorCheck = "59"
                Dim dtPayment As New DataTable
                ErrorCheck = "60"
                dtPayment.Columns.Add(New DataColumn("PaymentMode", System.Type.GetType("System.String")))
                dtPayment.Columns.Add(New DataColumn("ModeType", System.Type.GetType("System.String")))
                dtPayment.Columns.Add(New DataColumn("Amount", System.Type.GetType("System.Decimal")))
                ErrorCheck = "61"
                ' A single payment is written into the layout's own table row at index 2, the
                ' third row.
                If dtBillRowCount = 1 Then
                    For i As Integer = 0 To dtBillPayment.Rows.Count - 1
                        BillReport.TableDes.Rows(i + 2).Cells(0).Text = dtBillPayment.Rows(i)("PaymentMode")
                        BillReport.TableDes.Rows(i + 2).Cells(1).Text = dtBillPayment.Rows(i)("ModeType")
                        BillReport.TableDes.Rows(i + 2).Cells(2).Text = String.Format("{0:F2}", dtBillPayment.Rows(i)("Amount"))
                    Next
                End If
                ErrorCheck = "62"
                ' For n payments, n-1 rows are appended to the table, and then payments 0 to n-1
                ' are written into table rows 2 to n+1. For example, three payments add two rows
                ' and fill rows 2, 3 and 4. This relies on the layout table already holding at
                ' least three rows. With no payments, nothing is written.
                If dtBillRowCount > 1 Then
                    Dim PaymentRowCount As Integer = dtBillRowCount - 1
                    ErrorCheck = "62.1"
                    For i As Integer = 0 To PaymentRowCount - 1
                        ErrorCheck = "62.2"
                        Dim toAdd As DataRow = dtPayment.NewRow
                        toAdd("PaymentMode") = dtBillPayment.Rows(i)("PaymentMode")
                        toAdd("ModeType") = dtBillPayment.Rows(i)("ModeType")
                        toAdd("Amount") = dtBillPayment.Rows(i)("Amount")
                        dtPayment.Rows.Add(toAdd)
                    Next
                    dtPayment.AcceptChanges()
                    ErrorCheck = "62.3"
                    For i As Integer = 0 To PaymentRowCount - 1
                        Dim rowPayment As DataRow = dtPayment.Rows(i)
                        ' Each appended row gets three borderless Tahoma cells. Any text set here
                        ' is replaced for every row that the final loop reaches.
                        Dim PaymentRow As New XRTableRow
                        PaymentRow.Height = 10
                        PaymentRow.Width = 690
                        Dim PaymentCell As New XRTableCell
                        PaymentCell.Text = rowPayment("PaymentMode")
                        PaymentCell.TextAlignment = TextAlignment.MiddleCenter
                        PaymentCell.Height = 10
                        PaymentCell.Width = 100
                        PaymentCell.Left = 0
                        PaymentCell.Font = New Font("Tahoma", 8.25)
                        PaymentCell.Borders = BorderSide.None

                        PaymentRow.Cells.Add(PaymentCell)

                        ErrorCheck = "62.4"
                        PaymentCell = New XRTableCell
                        PaymentCell.Text = Format(rowPayment("ModeType"), PrecisionText)
                        PaymentCell.Font = New Font("Tahoma", 8.25)
                        PaymentCell.TextAlignment = TextAlignment.MiddleCenter
                        PaymentCell.Borders = BorderSide.None
                        PaymentRow.Cells.Add(PaymentCell)

                        ErrorCheck = "62.5"
                        PaymentCell = New XRTableCell
                        PaymentCell.Text = rowPayment("Amount")
                        PaymentCell.TextAlignment = TextAlignment.MiddleRight
                        PaymentCell.Font = New Font("Tahoma", 8.25)
                        PaymentCell.Borders = BorderSide.None

                        PaymentRow.Cells.Add(PaymentCell)

                        ErrorCheck = "62.8"
                        BillReport.TableDes.Rows.Add(PaymentRow)
                    Next
                    ' This overwrites the cells with the stored-procedure values, with amounts
                    ' printed to two decimals, so the final text comes from dtBillPayment rather
                    ' than from the copies made above.
                    For i As Integer = 0 To dtBillPayment.Rows.Count - 1
                        BillReport.TableDes.Rows(i + 2).Cells(0).Text = dtBillPayment.Rows(i)("PaymentMode")
                        BillReport.TableDes.Rows(i + 2).Cells(1).Text = dtBillPayment.Rows(i)("ModeType")
                        BillReport.TableDes.Rows(i + 2).Cells(2).Text = String.Format("{0:F2}", dtBillPayment.Rows(i)("Amount"))

                    Next
                    ErrorCheck = "62.9"
                End If
                ErrorCheck = "63"
            End Using
            ' BalancePaid is shown as the change due when present. Otherwise the label keeps the
            ' layout's text.
            If Not (Nd_billHeader.Attributes("BalancePaid") Is Nothing OrElse Trim(Nd_billHeader.Attributes("BalancePaid").Value) = "") Then
                BillReport.LblChangeDue.Text = Nd_billHeader.Attributes("BalancePaid").Value
            End If

            ErrorCheck = "64"

            ' An optional per-store terms file is loaded from the Footer folder, for example
            ' "12.rtf" for store 12. This needs HttpContext.Current, so it works only during a web
            ' request. When the file is absent, the layout's own terms text remains.
            If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/Footer/" & Print_StoreCode & ".rtf")) Then
                BillReport.LblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Footer/" & Print_StoreCode & ".rtf"))
            End If
            ErrorCheck = "65"
            ErrorCheck = "66"
            ' The report is returned built but not printed or exported; the caller decides what to
            ' do with it.
            Return BillReport

        Catch ex As Exception
            ' Only the message of the original exception is carried over, together with the last
            ' step marker. For example, the message reads "Error At : 13     Error : ..." with
            ' five spaces before "Error".
            Throw New ApplicationException("Error At : " & ErrorCheck & "     Error : " & ex.Message)
        Finally
            ' This runs after the Return as well, so the connection is closed on success as well
            ' as on failure.
            If Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
    End Function
End Class
