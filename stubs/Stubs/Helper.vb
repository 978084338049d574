' Stand-in for the host's data helper library (not here): a working replacement over PostgreSQL
' through Npgsql. The connection string is the one setting FENNOREN_SHOP_DB (see README.md).
Imports System.Data.Common
Imports Fennoren.Shopaid
Imports Npgsql

Namespace Fennoren.Web.Help

    Public Class Helper

        ''' <summary>The shop database's connection string: FENNOREN_SHOP_DB, else the database on this machine.</summary>
        Private Shared ReadOnly Property ConnectionString As String
            Get
                Dim Setting As String = Environment.GetEnvironmentVariable("FENNOREN_SHOP_DB")
                If String.IsNullOrEmpty(Setting) Then Setting = "Host=localhost;Database=fennoren_shop;Username=fennoren;Password=fennoren"
                Return Setting
            End Get
        End Property

        ''' <summary>A new, closed connection to the shop database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConnectionString)
        End Function

        ''' <summary>
        ''' Runs the stored procedure with its one value on a connection of its own and returns the
        ''' text it gives. A procedure that reports no data found (an unknown supplier) ends in
        ''' SupplierNotFoundException.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Using Con As NpgsqlConnection = CType(GetConnection(), NpgsqlConnection)
                Con.Open()
                Using Cmd As New NpgsqlCommand("SELECT " & procedureName & "(@value)", Con)
                    Cmd.Parameters.AddWithValue("value", value)
                    Try
                        Return CStr(Cmd.ExecuteScalar())
                    Catch ex As PostgresException When ex.SqlState = "P0002"
                        Throw New SupplierNotFoundException(ex.MessageText)
                    End Try
                End Using
            End Using
        End Function

        ''' <summary>The pattern for VB Format from the store's number of decimals: "0.00" for 2.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Object) As String
            If CInt(precision) <= 0 Then Return "0"
            Return "0." & New String("0"c, CInt(precision))
        End Function

        ''' <summary>The binding format string from the store's number of decimals: "{0:0.00}" for 2.</summary>
        Public Shared Function GetStorePrecision4Reports(ByVal precision As Object) As String
            Return "{0:" & GetPrecision4FormatFnc(precision) & "}"
        End Function

    End Class

End Namespace
