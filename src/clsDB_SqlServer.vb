' Runs SQL text against SQL Server through System.Data.SqlClient and returns either a DataTable or
' a single count. It also builds SQL Server connection strings and bracket-quoted names. Each call
' creates its own connection from the stored connection string, and every command uses the
' 300-second timeout from the base class. Unlike the Oracle class, it passes SQL text through
' unchanged.
Imports System.Data.SqlClient

Public Class clsDB_SqlServer
    Inherits clsDatabaseBase


    ''' <summary>
    ''' Pairs this class with the base versions of the system table, field and stored procedure
    ''' helpers, where the Oracle class uses its own subclasses.
    ''' </summary>
    Public Sub New(ByVal eDatabaseType As clsDatabaseBase.enumDatabaseType, ByVal strConn As String)
        m_eDatabaseType = eDatabaseType
        m_strConnectionString = strConn

        m_objSystemTable = New clsSystemTableBase
        m_objSystemField = New clsSystemFieldBase
        m_objSystemStoredProcedure = New clsSystemStoredProcedureBase
    End Sub

    Public Overrides Function GetDataTableBySQL(ByVal strSQL As String) As System.Data.DataTable
        Dim objDataTable As DataTable
        Dim objDataSet As DataSet
        Dim objSQLConnection As SqlConnection
        Dim objSQLCommand As SqlCommand
        Dim objSQLDataAdapter As SqlDataAdapter

        Try
            objSQLConnection = New SqlConnection(m_strConnectionString)
            objSQLCommand = New SqlCommand(strSQL, objSQLConnection)
            objSQLCommand.CommandTimeout = clsDatabaseBase.m_cCOMMAND_TIMEOUT

            objSQLDataAdapter = New SqlDataAdapter()
            objSQLDataAdapter.SelectCommand = objSQLCommand

            objDataSet = New System.Data.DataSet()
            ' The adapter opens the connection for Fill and closes it afterwards, so no explicit
            ' Open is needed here.
            objSQLDataAdapter.Fill(objDataSet, "TheDataTable")

            objDataTable = objDataSet.Tables("TheDataTable")
        Catch ex As Exception
            Throw ex
        End Try
        Return objDataTable

    End Function


    Public Overrides Function GetRecordCount(ByVal strSQL As String) As Integer

        Dim objSqlConnection As SqlConnection
        Dim objSqlCommand As SqlCommand
        Dim intRecordCount As Integer
        Try
            objSqlConnection = New SqlConnection(m_strConnectionString)
            objSqlCommand = New SqlCommand(strSQL, objSqlConnection)
            objSqlCommand.CommandTimeout = clsDatabaseBase.m_cCOMMAND_TIMEOUT
            objSqlConnection.Open()

            ' A Nothing result converts to 0; a DBNull value, or a number outside the Integer
            ' range, throws.
            intRecordCount = CType(objSqlCommand.ExecuteScalar(), Integer)

            objSqlConnection.Close()

            Return intRecordCount

        Catch ex As Exception
            Throw ex
        Finally
            If Not objSqlConnection Is Nothing AndAlso objSqlConnection.State = ConnectionState.Open Then
                objSqlConnection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' When blnUseWindowsAuthentication is set, Windows authentication replaces the user id and
    ''' password pair. For srv, db, u, p and False, the result is Server=srv;Database=db;user
    ''' id=u;password=p;Persist Security Info=true;.
    ''' </summary>
    Public Overrides Function CreateConnectionString(ByVal strServer As String, ByVal strDatabase As String, ByVal strUserName As String, ByVal strPassword As String, ByVal blnUseWindowsAuthentication As Boolean) As String
        Dim strConn As String
        strConn = "Server=" & strServer & ";"
        strConn = strConn & "Database=" & strDatabase & ";"
        If blnUseWindowsAuthentication Then
            strConn = strConn & "Trusted_Connection=true;"
        Else
            strConn = strConn & "user id=" & strUserName & ";"
            strConn = strConn & "password=" & strPassword & ";"
        End If

        strConn = strConn & "Persist Security Info=true;"
        Return strConn
    End Function

    ''' <summary>
    ''' Wraps a name in square brackets so that reserved words and names with spaces work as
    ''' identifiers; for example, Order becomes [Order].
    ''' </summary>
    Public Overrides Function SQLWord(ByVal strWord As String) As String
        Return "[" & strWord & "]"
    End Function
End Class
