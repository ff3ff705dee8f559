Public Class OracleTests
    Inherits WizardTest
    Implements IClassFixture(Of OracleFixture)

    Private ReadOnly m_objOracle As OracleFixture
    ''' <summary>
    ''' Derived field initializers run after the base constructor, so m_objWizard is already shown
    ''' and its first step is the connection step.
    ''' </summary>
    Private ReadOnly m_objStep As ucConnection = CType(m_objWizard.panControl.Controls(0), ucConnection)

    Public Sub New(ByVal objOracle As OracleFixture)
        m_objOracle = objOracle
    End Sub

    <Fact>
    Public Sub ChoosingOracleAsksForAServiceInCapitals()
        m_objStep.optOracle.PerformClick()
        Assert.Equal("Service", m_objStep.lblServer.Text)
        Assert.False(m_objStep.txtDatabase.Visible Or m_objStep.lblDatabase.Visible)
        ' Oracle uppercases the service, database and user fields; the database field and its
        ' label are hidden.
        Assert.Equal({CharacterCasing.Upper, CharacterCasing.Upper, CharacterCasing.Upper},
                     {m_objStep.txtServer.CharacterCasing, m_objStep.txtDatabase.CharacterCasing, m_objStep.txtUserName.CharacterCasing})

        m_objStep.optSQLServer.PerformClick()
        Assert.Equal("Server", m_objStep.lblServer.Text)
        Assert.True(m_objStep.txtDatabase.Visible And m_objStep.lblDatabase.Visible)
        Assert.Equal(CharacterCasing.Normal, m_objStep.txtUserName.CharacterCasing)
    End Sub

    <Fact>
    Public Sub TestWithTheRightLoginSaysTheConnectionIsValid()
        m_objStep.optOracle.PerformClick()
        Assert.Equal("The connection is valid.", TestShows(m_objStep, "K1", "", OracleFixture.cUSER, OracleFixture.cPASSWORD))
    End Sub

    <Fact>
    Public Sub TestReportsAMissingServiceAndAWrongLogin()
        m_objStep.optOracle.PerformClick()
        ' An empty service is refused before any connection is made, and focus goes to the service
        ' box.
        Assert.Equal("Please enter a service.", TestShows(m_objStep, "", "", OracleFixture.cUSER, OracleFixture.cPASSWORD))
        Assert.Same(m_objStep.txtServer, m_objStep.ActiveControl)
        ' K1 exists, so the login check fails with ORA-01017; NOSUCHSERVICE has no .db file, so
        ' ORA-12154 comes first.
        Assert.StartsWith("ORA-01017", TestShows(m_objStep, "K1", "", OracleFixture.cUSER, "wrong"))
        Assert.StartsWith("ORA-12154", TestShows(m_objStep, "NOSUCHSERVICE", "", OracleFixture.cUSER, OracleFixture.cPASSWORD))
    End Sub

    <Fact>
    Public Sub NextThenCreateReportCountsFromTheOracleTables()
        ' A separate R1 in the same folder resolves as service R1 and leaves K1 empty for the
        ' other tests.
        Dim strFile As String = Path.Combine(m_objOracle.DataFolder, "R1.db")
        Database.Create(strFile, "oracle.sql")
        ReportData.Seed(strFile, New clsDB_Oracle(clsDatabaseBase.enumDatabaseType.Oracle, ""))

        ' With no answers queued, any prompt would be recorded, so an empty Seen shows Next raised
        ' none.
        Answer()
        Connect(m_objWizard, True, "R1", "", OracleFixture.cUSER, OracleFixture.cPASSWORD)
        Assert.Empty(Seen)
        Assert.IsType(Of clsDB_Oracle)(m_objWizard.K1Database)
        Dim objReport As ucReport = CType(m_objWizard.panControl.Controls(0), ucReport)

        ' The save prompt is answered No, so no Save As dialog follows.
        Answer("btnNo")
        objReport.btnCreateReport.PerformClick()
        ' For example, Seed's i_FileFolder rows give ALPHA 3 and BETA 1 File Folders.
        Assert.Equal(ReportData.Expected(), objReport.txtReport.Text)
        Assert.Equal("Would you like to save the report to a text file?", Seen.Single().Text)
    End Sub
End Class
