Imports Mono.Data.Sqlite

' The stand-in SQL Server, started on a free port with its own temporary data folder holding an
' empty database K1 made from db/sqlserver.sql; tests put their rows in with Database.Run.
Public Class SqlServerFixture
    Implements IDisposable

    Public Const cUSER As String = "k1", cPASSWORD As String = "report"
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Server As String
    Private ReadOnly m_objProcess As Process

    Public Sub New()
        Directory.CreateDirectory(DataFolder)
        Database.Create(Path.Combine(DataFolder, "K1.db"), "sqlserver.sql")
        m_objProcess = Process.Start(New ProcessStartInfo("mono", String.Format("SqlServer.exe ""{0}"" {1} {2} 0", DataFolder, cUSER, cPASSWORD)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        Server = m_objProcess.StandardOutput.ReadLine().Replace("Listening on ", "")
    End Sub

    Public Function ConnectionString() As String
        Return clsDatabaseBase.GetInstance(clsDatabaseBase.enumDatabaseType.SQLServer, "").CreateConnectionString(Server, "K1", cUSER, cPASSWORD, False)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_objProcess.Kill()
        Directory.Delete(DataFolder, True)
    End Sub
End Class

<CollectionDefinition("SqlServer")>
Public Class SqlServerCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class

Public Module Database
    Public Sub Create(ByVal strFile As String, ByVal strSchema As String)
        If File.Exists(strFile) Then File.Delete(strFile)
        Run(strFile, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strSchema)))
    End Sub

    ''' <summary>
    ''' Runs SQL on a database file; @p0, @p1 ... take the values given.
    ''' </summary>
    Public Sub Run(ByVal strFile As String, ByVal strSQL As String, ParamArray objValues() As Object)
        Using objConnection As New SqliteConnection("Data Source=" & strFile), objCommand As New SqliteCommand(strSQL, objConnection)
            For i As Integer = 0 To objValues.Length - 1
                objCommand.Parameters.AddWithValue("@p" & i, objValues(i))
            Next
            objConnection.Open()
            objCommand.ExecuteNonQuery()
        End Using
    End Sub
End Module
