' SQL Server's stand-in, written for SolleRio's tests and example: it is not SQL Server.
' Starts the stand-in on 127.0.0.1 with the database made by a T-SQL script, and serves until it is stopped.
' Usage: dotnet run --project stubs/SqlServer -- src/Boutique.sql [port, 1433 by default]
Module Program

    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: SqlServer <schema.sql> [port]")
            Return 2
        End If
        Dim port As Integer = If(args.Length > 1, Integer.Parse(args(1)), 1433)
        Using New SqlServerStandIn(port, args(0))
            Console.WriteLine($"SQL Server's stand-in listening on 127.0.0.1:{port}, database made by {args(0)}")
            Thread.Sleep(Timeout.Infinite)
        End Using
        Return 0
    End Function
End Module
