Public Class OracleTests
    Inherits WizardTest
    Implements IClassFixture(Of OracleFixture)

    Private ReadOnly m_objOracle As OracleFixture
    Private ReadOnly m_objStep As ucConnection = CType(m_objWizard.panControl.Controls(0), ucConnection)

    Public Sub New(ByVal objOracle As OracleFixture)
        m_objOracle = objOracle
    End Sub

    Private Function TestShows(ByVal strService As String, ByVal strPassword As String) As String
        Enter(m_objStep, strService, "", OracleFixture.cUSER, strPassword)
        Answer()
        m_objStep.btnTest.PerformClick()
        Return Seen.Single().Text
    End Function

    <Fact>
    Public Sub ChoosingOracleAsksForAServiceInCapitals()
        m_objStep.optOracle.PerformClick()
        Assert.Equal("Service", m_objStep.lblServer.Text)
        Assert.False(m_objStep.txtDatabase.Visible Or m_objStep.lblDatabase.Visible)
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
        Assert.Equal("The connection is valid.", TestShows("K1", OracleFixture.cPASSWORD))
    End Sub

    <Fact>
    Public Sub TestReportsAMissingServiceAndAWrongLogin()
        m_objStep.optOracle.PerformClick()
        Assert.Equal("Please enter a service.", TestShows("", OracleFixture.cPASSWORD))
        Assert.Same(m_objStep.txtServer, m_objStep.ActiveControl)
        Assert.StartsWith("ORA-01017", TestShows("K1", "wrong"))
        Assert.StartsWith("ORA-12154", TestShows("NOSUCHSERVICE", OracleFixture.cPASSWORD))
    End Sub

    <Fact>
    Public Sub NextThenCreateReportCountsFromTheOracleTables()
        Dim strFile As String = Path.Combine(m_objOracle.DataFolder, "R1.db")
        Database.Create(strFile, "oracle.sql")
        ReportData.Seed(strFile, New clsDB_Oracle(clsDatabaseBase.enumDatabaseType.Oracle, ""))

        Answer()
        Connect(m_objWizard, True, "R1", "", OracleFixture.cUSER, OracleFixture.cPASSWORD)
        Assert.Empty(Seen)
        Assert.IsType(Of clsDB_Oracle)(m_objWizard.K1Database)
        Dim objReport As ucReport = CType(m_objWizard.panControl.Controls(0), ucReport)

        Answer("btnNo")
        objReport.btnCreateReport.PerformClick()
        Assert.Equal(ReportData.Expected(), objReport.txtReport.Text)
        Assert.Equal("Would you like to save the report to a text file?", Seen.Single().Text)
    End Sub
End Class
