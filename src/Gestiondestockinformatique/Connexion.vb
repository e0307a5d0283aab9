''' <summary>
''' The data access that Statistiques shares: opensql runs a query on gestion_stock and leaves its
''' rows in dt, the table of that name in ds.
''' </summary>
Module Connexion

    Public ds As New DataSet
    Public dt As DataTable

    Public Sub opensql(ByVal sql As String, ByVal table As String)
        Dim da As New SqlDataAdapter(sql, My.MySettings.Default.gestion_stockConnectionString)
        da.Fill(ds, table)
        dt = ds.Tables(table)
    End Sub

End Module
