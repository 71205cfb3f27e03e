<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'''<summary>Each test runs against a fresh database in SQL Server's stand-in, on the port of the library's default setting.</summary>
Public MustInherit Class StandInTest
    Implements IDisposable

    Private ReadOnly server As New SqlServer.SqlServerStandIn(1433, IO.Path.Combine(AppContext.BaseDirectory, "Boutique.sql"))

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Dispose()
        System.Data.SqlClient.SqlConnection.ClearAllPools()
    End Sub

    '''<summary>The values of one column, row by row (Nothing for NULL).</summary>
    Protected Shared Function Column(table As DataTable, name As String) As Object()
        Return table.Rows.Cast(Of DataRow)().Select(Function(row) If(row.IsNull(name), Nothing, row(name))).ToArray()
    End Function
End Class
