' Builds a printable purchase-order copy for one store. CreatePrint fetches the order header and
' product lines through POPrintHelper, then gets store and supplier details as XML from stored
' procedures. It writes that text into labels of an RPrint4Belvatra report and adds a tax summary
' table grouped by purchase tax code. Callers set the IPOPrint properties first, because
' CreatePrint reads the store code, transaction date, number, series and pending flag from their
' backing fields.
Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports System.Data.Common
''' <summary>
''' Implements IPOPrint, so a caller configures the order through the properties and then gets the
''' finished report from CreatePrint.
''' </summary>
Public Class Belvatra
    Implements IPOPrint
#Region "Variables"
    ''' <summary>
    ''' Backing fields for the IPOPrint properties. They hold whatever the caller set, with no
    ''' validation, so a zero store code or transaction number goes to the queries unchanged.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    Dim Print_IsPending As Boolean
    ''' <summary>
    ''' Holds the connection from Helper.GetConnection while CreatePrint runs; the Finally block
    ''' closes it whether the print succeeds or throws.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
    Dim Adp As DbDataAdapter
#End Region
    ''' <summary>
    ''' CreatePrint loads the order header and lines, the store and supplier details, fills an
    ''' RPrint4Belvatra report and returns it as Object. The connection is opened here and closed in
    ''' Finally.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IPOPrint.CreatePrint
        Dim StoreCodes As String

        Try
            ' The helper may hand back a connection that is already open. Open is called only when
            ' the state is not Open, because opening an open connection raises
            ' InvalidOperationException.
            Con = Fennoren.Web.Help.Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then Con.Open()
            Dim SBAddress As New System.Text.StringBuilder
            Dim PrecisionAmount As String
            Dim StorePrecision4Report As String
            ' The date is rendered once as day, abbreviated month and four-digit year. The same
            ' text is the PODate query parameter and is parsed back with CDate for the date cell,
            ' so both the formatting and the parse follow the current culture's month names.
            Dim sDate As String = Print_TransactionDate.ToString("dd-MMM-yyyy")
            Dim mReport As RPrint4Belvatra = New RPrint4Belvatra
            Dim StoreXml As String
            Dim StoreXmlDoc As System.Xml.XmlDocument
            Dim StoreNode As System.Xml.XmlNode
            ' The header and detail queries both receive this one table; Status carries the
            ' IsPending property value.
            Dim ParamHash As New Hashtable
            ParamHash.Add("PODate", sDate)
            ParamHash.Add("PONumber", Print_TransactionNumber)
            ParamHash.Add("SCode", Print_StoreCode)
            ParamHash.Add("Status", IsPending())
            ParamHash.Add("POSeries", Print_TransactionSeries)
            ' Header and detail come back as XML text built from the same parameter set, so both
            ' describe the same order.
            Dim HdrXml As String = POPrintHelper.GetPOCopyHeader4Print(Con, ParamHash, StoreCodes)
            Dim DetXml As String = POPrintHelper.GetPOCopyDetail4Print(Con, ParamHash, StoreCodes)


            Dim StringReader As New System.IO.StringReader(HdrXml)
            Dim DSPOCopy As New DataSet
            ' Table 0 of the header DataSet is read through Rows(0) for totals, validity and the
            ' supplier code. The header query must therefore return at least one row, or those
            ' reads throw.
            DSPOCopy.ReadXml(StringReader)
            StringReader = New IO.StringReader(DetXml)
            Dim DSPOCopyDetail As New DataSet
            DSPOCopyDetail.ReadXml(StringReader)
            ' Renamed so that Products, the DataMember set on DetailReport, finds this table
            ' whatever name the XML gave it.
            DSPOCopyDetail.Tables(0).TableName = "Products"
            ' Call Store Proc for getting store Details
            StoreXml = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            ' The procedure returns XML on success. Any text without the StoreDetails element is
            ' treated as an error message and thrown with the procedure name appended, which ends
            ' the print before any label is filled.
            If StoreXml.Contains("<StoreDetails>") Then
                StoreXmlDoc = New System.Xml.XmlDocument
                StoreXmlDoc.LoadXml(StoreXml)
            Else
                Throw New ApplicationException(StoreXml & "-ssp_GetStoreDetails4PrintOut")
            End If
            ' Only the first Store element is used. Every attribute below is looked up by name, so
            ' the procedure's XML has to include each one.
            StoreNode = StoreXmlDoc.SelectSingleNode("//StoreDetails/Store")
            ' The store precision is kept in two forms: PrecisionAmount feeds VB Format for header
            ' and tax-table amounts, and StorePrecision4Report is the format string passed to the
            ' price and gross data bindings.
            PrecisionAmount = Fennoren.Web.Help.Helper.GetPrecision4FormatFnc(StoreNode.Attributes("Precision").Value)
            StorePrecision4Report = Fennoren.Web.Help.Helper.GetStorePrecision4Reports(StoreNode.Attributes("Precision").Value)
            If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                mReport.lblbname.Text = StoreNode.Attributes("StoreBrandName").Value
            End If
            ' Joining the three address lines tests whether any of them is non-empty; if all are
            ' blank, the billing and delivery address labels keep their designer text.
            If StoreNode.Attributes("Address1").Value & StoreNode.Attributes("Address2").Value & StoreNode.Attributes("Address3").Value <> "" Then
                mReport.cellbaddress.Text = StoreNode.Attributes("Address1").Value & "," & StoreNode.Attributes("Address2").Value & "," & StoreNode.Attributes("Address3").Value
                If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                    mReport.baddress1.Text = StoreNode.Attributes("StoreBrandName").Value & "."
                End If
                mReport.baddress2.Text = StoreNode.Attributes("Address1").Value & StoreNode.Attributes("Address2").Value
                If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                    mReport.daddress1.Text = StoreNode.Attributes("StoreBrandName").Value & "."
                End If
                mReport.daddress2.Text = StoreNode.Attributes("Address1").Value & ","
            End If
            If StoreNode.Attributes("Address1").Value <> "" Then
                SBAddress.Append(StoreNode.Attributes("Address1").Value)
            End If
            If StoreNode.Attributes("Address2").Value <> "" Then
                SBAddress.Append("," & vbCrLf & StoreNode.Attributes("Address2").Value)
            End If
            If StoreNode.Attributes("Address3").Value <> "" Then
                SBAddress.Append("," & vbCrLf & StoreNode.Attributes("Address3").Value)
            End If
            Dim ContactLine As String
            ' City is compared numerically with 0. A store whose City is 0 skips this whole block:
            ' no contact line, TIN or CST labels, order number, date, total quantity or gross
            ' value. A City value that is not numeric makes the comparison throw.
            If StoreNode.Attributes("City").Value <> 0 Then
                ' Pieces are appended in the order e-mail, Tele, Ph, with a comma before each
                ' piece that follows a non-empty one. With all three set the line reads " e-mail:
                ' E,Tele:L,Ph:M"; with only a mobile number it is "Ph:M".
                ContactLine = ""
                If StoreNode.Attributes("Email").Value <> "" Then
                    ContactLine = ContactLine & " e-mail: " & StoreNode.Attributes("Email").Value
                End If
                If StoreNode.Attributes("LandLine").Value <> "" Then
                    If StoreNode.Attributes("Email").Value <> "" Then
                        ContactLine = ContactLine + ","
                    End If
                    ContactLine = ContactLine & "Tele:" & StoreNode.Attributes("LandLine").Value
                End If
                ' The nested tests reduce to one rule: put a comma before Ph whenever Email or
                ' LandLine is non-empty.
                If StoreNode.Attributes("Mobile").Value <> "" Then
                    If StoreNode.Attributes("Email").Value <> "" And StoreNode.Attributes("LandLine").Value <> "" Then
                        ContactLine = ContactLine + ","
                    Else
                        If StoreNode.Attributes("LandLine").Value <> "" Then
                            ContactLine = ContactLine + ","
                        Else
                            If StoreNode.Attributes("Email").Value <> "" Then
                                ContactLine = ContactLine + ","
                            End If
                        End If
                    End If
                    ContactLine = ContactLine & "Ph:" & StoreNode.Attributes("Mobile").Value
                End If
                ' Overwrites the text set in the address block above. The three address lines are
                ' joined directly, then city name and pincode follow after commas.
                mReport.cellbaddress.Text = StoreNode.Attributes("Address1").Value & StoreNode.Attributes("Address2").Value & StoreNode.Attributes("Address3").Value & "," & StoreNode.Attributes("CityName").Value & "," & StoreNode.Attributes("Pincode").Value
                mReport.cellbaddress1.Text = ContactLine
                mReport.baddress3.Text = StoreNode.Attributes("Address3").Value & "," & StoreNode.Attributes("CityName").Value & "," & StoreNode.Attributes("Pincode").Value & "."
                mReport.bpin.Text = "e_mail:" & StoreNode.Attributes("Email").Value
                mReport.btele.Text = "Tele:" & StoreNode.Attributes("LandLine").Value
                If StoreNode.Attributes("TINNumber").Value <> "" Then
                    mReport.billtin.Text = "TIN No: " & StoreNode.Attributes("TINNumber").Value
                End If

                If StoreNode.Attributes("CSTNumber").Value <> "" Then
                    mReport.billcst.Text = "CST No:" & StoreNode.Attributes("CSTNumber").Value
                End If
                mReport.daddress3.Text = StoreNode.Attributes("Address2").Value & ","
                If StoreNode.Attributes("LandLine").Value <> "" Or StoreNode.Attributes("Mobile").Value <> "" Then
                    ' Written when either number is present, so a missing one leaves an empty
                    ' slot; for example, only a mobile M gives "Tele:,Ph:M".
                    mReport.dtele.Text = "Tele:" & StoreNode.Attributes("LandLine").Value & ",Ph:" & StoreNode.Attributes("Mobile").Value
                End If
                mReport.dpin.Text = StoreNode.Attributes("Address3").Value & "," & StoreNode.Attributes("CityName").Value & "-" & StoreNode.Attributes("Pincode").Value & "."
                If StoreNode.Attributes("CSTNumber").Value <> "" Then
                    mReport.deliverycst.Text = "CST: " & StoreNode.Attributes("CSTNumber").Value
                End If
                If StoreNode.Attributes("TINNumber").Value <> "" Then
                    mReport.deliverytin.Text = "TIN No:" & StoreNode.Attributes("TINNumber").Value
                End If
                If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                    mReport.cellbrandnames.Text = StoreNode.Attributes("StoreBrandName").Value
                End If
                mReport.cellpnumber.Text = Print_TransactionNumber
                ' Parses the text built at the top back into a date so the cell can show a
                ' two-digit year.
                mReport.celldate.Text = Format(CDate(sDate), "dd-MMM-yy")
                ' Val returns 0 for text that does not start with a number, so a non-numeric total
                ' prints as zero instead of failing.
                mReport.celltotalqty.Text = Format(Val(DSPOCopy.Tables(0).Rows(0)("TotalQty")), "")
                mReport.cellgrossvalue.Text = Format(Val(DSPOCopy.Tables(0).Rows(0)("SubTotal")), PrecisionAmount)
            End If
            SBAddress.Remove(0, SBAddress.Length)
            If DSPOCopy.Tables(0).Rows(0)("TransactionValidity") = 1 Then
            End If
            SBAddress.Remove(0, SBAddress.Length)
            If StoreNode.Attributes("TINNumber").Value <> "" Then
                SBAddress.Append("TIN : " & StoreNode.Attributes("TINNumber").Value)
            End If
            If StoreNode.Attributes("TINNumber").Value <> "" Then
                SBAddress.Append(vbCrLf & "CST No : " & StoreNode.Attributes("CSTNumber").Value)
            End If
            SBAddress.Remove(0, SBAddress.Length)

            Dim SupXmlStr As String
            Dim SupXmlDoc As System.Xml.XmlDocument
            Dim SupplierNode As System.Xml.XmlNode
            ' Only a SupplierNotFoundException raised inside this block is swallowed, which leaves
            ' the supplier labels at their designer text. The ApplicationException for a missing
            ' SupplierDetails marker is not caught here and aborts the whole print.
            Try
                ' The supplier is the one named on the first header row.
                SupXmlStr = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", DSPOCopy.Tables(0).Rows(0)("SupplierCode"))
                If SupXmlStr.Contains("<SupplierDetails>") Then
                    SupXmlDoc = New System.Xml.XmlDocument
                    SupXmlDoc.LoadXml(SupXmlStr)
                Else
                    Throw New ApplicationException(SupXmlStr & "-ssp_GetSupplierDetails4PrintOut")
                End If
                SupplierNode = SupXmlDoc.SelectSingleNode("//SupplierDetails/Supplier")
                ' Each supplier label is set only when its value is non-empty. A trailing comma is
                ' added so the lines read as one address block.
                If SupplierNode.Attributes("SupplierName").Value <> String.Empty Then
                    mReport.saddress1.Text = SupplierNode.Attributes("SupplierName").Value & ","
                End If
                If SupplierNode.Attributes("SPAddress1").Value <> String.Empty Then
                    mReport.saddress2.Text = SupplierNode.Attributes("SPAddress1").Value & ","
                End If
                If SupplierNode.Attributes("SPAddress2").Value <> String.Empty Then
                    mReport.saddress3.Text = SupplierNode.Attributes("SPAddress2").Value & ","
                End If
                If SupplierNode.Attributes("SPAddress3").Value <> String.Empty Then
                    mReport.spin.Text = SupplierNode.Attributes("SPAddress3").Value & ","
                End If
                If StoreNode.Attributes("City").Value <> 0 Then
                    SBAddress.Append("," & vbCrLf & LCase(StoreNode.Attributes("CityName").Value))
                End If
                If StoreNode.Attributes("Pincode").Value <> String.Empty Then
                    SBAddress.Append(" " + StoreNode.Attributes("Pincode").Value)
                End If
                ' Like the store telephone line, this is written when either number exists,
                ' leaving an empty slot for the missing one.
                If SupplierNode.Attributes("SPLandLine").Value <> String.Empty Or SupplierNode.Attributes("SPMobile").Value <> String.Empty Then
                    mReport.stele.Text = "Tele:" & SupplierNode.Attributes("SPLandLine").Value & ",Ph:" & SupplierNode.Attributes("SPMobile").Value
                End If
                If SupplierNode.Attributes("TDCSTNumber").Value <> String.Empty Then
                    mReport.supcst.Text = "CST No:" & SupplierNode.Attributes("TDCSTNumber").Value
                End If
                If SupplierNode.Attributes("TDTINNumber").Value <> String.Empty Then
                    mReport.suptin.Text = "TIN No:" & SupplierNode.Attributes("TDTINNumber").Value
                End If
            Catch ex As SupplierNotFoundException
                ' ignore the error and print the POCopy
            End Try
            ' Binding the detail band to the Products table makes it repeat once per product line.
            mReport.DetailReport.DataSource = DSPOCopyDetail
            mReport.DetailReport.DataMember = "Products"
            Dim dtsTax As DataTable = New DataTable("TAX")
            'vat percentage and tax desc combination will be unique so, 
            'the same column can be repeated 3 columns ,so add the columns
            dtsTax.Columns.Add(New DataColumn("PurchaseTaxCode", System.Type.GetType("System.String")))
            dtsTax.Columns.Add(New DataColumn("TaxDescription", System.Type.GetType("System.String")))
            ' NetAmount and Vat are Decimal columns, so the grouped sums below add as numbers
            ' rather than joining as text.
            dtsTax.Columns.Add(New DataColumn("NetAmount", System.Type.GetType("System.Decimal")))
            dtsTax.Columns.Add(New DataColumn("Vat", System.Type.GetType("System.Decimal")))
            Dim IntRowCount, IntRowIndex As Integer
            Dim DRow As DataRow
            Dim MatchingTaxRows As Array
            For IntRowIndex = 0 To DSPOCopyDetail.Tables(0).Rows.Count - 1
                ' Codes are matched by value, so several product lines with the same
                ' PurchaseTaxCode fold into one tax row. For example, lines of 100 + 5 VAT and 200
                ' + 10 VAT under one code give a single row of 300 and 15, and its total cell
                ' shows 315. The code is quoted to match the String column as text.
                MatchingTaxRows = dtsTax.Select("PurchaseTaxCode='" & DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("PurchaseTaxCode") & "'")
                If MatchingTaxRows.Length > 0 Then
                    MatchingTaxRows(0)("TaxDescription") = DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("TaxDescription")
                    ' Val turns the line's text into a Double that is added to the running
                    ' Decimal, so a non-numeric cell adds 0 to the group.
                    MatchingTaxRows(0)("NetAmount") = MatchingTaxRows(0)("NetAmount") + Val(DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("NetAmount"))
                    MatchingTaxRows(0)("Vat") = MatchingTaxRows(0)("Vat") + Val(DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("Vat"))
                Else

                    ' The first line seen for a code starts a new group. Its values are converted
                    ' to Decimal on assignment, so here a non-numeric amount throws instead of
                    ' counting as 0.
                    DRow = dtsTax.NewRow()
                    DRow("PurchaseTaxCode") = DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("PurchaseTaxCode")
                    DRow("TaxDescription") = DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("TaxDescription")
                    DRow("NetAmount") = DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("NetAmount")
                    DRow("Vat") = DSPOCopyDetail.Tables(0).Rows(IntRowIndex)("Vat")
                    dtsTax.Rows.Add(DRow)
                End If
            Next

            ' Marks the grouped rows as unchanged; after this the table is only read.
            dtsTax.AcceptChanges()
            Dim TaxTextFontName As String = "Tahoma"
            Dim TaxTextFontSize As Integer = 8
            Dim TaxCell As DevExpress.XtraReports.UI.XRTableCell
            Dim TaxRow As DevExpress.XtraReports.UI.XRTableRow
            ' This bold font is applied only to the totals row added after the loop; group rows
            ' keep the table's own font.
            Dim FntTax As System.Drawing.Font = New System.Drawing.Font(TaxTextFontName, 8.25!, System.Drawing.FontStyle.Bold)
            ' Builds one report row per tax group, in the order groups were first met among the
            ' product lines. Each row holds the description, net amount, VAT and their sum, with
            ' every amount at the store precision.
            For IntRowIndex = 0 To dtsTax.Rows.Count - 1
                DRow = dtsTax.Rows(IntRowIndex)
                TaxRow = New DevExpress.XtraReports.UI.XRTableRow()
                TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
                TaxCell.Text = DRow("TaxDescription")
                TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
                TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
                TaxRow.Cells.Add(TaxCell)

                TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
                TaxCell.Text = Format(DRow("NetAmount"), PrecisionAmount)
                TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
                TaxRow.Cells.Add(TaxCell)

                TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
                TaxCell.Text = Format(DRow("Vat"), PrecisionAmount)
                TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
                TaxRow.Cells.Add(TaxCell)

                TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
                TaxCell.BorderColor = System.Drawing.Color.Black
                TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                TaxCell.Text = Format((DRow("NetAmount") + DRow("Vat")), PrecisionAmount)
                TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
                TaxRow.Cells.Add(TaxCell)
                mReport.TblTax.Rows.Add(TaxRow)
                For IntRowCount = 0 To DSPOCopyDetail.Tables(0).Rows.Count - 1
                    DSPOCopyDetail.Tables(0).Rows(IntRowCount)("SNo") = IntRowCount + 1
                Next
            Next
            ' The totals row takes SubTotal, TotalVat and TotalAmount from the order header
            ' instead of summing the groups above, so it shows whatever totals the header query
            ' returned.
            TaxRow = New DevExpress.XtraReports.UI.XRTableRow()
            TaxRow.Font = FntTax
            TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
            TaxCell.Text = "Total"
            TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
            TaxRow.Cells.Add(TaxCell)

            TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
            TaxCell.Text = Format(Val(DSPOCopy.Tables(0).Rows(0)("SubTotal")), PrecisionAmount)
            TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
            TaxRow.Cells.Add(TaxCell)

            TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
            TaxCell.Text = Format(Val(DSPOCopy.Tables(0).Rows(0)("TotalVat")), PrecisionAmount)
            TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
            TaxRow.Cells.Add(TaxCell)

            TaxCell = New DevExpress.XtraReports.UI.XRTableCell()
            TaxCell.Text = Format(Val(DSPOCopy.Tables(0).Rows(0)("TotalAmount")), PrecisionAmount)
            TaxCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            TaxCell.Borders = DevExpress.XtraPrinting.BorderSide.None
            TaxRow.Cells.Add(TaxCell)
            mReport.TblTax.Rows.Add(TaxRow)
            ' These bindings feed the product columns to the detail band's cells. Only price and
            ' gross pass StorePrecision4Report; the other fields print as their stored text.
            mReport.cellsno.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.SNo")
            mReport.cellbrand.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.BrandName")
            mReport.cellgean.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.EANCode")
            mReport.cellstyle.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.AlternateProductCodes")
            mReport.cellproduct.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.ProductName")
            mReport.cellgender.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.Gender")
            mReport.cellsize.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.Size")
            mReport.cellcolor.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.Color")
            mReport.cellprice.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.PurchasePrice", StorePrecision4Report)
            mReport.cellqty.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.StockOrdered")
            mReport.cellgross.DataBindings.Add("Text", DSPOCopyDetail, "DeptClass.Dept_Products.NetAmount", StorePrecision4Report)
            ' The report is returned typed as Object to satisfy IPOPrint, so callers must cast it
            ' to reach report members.
            mReport.Visible = True
            Return mReport
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on any exception. The report already holds its data in in-memory
            ' DataSets, so closing here does not change what it renders later.
            If Con IsNot Nothing AndAlso Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
    End Function
#Region "Properties & Constructor"
    ''' <summary>
    ''' Does nothing; every value CreatePrint needs comes from properties set after construction.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property FilePath() As String Implements IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode() As String Implements IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' Chooses the store whose details and precision shape the printout; it is also sent to the
    ''' queries as SCode.
    ''' </summary>
    Public Property StoreCode() As Integer Implements IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    ''' <summary>
    ''' CreatePrint turns this date into day-month-year text before querying.
    ''' </summary>
    Public Property TransactionDate() As Date Implements IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as PONumber and also shown as the text of the order-number cell.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Sent to the queries as POSeries, alongside the transaction number.
    ''' </summary>
    Public Property TransactionSeries() As String Implements IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property
    Public Property Type() As String Implements IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent to the header and detail queries under the Status key.
    ''' </summary>
    Public Property IsPending() As Boolean Implements IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property

    Public Property ImagePath() As String Implements IPOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

#End Region
End Class
