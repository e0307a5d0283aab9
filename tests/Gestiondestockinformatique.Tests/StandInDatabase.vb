''' <summary>
''' Runs the SQL Server stand-in on a data folder of its own, at a free port that the program's
''' connection setting is pointed at, for the tests that reach gestion_stock.
''' </summary>
Public Class StandInDatabase
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "gestion_stock_tests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As New SqlServerStandIn.TdsServer(folder, 0)

    Public Sub New()
        server.Start()
        Dim settings = Global.Gestion_de_stock_informatique.My.MySettings.Default
        Dim builder As New SqlConnectionStringBuilder(settings.gestion_stockConnectionString)
        builder.DataSource = "127.0.0.1," & server.Port
        settings("gestion_stockConnectionString") = builder.ConnectionString
    End Sub

    ''' <summary>Runs one statement through SqlClient, its values bound as @p0, @p1…</summary>
    Public Shared Sub Run(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqlConnection(Global.Gestion_de_stock_informatique.My.MySettings.Default.gestion_stockConnectionString)
            connection.Open()
            Dim command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                Dim type = If(TypeOf values(i) Is Integer, SqlDbType.Int, If(TypeOf values(i) Is Date, SqlDbType.Date, SqlDbType.VarChar))
                command.Parameters.Add("@p" & i, type).Value = values(i)
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        SqlConnection.ClearAllPools()
        Directory.Delete(folder, True)
    End Sub

End Class

<CollectionDefinition("gestion_stock")>
Public Class GestionStockCollection
    Implements ICollectionFixture(Of StandInDatabase)
End Class
