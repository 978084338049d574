Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Xunit

Public Class BelvatraTests

    ''' <summary>Prints order PO/number of the store the way the host does.</summary>
    Private Shared Function Print(ByVal store As Integer, ByVal number As Integer) As RPrint4Belvatra
        Dim Plugin As IPOPrint = New Belvatra()
        Plugin.StoreCode = store
        Plugin.TransactionDate = OrderDate
        Plugin.TransactionNumber = number
        Plugin.TransactionSeries = "PO"
        Plugin.IsPending = False
        Return CType(Plugin.CreatePrint(), RPrint4Belvatra)
    End Function

    ''' <summary>Adds the store, its supplier SUP-store and its order PO/4711, then prints that order.</summary>
    Private Shared Function PrintNewOrder(ByVal store As Integer, ByVal city As Integer, ByVal email As String, ByVal landLine As String, ByVal mobile As String) As RPrint4Belvatra
        AddStore(store, city, email, landLine, mobile)
        AddSupplier("SUP-" & store)
        AddOrder(store, 4711, "SUP-" & store)
        Return Print(store, 4711)
    End Function

    Private Shared Function RowText(ByVal row As XRTableRow) As String
        Return String.Join("|", row.Cells.Select(Function(Cell) Cell.Text))
    End Function

    <Fact>
    Public Sub PrintsThePurchaseOrder()
        Dim Report As RPrint4Belvatra = PrintNewOrder(9101, 5, "po@belvatra.test", "080-1234", "98450")

        Assert.Equal("Belvatra", Report.lblbname.Text)
        Assert.Equal("12 Hill RoadBlock BKoramangala,Bangalore,560034", Report.cellbaddress.Text)
        Assert.Equal({"Belvatra.", "12 Hill RoadBlock B", "Koramangala,Bangalore,560034.", "e_mail:po@belvatra.test", "Tele:080-1234", "TIN No: TIN77", "CST No:CST88"},
                     {Report.baddress1.Text, Report.baddress2.Text, Report.baddress3.Text, Report.bpin.Text, Report.btele.Text, Report.billtin.Text, Report.billcst.Text})
        Assert.Equal({"Belvatra.", "12 Hill Road,", "Block B,", "Koramangala,Bangalore-560034.", "CST: CST88", "TIN No:TIN77"},
                     {Report.daddress1.Text, Report.daddress2.Text, Report.daddress3.Text, Report.dpin.Text, Report.deliverycst.Text, Report.deliverytin.Text})
        Assert.Equal({"Indigo Textiles,", "Plot 4,", "Phase 2,", "Tiruppur,", "Tele:0421-55,Ph:94430", "CST No:SCST1", "TIN No:STIN2"},
                     {Report.saddress1.Text, Report.saddress2.Text, Report.saddress3.Text, Report.spin.Text, Report.stele.Text, Report.supcst.Text, Report.suptin.Text})
        Assert.Equal({"Belvatra", "4711", "05-Mar-14", "6", "600.00"},
                     {Report.cellbrandnames.Text, Report.cellpnumber.Text, Report.celldate.Text, Report.celltotalqty.Text, Report.cellgrossvalue.Text})

        Assert.Equal({"VATDescription|NetValue|Taxes|Gross Value", "VAT 5%|400.00|20.00|420.00", "VAT 12.5%|200.00|25.00|225.00", "Total|600.00|45.00|645.00"},
                     Report.TblTax.Rows.Select(AddressOf RowText).ToArray())
        Assert.True(Report.TblTax.Rows(3).Font.Bold)

        Dim Detail As DataSet = CType(Report.DetailReport.DataSource, DataSet)
        Assert.Equal("Products", Report.DetailReport.DataMember)
        Assert.Equal({1, 2, 3}, Detail.Tables("Products").Rows.Cast(Of DataRow).Select(Function(Row) CInt(Row("SNo"))).ToArray())
        Assert.Equal("Products", Detail.Relations("Dept_Products").ChildTable.TableName)
        Dim Cells() As XRTableCell = {Report.cellsno, Report.cellbrand, Report.cellgean, Report.cellstyle, Report.cellproduct, Report.cellgender,
                                      Report.cellsize, Report.cellcolor, Report.cellprice, Report.cellqty, Report.cellgross}
        Assert.Equal({"SNo", "BrandName", "EANCode", "AlternateProductCodes", "ProductName", "Gender", "Size", "Color", "PurchasePrice", "StockOrdered", "NetAmount"},
                     Cells.Select(Function(Cell) Cell.DataBindings.Single().DataMember.Replace("DeptClass.Dept_Products.", "")).ToArray())
        Assert.Equal("{0:0.00}", Report.cellprice.DataBindings(0).FormatString)
        Assert.Same(Detail, Report.cellgross.DataBindings(0).DataSource)
    End Sub

    <Fact>
    Public Sub UnknownStoreEndsInTheStoreProcedureMessage()
        Dim Thrown = Assert.Throws(Of ApplicationException)(Function() Print(9199, 4712))
        Assert.Equal("Store 9199 not found-ssp_GetStoreDetails4PrintOut", Thrown.Message)
    End Sub

    <Fact>
    Public Sub UnknownSupplierLeavesTheSupplierCellsBlank()
        AddStore(9102, 5, "po@belvatra.test", "080-1234", "98450")
        AddOrder(9102, 4713, "NO-SUCH-SUPPLIER")

        Dim Report As RPrint4Belvatra = Print(9102, 4713)

        Assert.Equal({"", "", "", "", "", "", ""},
                     {Report.saddress1.Text, Report.saddress2.Text, Report.saddress3.Text, Report.spin.Text, Report.stele.Text, Report.supcst.Text, Report.suptin.Text})
        Assert.Equal("4713", Report.cellpnumber.Text)
        Assert.Equal("Total|600.00|45.00|645.00", RowText(Report.TblTax.Rows.Last()))
    End Sub

    ''' <summary>The cells that only a store with City not 0 fills.</summary>
    Private Shared Function CityBlock(ByVal report As RPrint4Belvatra) As String()
        Return {report.cellbaddress1.Text, report.baddress3.Text, report.bpin.Text, report.btele.Text, report.billtin.Text, report.billcst.Text,
                report.daddress3.Text, report.dpin.Text, report.dtele.Text, report.deliverycst.Text, report.deliverytin.Text,
                report.cellbrandnames.Text, report.cellpnumber.Text, report.celldate.Text, report.celltotalqty.Text, report.cellgrossvalue.Text}
    End Function

    <Fact>
    Public Sub CityZeroKeepsTheDesignerTextOfTheCityBlock()
        Dim Report As RPrint4Belvatra = PrintNewOrder(9103, 0, "po@belvatra.test", "080-1234", "98450")
        Dim Designer As New RPrint4Belvatra()

        Assert.Equal("12 Hill Road,Block B,Koramangala", Report.cellbaddress.Text)
        Assert.Equal(CityBlock(Designer), CityBlock(Report))
        Assert.Equal("Indigo Textiles,", Report.saddress1.Text)
    End Sub

    <Theory>
    <InlineData(9104, "po@belvatra.test", "080-1234", "98450", " e-mail: po@belvatra.test,Tele:080-1234,Ph:98450", "Tele:080-1234,Ph:98450")>
    <InlineData(9105, "", "", "98450", "Ph:98450", "Tele:,Ph:98450")>
    Public Sub ContactLineAndTelePhRules(ByVal store As Integer, ByVal email As String, ByVal landLine As String, ByVal mobile As String,
                                         ByVal contactLine As String, ByVal deliveryTele As String)
        Dim Report As RPrint4Belvatra = PrintNewOrder(store, 5, email, landLine, mobile)

        Assert.Equal(contactLine, Report.cellbaddress1.Text)
        Assert.Equal(deliveryTele, Report.dtele.Text)
    End Sub

End Class
