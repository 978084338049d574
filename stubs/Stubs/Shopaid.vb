' Stand-ins for the host program's interface and exception (the host is not here): the members
' that src/Belvatra.vb implements and catches.
Namespace Fennoren.Shopaid.Interfaces

    ''' <summary>A purchase-order print plug-in as the host loads it: set the order, then CreatePrint.</summary>
    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath As String
        Property Mode As String
        Property StoreCode As Integer
        Property TerminalNumber As Integer
        Property TransactionDate As Date
        Property TransactionNumber As Integer
        Property TransactionSeries As String
        Property Type As String
        Property IsPending As Boolean
        Property ImagePath As String
    End Interface

End Namespace

Namespace Fennoren.Shopaid

    ''' <summary>Raised when a supplier code is not in the shop database.</summary>
    Public Class SupplierNotFoundException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
