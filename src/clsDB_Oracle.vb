' Runs SQL text against Oracle through the Oracle data provider and returns either a DataTable or
' a single count; it also builds Oracle connection strings. Before either query runs, square
' brackets outside quoted literals are stripped, so SQL written with SQL Server style [name]
' quoting can run here. CreateOracleConnection opens a connection, applies session settings and
' hands the connection back closed. GetRecordCount reopens that connection itself, while
' GetDataTableBySQL leaves opening to the data adapter.
Imports Oracle.DataAccess.Client

Public Class clsDB_Oracle
    Inherits clsDatabaseBase

    ''' <summary>
    ''' Stores the database kind and connection string, and pairs this class with the Oracle
    ''' variants of the system table, field and stored procedure helpers exposed by the base class.
    ''' </summary>
    Public Sub New(ByVal eDatabaseType As clsDatabaseBase.enumDatabaseType, ByVal strConn As String)
        m_eDatabaseType = eDatabaseType
        m_strConnectionString = strConn

        m_objSystemTable = New clsSystemTableBase_Oracle
        m_objSystemField = New clsSystemFieldBase_Oracle
        m_objSystemStoredProcedure = New clsSystemStoredProcedureBase_Oracle
    End Sub

    Public Overrides Function GetDataTableBySQL(ByVal strSQL As String) As System.Data.DataTable
        Dim objDataTable As DataTable
        Dim objDataSet As DataSet
        Dim objOracleConnection As OracleConnection
        Dim objOracleCommand As OracleCommand
        Dim objOracleDataAdapter As OracleDataAdapter

        Try
            ' remove [ ] outside string literals before using it in oracle..
            strSQL = System.Text.RegularExpressions.Regex.Replace(strSQL, "('[^']*')|[\[\]]", "$1")

            ' CreateOracleConnection returns the connection closed.
            objOracleConnection = CreateOracleConnection(m_strConnectionString)

            objOracleCommand = New OracleCommand(strSQL, objOracleConnection)
            objOracleCommand.CommandTimeout = clsDatabaseBase.m_cCOMMAND_TIMEOUT

            objOracleDataAdapter = New OracleDataAdapter()
            objOracleDataAdapter.SelectCommand = objOracleCommand

            objDataSet = New System.Data.DataSet()
            ' Fill opens the closed connection itself and closes it again when done. It stores the
            ' rows under the name TheDataTable, which the lookup below reads back.
            objOracleDataAdapter.Fill(objDataSet, "TheDataTable")
            objOracleDataAdapter.SelectCommand.Dispose()
            objOracleDataAdapter.Dispose()
            objOracleCommand.Dispose()
            GC.Collect()

            objDataTable = objDataSet.Tables("TheDataTable")
        Catch ex As Exception
            Throw ex
        End Try
        Return objDataTable

    End Function

    Public Overrides Function GetRecordCount(ByVal strSQL As String) As Integer
        Dim objOracleConnection As OracleConnection
        Dim objOracleCommand As OracleCommand
        Dim intRecordCount As Integer

        Try
            ' remove [ ] outside string literals before using it in oracle..
            strSQL = System.Text.RegularExpressions.Regex.Replace(strSQL, "('[^']*')|[\[\]]", "$1")

            objOracleConnection = CreateOracleConnection(m_strConnectionString)

            objOracleCommand = New OracleCommand(strSQL, objOracleConnection)
            objOracleCommand.CommandTimeout = clsDatabaseBase.m_cCOMMAND_TIMEOUT
            ' The connection came back closed, so it must be opened before ExecuteScalar runs.
            objOracleConnection.Open()

            ' A Nothing result converts to 0; a DBNull value, or a number outside the Integer
            ' range, throws.
            intRecordCount = CType(objOracleCommand.ExecuteScalar(), Integer)
            objOracleConnection.Close()

            Return intRecordCount
        Catch ex As Exception
            Throw ex
        Finally
            If Not objOracleConnection Is Nothing Then
                If objOracleConnection.State = ConnectionState.Open Then objOracleConnection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Opens a new connection and applies two session settings, then returns the connection closed.
    ''' If an ALTER SESSION statement fails, the Finally block still closes the connection and the
    ''' error propagates to the caller.
    ''' </summary>
    Public Function CreateOracleConnection(ByVal strConnectionString As String) As Oracle.DataAccess.Client.OracleConnection
        Dim objOracleConnection As OracleConnection
        Dim objOracleCommand As OracleCommand

        objOracleConnection = New OracleConnection(strConnectionString)
        objOracleConnection.Open()

        Try
            ' set the oracle to ANSI so that sql below works as it does in SQL server
            objOracleCommand = New OracleCommand("ALTER SESSION SET NLS_COMP = ANSI", objOracleConnection)
            objOracleCommand.ExecuteNonQuery()
            ' With NLS_COMP set to ANSI, BINARY_CI makes comparisons and sorting case-insensitive
            ' for this session.
            objOracleCommand = New OracleCommand("ALTER SESSION SET NLS_SORT = BINARY_CI", objOracleConnection)
            objOracleCommand.ExecuteNonQuery()
        Finally
            objOracleConnection.Close()
        End Try
        Return objOracleConnection

    End Function

    ''' <summary>
    ''' Builds only Data Source, user id and password; strDatabase and blnUseWindowsAuthentication
    ''' are ignored. For server db1, user u and password p, the result is Data Source=db1;user
    ''' id=u;password=p;.
    ''' </summary>
    Public Overrides Function CreateConnectionString(ByVal strServer As String, ByVal strDatabase As String, ByVal strUserName As String, ByVal strPassword As String, ByVal blnUseWindowsAuthentication As Boolean) As String
        Dim strConn As String

        strConn = "Data Source=" & strServer & ";"
        ' Not allowing Windows NT authentication..
        strConn = strConn & "user id=" & strUserName & ";"
        strConn = strConn & "password=" & strPassword & ";"

        Return strConn
    End Function

    Public Overrides Function SQLWord(ByVal strWord As String) As String
        ' don't need [] in oracle..
        Return strWord
    End Function
End Class
