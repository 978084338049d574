' The example host (the real host program is not here): it does the host's part of the print job
' and no more. It creates the plug-in as its IPOPrint, sets the order, calls CreatePrint and writes
' the report it gets back as text.
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces

Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: PrintPO.exe <store code> <order date yyyy-MM-dd> <order number> <series> [pending]")
            Return 2
        End If
        Try
            Dim Plugin As IPOPrint = New Fennoren.PO.Transaction.Belvatra()
            Plugin.StoreCode = CInt(args(0))
            Plugin.TransactionDate = CDate(args(1))
            Plugin.TransactionNumber = CInt(args(2))
            Plugin.TransactionSeries = args(3)
            Plugin.IsPending = args.Length > 4 AndAlso args(4) = "pending"
            Dim Report As XtraReport = CType(Plugin.CreatePrint(), XtraReport)
            Dim BoundCells As New List(Of XRControl)
            For Each Band As Band In Report.Bands
                WriteControl(Band, "", BoundCells)
            Next
            For Each Detail As DetailReportBand In Report.Bands.OfType(Of DetailReportBand)()
                If Detail.DataSource Is Nothing Then Continue For
                Console.WriteLine("Rows of " & Detail.DataMember & ":")
                For Each Row As DataRow In CType(Detail.DataSource, DataSet).Tables(Detail.DataMember).Rows
                    Console.WriteLine("  " & String.Join(" | ", BoundCells.Select(Function(Cell) CellValue(Cell.DataBindings(0), Row))))
                Next
            Next
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>Writes the control's name and text, then what it holds, and collects the bound cells.</summary>
    Private Sub WriteControl(ByVal control As XRControl, ByVal indent As String, ByVal boundCells As List(Of XRControl))
        Console.WriteLine(indent & If(control.Name, "(" & control.GetType().Name & ")") & ": " & control.Text)
        If control.DataBindings.Count > 0 Then boundCells.Add(control)
        Dim Children As New List(Of XRControl)(control.Controls)
        If TypeOf control Is DetailReportBand Then Children.AddRange(CType(control, DetailReportBand).Bands)
        If TypeOf control Is XRTable Then Children.AddRange(CType(control, XRTable).Rows)
        If TypeOf control Is XRTableRow Then Children.AddRange(CType(control, XRTableRow).Cells)
        For Each Child As XRControl In Children
            WriteControl(Child, indent & "  ", boundCells)
        Next
    End Sub

    ''' <summary>The row's value of the column the binding path names last, in the binding's format.</summary>
    Private Function CellValue(ByVal binding As XRBinding, ByVal row As DataRow) As String
        Dim Value As Object = row(binding.DataMember.Split("."c).Last())
        If String.IsNullOrEmpty(binding.FormatString) Then Return Value.ToString()
        Return String.Format(binding.FormatString, Value)
    End Function

End Module
