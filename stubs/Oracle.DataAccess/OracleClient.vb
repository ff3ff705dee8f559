' Stand-in for Oracle.DataAccess.Client, the unmanaged Oracle client, which can't be had here.
' It holds only the members the wizard calls and runs their SQL as given on SQLite files:
' "Data Source=NAME" opens NAME.db in the folder that ORACLE_DATA_DIR names, and the one account
' it takes is ORACLE_USER / ORACLE_PASSWORD from the environment.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Client

    Public Class OracleConnection
        Private m_strConnectionString As String
        Friend Sqlite As SqliteConnection
        ''' <summary>
        ''' Values set by ALTER SESSION, kept for the life of the connection.
        ''' </summary>
        Friend ReadOnly SessionSettings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal strConnectionString As String)
            m_strConnectionString = strConnectionString
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim objParts As New DbConnectionStringBuilder()
            objParts.ConnectionString = m_strConnectionString
            Dim strService As String = Part(objParts, "Data Source")
            Dim strFile As String = Path.Combine(Environment.GetEnvironmentVariable("ORACLE_DATA_DIR") & "", strService & ".db")
            If strService.Length = 0 OrElse Not File.Exists(strFile) Then
                Throw New Exception("ORA-12154: TNS:could not resolve the connect identifier specified")
            End If
            If Not String.Equals(Part(objParts, "user id"), Environment.GetEnvironmentVariable("ORACLE_USER"), StringComparison.OrdinalIgnoreCase) _
               OrElse Part(objParts, "password") <> Environment.GetEnvironmentVariable("ORACLE_PASSWORD") Then
                Throw New Exception("ORA-01017: invalid username/password; logon denied")
            End If
            If Sqlite Is Nothing Then Sqlite = New SqliteConnection("Data Source=" & strFile)
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Not Sqlite Is Nothing Then Sqlite.Close()
        End Sub

        Private Shared Function Part(ByVal objParts As DbConnectionStringBuilder, ByVal strKey As String) As String
            Dim objValue As Object = Nothing
            If objParts.TryGetValue(strKey, objValue) Then Return CStr(objValue)
            Return ""
        End Function
    End Class

    Public Class OracleCommand
        Implements IDisposable

        Private ReadOnly m_strSQL As String
        Friend ReadOnly Connection As OracleConnection
        Public Property CommandTimeout As Integer = 30

        Public Sub New(ByVal strSQL As String, ByVal objConnection As OracleConnection)
            m_strSQL = strSQL
            Connection = objConnection
        End Sub

        Friend Function SqliteCommand() As SqliteCommand
            Dim objCommand As New SqliteCommand(m_strSQL, Connection.Sqlite)
            objCommand.CommandTimeout = CommandTimeout
            Return objCommand
        End Function

        ''' <summary>
        ''' SQLite has no ALTER SESSION, so that one statement is kept as a setting of the connection.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Dim objMatch As Match = Regex.Match(m_strSQL, "^\s*ALTER\s+SESSION\s+SET\s+(\w+)\s*=\s*(\S+)\s*$", RegexOptions.IgnoreCase)
            If objMatch.Success Then
                Connection.SessionSettings(objMatch.Groups(1).Value) = objMatch.Groups(2).Value
                Return 0
            End If
            Return SqliteCommand().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return SqliteCommand().ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OracleDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OracleCommand

        ''' <summary>
        ''' Like a data adapter, opens a closed connection for the fill and closes it again.
        ''' </summary>
        Public Function Fill(ByVal objDataSet As DataSet, ByVal strSrcTable As String) As Integer
            Dim blnOpened As Boolean = SelectCommand.Connection.State <> ConnectionState.Open
            If blnOpened Then SelectCommand.Connection.Open()
            Try
                Return New SqliteDataAdapter(SelectCommand.SqliteCommand()).Fill(objDataSet, strSrcTable)
            Finally
                If blnOpened Then SelectCommand.Connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
