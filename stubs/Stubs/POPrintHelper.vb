' Stand-in for the host's purchase-order print helper (not here): a working replacement that
' reads one order from the shop database on the open connection it is given and returns it as
' DataSet XML.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO

Namespace Fennoren.Web.Util4POPrint

    Public Class POPrintHelper

        ' The order is picked by the keys SCode, POSeries, PONumber, PODate ("dd-MMM-yyyy") and Status (pending or not).
        Private Const OrderFilter As String = " WHERE h.store_code = @SCode AND h.po_series = @POSeries AND h.po_number = @PONumber" &
            " AND h.po_date = @PODate AND h.pending = @Status"

        ''' <summary>One row: TotalQty, SubTotal, TotalVat, TotalAmount summed over the lines, SupplierCode, TransactionValidity.</summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal storeCodes As String) As String
            Dim Header As DataTable = Query(con, params,
                "SELECT COALESCE(SUM(l.stock_ordered), 0) AS ""TotalQty"", COALESCE(SUM(l.net_amount), 0) AS ""SubTotal""," &
                " COALESCE(SUM(l.vat), 0) AS ""TotalVat"", COALESCE(SUM(l.net_amount + l.vat), 0) AS ""TotalAmount""," &
                " h.supplier_code AS ""SupplierCode"", h.transaction_validity AS ""TransactionValidity""" &
                " FROM po_header h LEFT JOIN po_line l ON l.store_code = h.store_code AND l.po_series = h.po_series" &
                " AND l.po_number = h.po_number" & OrderFilter & " GROUP BY h.supplier_code, h.transaction_validity")
            Dim DSHeader As New DataSet("POCopy")
            DSHeader.Tables.Add(Header)
            Dim Writer As New StringWriter
            DSHeader.WriteXml(Writer)
            Return Writer.ToString()
        End Function

        ''' <summary>
        ''' The order's lines (first table), a table DeptClass of their department classes and the
        ''' relation Dept_Products from DeptClass to the lines, written with the schema.
        ''' </summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal storeCodes As String) As String
            Dim Lines As DataTable = Query(con, params,
                "SELECT 0 AS ""SNo"", l.brand_name AS ""BrandName"", l.ean_code AS ""EANCode""," &
                " l.alternate_product_codes AS ""AlternateProductCodes"", l.product_name AS ""ProductName"", l.gender AS ""Gender""," &
                " l.size AS ""Size"", l.color AS ""Color"", l.purchase_price AS ""PurchasePrice"", l.stock_ordered AS ""StockOrdered""," &
                " l.net_amount AS ""NetAmount"", l.vat AS ""Vat"", l.purchase_tax_code AS ""PurchaseTaxCode""," &
                " l.tax_description AS ""TaxDescription"", l.department_class AS ""DepartmentClass""" &
                " FROM po_header h JOIN po_line l ON l.store_code = h.store_code AND l.po_series = h.po_series" &
                " AND l.po_number = h.po_number" & OrderFilter & " ORDER BY l.line_no")
            Lines.TableName = "POLines"
            Dim DSDetail As New DataSet("POCopyDetail")
            DSDetail.Tables.Add(Lines)
            Dim Classes As DataTable = Lines.DefaultView.ToTable("DeptClass", True, "DepartmentClass")
            DSDetail.Tables.Add(Classes)
            DSDetail.Relations.Add("Dept_Products", Classes.Columns("DepartmentClass"), Lines.Columns("DepartmentClass"))
            Dim Writer As New StringWriter
            DSDetail.WriteXml(Writer, XmlWriteMode.WriteSchema)
            Return Writer.ToString()
        End Function

        Private Shared Function Query(ByVal con As DbConnection, ByVal params As Hashtable, ByVal sql As String) As DataTable
            Using Cmd As DbCommand = con.CreateCommand()
                Cmd.CommandText = sql
                AddParameter(Cmd, "SCode", CInt(params("SCode")))
                AddParameter(Cmd, "POSeries", CStr(params("POSeries")))
                AddParameter(Cmd, "PONumber", CInt(params("PONumber")))
                AddParameter(Cmd, "PODate", Date.ParseExact(CStr(params("PODate")), "dd-MMM-yyyy", CultureInfo.CurrentCulture))
                AddParameter(Cmd, "Status", CBool(params("Status")))
                Dim Result As New DataTable
                Using Reader As DbDataReader = Cmd.ExecuteReader()
                    Result.Load(Reader)
                End Using
                Return Result
            End Using
        End Function

        Private Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
            Dim Param As DbParameter = cmd.CreateParameter()
            Param.ParameterName = name
            Param.Value = value
            cmd.Parameters.Add(Param)
        End Sub

    End Class

End Namespace
