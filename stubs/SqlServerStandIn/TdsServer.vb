' Stand-in for SQL Server: listens on 127.0.0.1 and serves each connection on its own thread.

Public Class TdsServer
    Private ReadOnly _listener As TcpListener
    Private ReadOnly _schemaFolder As String
    Private ReadOnly _catalogs As New Dictionary(Of String, SqlCatalog)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>One request runs at a time, and a transaction holds it until it ends.</summary>
    Public ReadOnly Lock As New Object()

    ''' <summary>A server on 127.0.0.1 whose catalogs are made from the files <c>schemaFolder/CATALOG.sql</c>.</summary>
    Public Sub New(port As Integer, schemaFolder As String)
        _listener = New TcpListener(IPAddress.Loopback, port)
        _schemaFolder = schemaFolder
    End Sub

    ''' <summary>Starts listening; connections are served on background threads.</summary>
    Public Sub Start()
        _listener.Start()
        Dim accept As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        accept.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(_listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>The catalog of that name, made on first use; Nothing when it has no schema file.</summary>
    Public Function GetCatalog(name As String) As SqlCatalog
        SyncLock Lock
            If Not _catalogs.ContainsKey(name) Then
                Dim schema As String = Path.Combine(_schemaFolder, name & ".sql")
                If Not File.Exists(schema) Then Return Nothing
                _catalogs(name) = New SqlCatalog(name, schema)
            End If
            Return _catalogs(name)
        End SyncLock
    End Function

    Private Sub AcceptLoop()
        Do
            Dim client As TcpClient = _listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                client.NoDelay = True
                Dim session As New TdsSession(Me, client.GetStream())
                session.Run()
            End Using
        Catch ex As IOException
            ' The client went away.
        End Try
    End Sub
End Class
