' A stand-in for SQL Server, which can't be had here: it serves the database of the
' gestion_stock program from SQLite files, over TDS, on this machine.
Module Program

    ' Arguments: the data folder that keeps the catalogs, then the program's exe, whose
    ' connection setting names the port to listen on.
    Sub Main(ByVal args() As String)
        Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(args(1))
        Dim setting = config.ConnectionStrings.ConnectionStrings("Gestion_de_stock_informatique.My.MySettings.gestion_stockConnectionString")
        Dim dataSource = New SqlClient.SqlConnectionStringBuilder(setting.ConnectionString).DataSource
        Dim server As New TdsServer(args(0), Integer.Parse(dataSource.Split(","c)(1)))
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
