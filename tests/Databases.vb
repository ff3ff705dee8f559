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

    ''' <summary>
    ''' A new empty database of its own, for a test that writes to it; returns its name.
    ''' </summary>
    Public Function NewDatabase() As String
        Static intCount As Integer
        intCount += 1
        Database.Create(Path.Combine(DataFolder, "R" & intCount & ".db"), "sqlserver.sql")
        Return "R" & intCount
    End Function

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

''' <summary>
''' An empty database K1 for the Oracle stand-in in its own temporary folder, and the one
''' account, set in the environment the stand-in reads.
''' </summary>
Public Class OracleFixture
    Implements IDisposable

    Public Const cUSER As String = "K1", cPASSWORD As String = "report"
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(DataFolder)
        Database.Create(Path.Combine(DataFolder, "K1.db"), "oracle.sql")
        Environment.SetEnvironmentVariable("ORACLE_DATA_DIR", DataFolder)
        Environment.SetEnvironmentVariable("ORACLE_USER", cUSER)
        Environment.SetEnvironmentVariable("ORACLE_PASSWORD", cPASSWORD)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(DataFolder, True)
    End Sub
End Class

''' <summary>
''' Two imported databases with their import rows, and two MetadataProfile types (plus one type of
''' another table) with profiles and EDOCs, written with the program's own names for the database.
''' </summary>
Public Module ReportData
    Public Sub Seed(ByVal strFile As String, ByVal objDB As clsDatabaseBase)
        Database.Run(strFile, "INSERT INTO i_Database (Name) VALUES ('ALPHA'), ('BETA'), (NULL)")
        Database.Run(strFile, "INSERT INTO i_Box (ID) VALUES (1), (2), (3)")
        For Each objRows In {({"i_FileFolder", 3, 1}), ({"i_DocumentProfile", 2, 0}), ({"i_Attachment", 1, 2}), ({"i_Version", 4, 2})}
            For i As Integer = 1 To CInt(objRows(1)) + CInt(objRows(2))
                Database.Run(strFile, "INSERT INTO " & CStr(objRows(0)) & " (ID, RecFindDatabase) VALUES (@p0, @p1)", i, If(i <= CInt(objRows(1)), "ALPHA", "BETA"))
            Next
        Next
        Dim t As clsSystemTableBase = objDB.SystemTable, f As clsSystemFieldBase = objDB.SystemField
        Database.Run(strFile, "INSERT INTO " & objDB.SQLWord(t.cTABLE) & " (ID, " & f.cDATABASENAME & ") VALUES (1, @p0), (2, 'Box')", t.cMETADATAPROFILE)
        Database.Run(strFile, "INSERT INTO " & objDB.SQLWord(t.cTYPE) & " (ID, ExternalID, TableID) VALUES (10, 'Letters', 1), (11, 'Contracts', 1), (12, 'Cartons', 2)")
        Database.Run(strFile, "INSERT INTO " & t.cMETADATAPROFILE & " (ID, TypeID) VALUES (100, 10), (101, 10), (102, 11)")
        Database.Run(strFile, "INSERT INTO EDOC (ID, " & f.cMETADATAPROFILEID & ", " & objDB.SQLWord(f.cSIZE) & ", VersionNumber) VALUES " &
                              "(1000, 100, 50, 1), (1001, 100, 70, 2), (1002, 101, 0, 1), (1003, 102, 20, 1)")
    End Sub

    Public Function Expected() As String
        Return String.Join(vbCrLf, {
            "Record Counts from Recfind2K1 Import tables:", "",
            "All RecFind Databases", vbTab & "Box Profiles: 3", "",
            "ALPHA", vbTab & "File Folders: 3", vbTab & "Document Profiles: 2", vbTab & "Versioned Attachments: 1", vbTab & "Total Attachments: 4", "",
            "BETA", vbTab & "File Folders: 1", vbTab & "Document Profiles: 0", vbTab & "Versioned Attachments: 2", vbTab & "Total Attachments: 2", "",
            "",
            "Record Counts from TORMEVEL tables:", "",
            vbTab & "Contracts record count: 1", vbTab & "Contracts Versioned Attachment count: 1", vbTab & "Contracts Total Attachment count: 1", "",
            vbTab & "Letters record count: 2", vbTab & "Letters Versioned Attachment count: 1", vbTab & "Letters Total Attachment count: 2", "", ""})
    End Function
End Module
