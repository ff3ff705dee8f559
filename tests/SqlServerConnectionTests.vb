''' <summary>
''' Checks the connection step's Test and Next buttons against the shared SQL Server fixture.
''' TestShows enters server, database, user and password and returns the message shown. The tests
''' also check which field holds focus after a failure. Next must hand a SQL Server connection to
''' the wizard and move it on to the Report step.
''' </summary>
<Collection("SqlServer")>
Public Class SqlServerConnectionTests
    Inherits WizardTest

    Private ReadOnly m_objServer As SqlServerFixture
    ''' <summary>
    ''' VB runs field initialisers after the base constructor, so m_objWizard already exists and
    ''' shows the connection step.
    ''' </summary>
    Private ReadOnly m_objStep As ucConnection = CType(m_objWizard.panControl.Controls(0), ucConnection)

    Public Sub New(ByVal objServer As SqlServerFixture)
        m_objServer = objServer
    End Sub

    <Fact>
    Public Sub TestWithTheRightLoginSaysTheConnectionIsValid()
        Assert.Equal("The connection is valid.", TestShows(m_objStep, m_objServer.Server, "K1", SqlServerFixture.cUSER, SqlServerFixture.cPASSWORD))
    End Sub

    <Fact>
    Public Sub TestWithNoServerAsksForOne()
        Assert.Equal("Please enter a server.", TestShows(m_objStep, "", "K1", SqlServerFixture.cUSER, SqlServerFixture.cPASSWORD))
        Assert.Same(m_objStep.txtServer, m_objStep.ActiveControl)
    End Sub

    <Fact>
    Public Sub TestShowsTheServersMessageAndFocusesTheFieldAtFault()
        ' A wrong password returns the server's own login error and moves focus to the user name.
        Assert.StartsWith("Login failed for user 'k1'.", TestShows(m_objStep, m_objServer.Server, "K1", SqlServerFixture.cUSER, "wrong"))
        Assert.Same(m_objStep.txtUserName, m_objStep.ActiveControl)

        Assert.StartsWith("Cannot open database ""NoSuchDatabase"" requested by the login.", TestShows(m_objStep, m_objServer.Server, "NoSuchDatabase", SqlServerFixture.cUSER, SqlServerFixture.cPASSWORD))
        Assert.Same(m_objStep.txtDatabase, m_objStep.ActiveControl)

        ' Port 0 lets the system pick a free port, and stopping the listener leaves nothing
        ' listening there. The "host,port" server form then fails, and because the message varies
        ' it is only checked for being non-empty and not valid.
        Dim objFree As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        objFree.Start()
        Dim intPort As Integer = CType(objFree.LocalEndpoint, Net.IPEndPoint).Port
        objFree.Stop()
        Dim strShown As String = TestShows(m_objStep, "127.0.0.1," & intPort, "K1", SqlServerFixture.cUSER, SqlServerFixture.cPASSWORD)
        Assert.NotEqual("The connection is valid.", strShown)
        Assert.NotEmpty(strShown)
    End Sub

    <Fact>
    Public Sub NextHandsTheSqlServerConnectionToTheWizard()
        Enter(m_objStep, m_objServer.Server, "K1", SqlServerFixture.cUSER, SqlServerFixture.cPASSWORD)
        Answer()
        m_objWizard.btnNext.PerformClick()
        Assert.Empty(Seen)
        Assert.IsType(Of ucReport)(m_objWizard.panControl.Controls(0))
        Assert.IsType(Of clsDB_SqlServer)(m_objWizard.K1Database)
        Assert.Equal(m_objServer.ConnectionString(), m_objWizard.K1Database.ConnectionString)
        ' After Next, Prev and Done replace Next and Exit.
        Assert.True(m_objWizard.btnPrev.Visible And m_objWizard.btnDone.Visible)
        Assert.False(m_objWizard.btnNext.Visible Or m_objWizard.btnExit.Visible)
    End Sub
End Class
