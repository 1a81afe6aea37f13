''' <summary>
''' Starts the SQL Server stand-in on the port that App.config names, with a new SQLite file.
''' </summary>
Public Class ServerFixture
    Implements IDisposable

    ''' <summary>
    ''' A new file with a GUID name per fixture, so a test run never finds tables left by an earlier
    ''' run; CREATE TABLE poli would fail on an existing file.
    ''' </summary>
    Public ReadOnly File As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
    Private ReadOnly listener As Net.Sockets.TcpListener

    Public Sub New()
        Dim config As String = Configuration.ConfigurationManager.ConnectionStrings("PUSKESMAS.My.MySettings.puskesmasConnectionString").ConnectionString
        ' Expects the configured Data Source as host,port; without a comma, index 1 throws and the
        ' fixture fails.
        Dim port As Integer = Integer.Parse(New SqlClient.SqlConnectionStringBuilder(config).DataSource.Split(","c)(1))
        listener = Global.SqlServer.SqlServer.Start(port, File)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping the listener ends the accept loop; connections already being served are not
        ' closed here.
        listener.Stop()
    End Sub
End Class

''' <summary>
''' With IClassFixture, one server and one database file serve every test in this class, so each
''' test creates a different table (poli, obat, pasien).
''' </summary>
Public Class DatabaseTests
    Implements IClassFixture(Of ServerFixture)

    Private ReadOnly server As ServerFixture

    ''' <summary>
    ''' A data class of the caller, as the program's own data classes inherit connnection.
    ''' </summary>
    Private Class Data
        Inherits connnection
    End Class

    Public Sub New(ByVal server As ServerFixture)
        Me.server = server
    End Sub

    <Fact>
    Public Sub NonQueryRunsStatementsOnTheDatabase()
        Dim data As New Data()
        Assert.True(data.nonQuery("CREATE TABLE poli (kd_poli VARCHAR(10) PRIMARY KEY, nm_poli VARCHAR(50))"))
        Assert.True(data.nonQuery("INSERT INTO poli VALUES ('P01', 'Umum')"))
        Assert.True(data.nonQuery("INSERT INTO poli VALUES ('P02', 'Gigi')"))
        Using db As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & server.File)
            db.Open()
            Dim names As New List(Of String)
            Using reader = New Mono.Data.Sqlite.SqliteCommand("SELECT nm_poli FROM poli ORDER BY kd_poli", db).ExecuteReader()
                Do While reader.Read()
                    names.Add(reader.GetString(0))
                Loop
            End Using
            Assert.Equal({"Umum", "Gigi"}, names)
        End Using
    End Sub

    <Fact>
    Public Sub FailedStatementAnswersFalseAndDoesNotSpoilTheNextCall()
        Dim data As New Data()
        Assert.False(data.nonQuery("INSERT INTO tidak_ada VALUES (1)"))
        Assert.True(data.nonQuery("CREATE TABLE obat (kd_obat VARCHAR(10))"))
        ' After a failed call and a good one, the shared connection is back to Closed.
        Assert.Equal(ConnectionState.Closed, data.cnn.State)
    End Sub

    <Fact>
    Public Sub NoServerListeningAnswersFalse()
        ' Port 0 lets the system pick a free port; stopping the listener at once leaves nothing
        ' listening there.
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim data As New Data()
        Dim builder As New SqlClient.SqlConnectionStringBuilder(data.cnn.ConnectionString)
        ' One second keeps the failed connection attempt short.
        builder.ConnectTimeout = 1
        builder.DataSource = builder.DataSource.Split(","c)(0) & "," & port
        data.cnn.ConnectionString = builder.ConnectionString
        Assert.False(data.nonQuery("CREATE TABLE pasien (kd_psn VARCHAR(10))"))
    End Sub

End Class
