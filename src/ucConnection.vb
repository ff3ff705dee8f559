' Wizard page that collects and checks a database connection for SQL Server or Oracle.
' InitializeForm takes any connection string and type already held by the main wizard form.
' SetupForm then either shows that connection read-only or unlocks the server, database, user and
' password boxes. TestConnection builds a string from the boxes, or reuses the stored one, and
' proves it by opening a real connection. On success it keeps the database object, type and string
' in this control's fields. ValidateForm runs that test silently and hands the object to the main
' form, while the Change/Undo button clears or restores the stored string.
Imports System.Data.SqlClient
Imports System.Math
Imports Oracle.DataAccess.Client

Public Class ucConnection
    Inherits clsUserControlBase

#Region "Local Interface Variables"
    ''' <summary>
    ''' Set by TestConnection and handed to MainForm.K1Database by ValidateForm.
    ''' </summary>
    Private m_objK1Database As clsDatabaseBase
    Private m_eDatabaseType As clsDatabaseBase.enumDatabaseType
    ''' <summary>
    ''' The stored string drives the page: Nothing or blank means the boxes are editable, and
    ''' anything else means a fixed connection shown locked.
    ''' </summary>
    Private m_strConnection As String
#End Region

#Region "Public Interface"
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal objMainForm As frmWizard)
        Me.New()
        m_objMainForm = objMainForm
    End Sub

    ''' <summary>
    ''' Prefers the connection already held by the main form and falls back to GetConnectionString
    ''' only when there is none; SetupForm runs in both cases.
    ''' </summary>
    Public Overrides Sub InitializeForm()
        If MainForm.K1Database Is Nothing Then
            GetConnectionString()
        Else
            Me.m_strConnection = MainForm.K1Database.ConnectionString
            Me.m_eDatabaseType = MainForm.K1Database.DatabaseType
        End If
        SetupForm()
    End Sub


#End Region

    ''' <summary>
    ''' With no stored string, every box and both database options become editable, and the button
    ''' shows as Undo only when there is something to restore: a main-form database or a nonblank
    ''' original connection.
    ''' </summary>
    Private Sub SetupForm()
        If m_strConnection Is Nothing OrElse m_strConnection.Trim.Length = 0 Then
            Me.txtServer.Enabled = True
            Me.txtDatabase.Enabled = True
            Me.txtUserName.Enabled = True
            Me.txtPassword.Enabled = True
            optSQLServer.Enabled = True
            optOracle.Enabled = True
            If MainForm.K1Database Is Nothing AndAlso ( _
                MainForm.OriginalConnection Is Nothing OrElse MainForm.OriginalConnection.Trim.Length = 0) Then
                btnChange.Visible = False
            Else
                btnChange.Visible = True
                btnChange.Text = "Undo"
            End If
        Else
            ' With a stored string the boxes are locked and the password is blanked, because
            ' TestConnection retests the stored string rather than the boxes.
            btnChange.Text = "Change"
            txtPassword.Text = ""
            txtServer.Enabled = False
            txtDatabase.Enabled = False
            txtUserName.Enabled = False
            txtPassword.Enabled = False
            If m_eDatabaseType = clsDatabaseBase.enumDatabaseType.SQLServer Then
                optSQLServer.Checked = True
                txtServer.Text = ParseString(m_strConnection, "Server=", ";")
                txtDatabase.Text = ParseString(m_strConnection, "Database=", ";")
            ElseIf m_eDatabaseType = clsDatabaseBase.enumDatabaseType.Oracle Then
                optOracle.Checked = True
                txtServer.Text = ParseString(m_strConnection, "Data Source=", ";")
            Else
                Me.Cursor = Cursors.Default
                K1MsgBox("Database type is not currently supported.", False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' The user name is filled only when the string contains USER ID in any letter case.
            If m_strConnection.ToUpper.IndexOf("USER ID") >= 0 Then
                txtUserName.Text = ParseString(m_strConnection, "User ID=", ";")
            End If
        End If
    End Sub

    Private Sub GetConnectionString()
        Try
            Me.Cursor = Cursors.WaitCursor

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            K1MsgBox("Couldn't communicate with the TORMEVEL Web Server.", False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
        End Try


    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        TestConnection(True)
    End Sub

    ''' <summary>
    ''' Returns True only when a connection actually opened. blnShowMessage governs only the success
    ''' message, since failures are always reported. The database type comes from the option
    ''' buttons, not from m_eDatabaseType.
    ''' </summary>
    Private Function TestConnection(ByVal blnShowMessage As Boolean) As Boolean

        ' An empty first box stops the test before any connection attempt, and the prompt says
        ' server or service to match the label set by the option handlers.
        If txtServer.Text.Length = 0 Then
            If optSQLServer.Checked Then
                K1MsgBox("Please enter a server.", False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
            Else
                K1MsgBox("Please enter a service.", False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
            End If
            txtServer.SelectAll()
            txtServer.Focus()
            Return False
        End If

        Me.Cursor = Cursors.WaitCursor

        Dim eDatabaseType As clsDatabaseBase.enumDatabaseType
        If optSQLServer.Checked Then
            eDatabaseType = clsDatabaseBase.enumDatabaseType.SQLServer
        Else
            eDatabaseType = clsDatabaseBase.enumDatabaseType.Oracle
        End If

        Dim strConnection As String
        ' While editing, a blank-string instance of the chosen type builds the string from the
        ' four boxes. Once a connection is stored, the boxes are ignored and the stored string is
        ' tested as is.
        If Me.m_strConnection Is Nothing OrElse m_strConnection.Trim.Length = 0 Then
            m_objK1Database = clsDatabaseBase.GetInstance(eDatabaseType, "")
            strConnection = m_objK1Database.CreateConnectionString( _
            Me.txtServer.Text, Me.txtDatabase.Text, Me.txtUserName.Text, Me.txtPassword.Text, False)
        Else
            strConnection = m_strConnection
        End If

        Try
            If optSQLServer.Checked Then
                OpenSQLServerConnection(strConnection)
            Else
                OpenOracleConnection(strConnection)
            End If

            ' The type and string fields change only after the open succeeded, so a failed test
            ' keeps the previous ones. In edit mode the database object already holds the builder
            ' instance from above.
            m_objK1Database = clsDatabaseBase.GetInstance(eDatabaseType, strConnection)
            m_eDatabaseType = eDatabaseType
            Me.m_strConnection = strConnection
        Catch eSQL As SqlException
            Me.Cursor = Cursors.Default
            K1MsgBox(eSQL.Message, False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
            ' The SqlException number picks which box gets focus: 17 goes to server, 4060 to
            ' database and 18456 to user name, and any other number only shows the message.
            Select Case eSQL.Number
                Case 17
                    txtServer.SelectAll()
                    txtServer.Focus()
                Case 4060
                    txtDatabase.SelectAll()
                    txtDatabase.Focus()
                Case 18456
                    txtUserName.SelectAll()
                    txtUserName.Focus()
            End Select
            Return False
        Catch eOther As Exception
            Me.Cursor = Cursors.Default
            K1MsgBox(eOther.Message, False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
            Return False
        End Try

        Me.Cursor = Cursors.Default

        If blnShowMessage Then K1MsgBox("The connection is valid.", False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)

        Return True

    End Function

    ''' <summary>
    ''' Runs the test without the success message, so the page can be left only with a connection
    ''' that opens. The main form is disabled while its K1Database is replaced by this page's
    ''' object.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean
        If TestConnection(False) Then
            Try
                Me.Cursor = Cursors.WaitCursor
                MainForm.EnableDisableForm(False)
                If Not MainForm.K1Database Is Nothing Then
                    MainForm.K1Database = Nothing
                End If

                MainForm.K1Database = Me.m_objK1Database
                MainForm.EnableDisableForm(True)
                Me.Cursor = Cursors.Default
                Return True

            Catch ex As Exception
                MainForm.EnableDisableForm(True)
                Me.Cursor = Cursors.Default
                SetupForm()
                K1MsgBox("An Error occurred while loading data from the database:" & vbNewLine & vbNewLine & ex.Message, True, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
                Return False
            End Try
        End If
        Return False
    End Function

    ''' <summary>
    ''' Change drops the stored string so SetupForm unlocks the boxes, with SQL Server as the
    ''' default type. Undo restores from the main form's database first, otherwise from its original
    ''' connection, and otherwise leaves the fields as they are.
    ''' </summary>
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        If btnChange.Text = "Change" Then
            Me.m_strConnection = Nothing
            Me.m_eDatabaseType = clsDatabaseBase.enumDatabaseType.SQLServer
        Else
            If Not MainForm.K1Database Is Nothing Then
                Me.m_strConnection = MainForm.K1Database.ConnectionString
                Me.m_eDatabaseType = MainForm.K1Database.DatabaseType
            ElseIf Not MainForm.OriginalConnection Is Nothing AndAlso MainForm.OriginalConnection.Trim.Length > 0 Then
                Me.m_strConnection = MainForm.OriginalConnection
                Me.m_eDatabaseType = MainForm.OriginalDatabaseType
            End If
        End If

        SetupForm()
    End Sub

    ''' <summary>
    ''' Switching to SQL Server relabels the first box as Server, shows the database box and stops
    ''' forcing upper case.
    ''' </summary>
    Private Sub optSQLServer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSQLServer.CheckedChanged
        If optSQLServer.Checked Then
            lblServer.Text = "Server"
            lblDatabase.Visible = True
            Me.txtDatabase.Visible = True
            txtServer.CharacterCasing = CharacterCasing.Normal
            txtDatabase.CharacterCasing = CharacterCasing.Normal
            txtUserName.CharacterCasing = CharacterCasing.Normal
            lblDatabase.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Oracle uses no database box, so it is hidden, the first box becomes Service, and server,
    ''' database and user entries are forced to upper case as typed.
    ''' </summary>
    Private Sub optOracle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOracle.CheckedChanged
        If optOracle.Checked Then
            lblServer.Text = "Service"
            txtServer.CharacterCasing = CharacterCasing.Upper
            txtDatabase.CharacterCasing = CharacterCasing.Upper
            txtUserName.CharacterCasing = CharacterCasing.Upper
            lblDatabase.Visible = False
            Me.txtDatabase.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens and at once closes a connection only to prove the string works; any failure reaches
    ''' TestConnection as an exception to report.
    ''' </summary>
    Public Shared Sub OpenOracleConnection(ByVal strConnection As String)
        Dim objConnection As OracleConnection = New OracleConnection(strConnection)
        objConnection.Open()
        objConnection.Close()
    End Sub

    ''' <summary>
    ''' The same check for SQL Server; a SqlException thrown here carries the Number that
    ''' TestConnection uses to choose which box to focus.
    ''' </summary>
    Public Shared Sub OpenSQLServerConnection(ByVal strConnection As String)
        Dim objConnection As SqlClient.SqlConnection = New SqlClient.SqlConnection(strConnection)
        objConnection.Open()
        objConnection.Close()
    End Sub

End Class
