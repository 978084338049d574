Imports Fennoren.Web.Help
Imports Npgsql

''' <summary>Puts a test's own rows into the shop database, every value as a parameter.</summary>
Module ShopData

    Public ReadOnly OrderDate As New Date(2014, 3, 5)

    Private Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using Con As NpgsqlConnection = CType(Helper.GetConnection(), NpgsqlConnection)
            Con.Open()
            Using Cmd As New NpgsqlCommand(sql, Con)
                For Index As Integer = 0 To values.Length - 1
                    Cmd.Parameters.AddWithValue("p" & Index, values(Index))
                Next
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub AddStore(ByVal code As Integer, ByVal city As Integer, ByVal email As String, ByVal landLine As String, ByVal mobile As String)
        Execute("DELETE FROM stores WHERE store_code = @p0", code)
        Execute("INSERT INTO stores VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13)",
                code, 2, "Belvatra", "12 Hill Road", "Block B", "Koramangala", city, "Bangalore", "560034", email, landLine, mobile, "TIN77", "CST88")
    End Sub

    Public Sub AddSupplier(ByVal code As String)
        Execute("DELETE FROM suppliers WHERE supplier_code = @p0", code)
        Execute("INSERT INTO suppliers VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                code, "Indigo Textiles", "Plot 4", "Phase 2", "Tiruppur", "0421-55", "94430", "SCST1", "STIN2")
    End Sub

    ''' <summary>Order PO/number of the store on OrderDate: lines of quantity 1, 2, 3 at 100.00, net 100, 200, 300,
    ''' the first and last under tax code 5 (VAT 5%), the second under 12 (VAT 12.5%).</summary>
    Public Sub AddOrder(ByVal store As Integer, ByVal number As Integer, ByVal supplier As String)
        Execute("DELETE FROM po_header WHERE store_code = @p0 AND po_series = @p1 AND po_number = @p2", store, "PO", number)
        Execute("INSERT INTO po_header VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", store, "PO", number, OrderDate, False, supplier, 30)
        Dim TaxCodes() As Integer = {5, 12, 5}
        Dim Vats() As Decimal = {5D, 25D, 15D}
        For Line As Integer = 1 To 3
            Execute("INSERT INTO po_line VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17)",
                    store, "PO", number, Line, "Brand" & Line, "89010000000" & Line, "ST-" & Line, "Shirt " & Line, "M", "L", "Blue",
                    100D, Line, 100D * Line, Vats(Line - 1), TaxCodes(Line - 1), If(TaxCodes(Line - 1) = 5, "VAT 5%", "VAT 12.5%"), "Shirts")
        Next
    End Sub

End Module
