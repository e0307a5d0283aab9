' A stand-in for SQL Server: listens for TDS on 127.0.0.1 and keeps each catalog that a login
' asks for in a SQLite file of the data folder, made from the program's schema script on first use.
Public Class TdsServer

    Private Shared ReadOnly creating As New Object
    Private ReadOnly dataFolder As String
    Private ReadOnly listener As TcpListener

    Public Sub New(ByVal dataFolder As String, ByVal port As Integer)
        Me.dataFolder = dataFolder
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        Directory.CreateDirectory(dataFolder)
        listener.Start()
        Dim accepting As New Thread(AddressOf Accept) With {.IsBackground = True}
        accepting.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Accept()
        Try
            Do
                Dim session As New TdsSession(listener.AcceptTcpClient(), Me)
                Dim serving As New Thread(AddressOf session.Run) With {.IsBackground = True}
                serving.Start()
            Loop
        Catch ex As SocketException
            ' Stop closed the listener.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ' An in-memory main database with the catalog's file attached as dbo, so that both [dbo].[t]
    ' and a bare t find the catalog's tables.
    Friend Function OpenCatalog(ByVal name As String) As DbConnection
        Dim file = Path.Combine(dataFolder, name & ".sqlite")
        SyncLock creating
            If Not IO.File.Exists(file) Then
                Dim schema = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gestion_stock.sql"))
                Using created = OpenSqlite(file)
                    For Each statement In SplitStatements(schema)
                        Using command = created.CreateCommand()
                            command.CommandText = statement
                            command.ExecuteNonQuery()
                        End Using
                    Next
                End Using
            End If
        End SyncLock
        Dim connection = OpenSqlite(":memory:")
        Using attach = connection.CreateCommand()
            attach.CommandText = "ATTACH DATABASE @file AS dbo"
            AddParameter(attach, "@file", file)
            attach.ExecuteNonQuery()
        End Using
        Return connection
    End Function

    Private Shared Function OpenSqlite(ByVal file As String) As DbConnection
        Dim connection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
        connection.ConnectionString = "Data Source=" & file
        connection.Open()
        Return connection
    End Function

    Friend Shared Sub AddParameter(ByVal command As DbCommand, ByVal name As String, ByVal value As Object)
        Dim parameter = command.CreateParameter()
        parameter.ParameterName = name
        parameter.Value = value
        command.Parameters.Add(parameter)
    End Sub

    ' The statements of a batch: split at each semicolon outside quotes, brackets and comments.
    Friend Shared Function SplitStatements(ByVal text As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0
        Dim i = 0
        While i < text.Length
            Select Case text(i)
                Case "'"c, """"c
                    i = text.IndexOf(text(i), i + 1)
                Case "["c
                    i = text.IndexOf("]"c, i + 1)
                Case "-"c
                    If i + 1 < text.Length AndAlso text(i + 1) = "-"c Then i = text.IndexOf(vbLf, i)
                Case ";"c
                    statements.Add(text.Substring(start, i - start))
                    start = i + 1
            End Select
            If i < 0 Then i = text.Length
            i += 1
        End While
        If start < text.Length Then statements.Add(text.Substring(start))
        statements.RemoveAll(Function(s) s.Trim() = "")
        Return statements
    End Function

End Class
