''' <summary>
''' Defines the database access contract shared by the SQL Server and Oracle classes. That contract
''' covers a connection string, the database kind, helper objects for system tables, fields and
''' stored procedures, and abstract methods for querying, counting, building connection strings and
''' quoting names. Callers get a concrete instance through GetInstance, whose subclass constructor
''' fills the protected fields; the read-only properties then expose what that constructor set.
''' </summary>
Public MustInherit Class clsDatabaseBase
    ' member vars..
    Protected m_strConnectionString As String
    Protected m_eDatabaseType As enumDatabaseType
    Protected m_objSystemTable As clsSystemTableBase
    Protected m_objSystemField As clsSystemFieldBase
    Protected m_objSystemStoredProcedure As clsSystemStoredProcedureBase

    ''' <summary>
    ''' Command timeout in seconds, applied to every command in both subclasses; 300 means five
    ''' minutes.
    ''' </summary>
    Protected Const m_cCOMMAND_TIMEOUT As Integer = 300
    '-----------------------------------------------------------------------------------
    ' enumerated types
    '-----------------------------------------------------------------------------------
    Public Enum enumDatabaseType
        SQLServer = 1
        Oracle = 2
        OLE = 3
    End Enum

    '-----------------------------------------------------------------------------------
    ' member functions
    '-----------------------------------------------------------------------------------
    Public Overridable Property ConnectionString() As String
        Get
            Return m_strConnectionString
        End Get
        Set(ByVal Value As String)
            ' Each query reads this field when it builds its connection, so a new value takes
            ' effect on the next call.
            m_strConnectionString = Value
        End Set
    End Property

    Public ReadOnly Property DatabaseType() As enumDatabaseType
        Get
            Return m_eDatabaseType
        End Get
    End Property

    Public ReadOnly Property SystemTable() As clsSystemTableBase
        Get
            Return m_objSystemTable
        End Get
    End Property

    Public ReadOnly Property SystemField() As clsSystemFieldBase
        Get
            Return m_objSystemField
        End Get
    End Property

    Public ReadOnly Property SystemStoredProcedure() As clsSystemStoredProcedureBase
        Get
            Return m_objSystemStoredProcedure
        End Get
    End Property

    Public MustOverride Function GetDataTableBySQL(ByVal strSQL As String) As DataTable
    Public MustOverride Function GetRecordCount(ByVal strSQL As String) As Integer
    Public MustOverride Function CreateConnectionString(ByVal strServer As String, ByVal strDatabase As String, ByVal strUserName As String, ByVal strPassword As String, ByVal blnUseWindowsAuthentication As Boolean) As String
    Public MustOverride Function SQLWord(ByVal strWord As String) As String


    '-----------------------------------------------------------------------------------
    ' Return an instance of the corresponding database
    '-----------------------------------------------------------------------------------
    Public Shared Function GetInstance(ByVal objDatabaseType As enumDatabaseType, ByVal strConn As String) As clsDatabaseBase
        ' Only SQLServer and Oracle are handled. OLE, or any other value, falls through to
        ' Nothing, which callers must check for.
        Select Case objDatabaseType
            Case enumDatabaseType.SQLServer
                Return New clsDB_SqlServer(objDatabaseType, strConn)
            Case enumDatabaseType.Oracle
                Return New clsDB_Oracle(objDatabaseType, strConn)
        End Select
        Return Nothing
    End Function

    Public Shared Function SQLString(ByVal strText As String) As String
        ' Doubles each single quote so the text can sit inside a SQL string literal; for example,
        ' it's becomes it''s. A Nothing argument throws.
        Return strText.Replace("'", "''")
    End Function

End Class
