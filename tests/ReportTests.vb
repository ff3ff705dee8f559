''' <summary>
''' Exercises the wizard's Report step against a fresh SQL Server database for each test. The
''' constructor asks the shared fixture for a new database name, and DatabaseFile points at that
''' database's file, which ReportData.Seed and Database.Run change directly between clicks.
''' ConnectToReport walks through the connection step, and CreateReport then queues replies to the
''' prompts before clicking Create. Tests compare the report text with ReportData.Expected, check
''' the prompts captured in Seen, and cover saving, going back to the connection step and finishing.
''' </summary>
<Collection("SqlServer")>
Public Class ReportTests
    Inherits WizardTest

    Private ReadOnly m_objServer As SqlServerFixture
    Private ReadOnly m_strDatabase As String

    Public Sub New(ByVal objServer As SqlServerFixture)
        m_objServer = objServer
        ' xUnit builds a new instance for each test, so every test gets its own database and
        ' seeded rows never leak between tests in the collection.
        m_strDatabase = objServer.NewDatabase()
    End Sub

    Private ReadOnly Property DatabaseFile As String
        Get
            ' For a database named X, this gives X.db inside the fixture's data folder.
            Return Path.Combine(m_objServer.DataFolder, m_strDatabase & ".db")
        End Get
    End Property

    ''' <summary>
    ''' Connects the wizard to this test's database and moves on to the Report step.
    ''' </summary>
    Private Function ConnectToReport() As ucReport
        ' No replies are queued, so the connection step must reach the Report step without raising
        ' a prompt.
        Answer()
        Connect(m_objWizard, False, m_objServer.Server, m_strDatabase, SqlServerFixture.cUSER, SqlServerFixture.cPASSWORD)
        ' The current step is the first control in panControl, so the cast throws if Connect left
        ' the wizard on another step.
        Return CType(m_objWizard.panControl.Controls(0), ucReport)
    End Function

    ''' <summary>
    ''' Goes on to the Report step and creates the report, answering its prompts as given.
    ''' </summary>
    Private Function CreateReport(ParamArray strAnswers() As String) As ucReport
        Dim objReport As ucReport = ConnectToReport()
        ' The replies must be queued before the click because the prompts are raised during
        ' PerformClick.
        Answer(strAnswers)
        objReport.btnCreateReport.PerformClick()
        Return objReport
    End Function

    <Fact>
    Public Sub CreateReportCountsEachDatabaseTheBoxesAndEachType()
        ReportData.Seed(DatabaseFile, New clsDB_SqlServer(clsDatabaseBase.enumDatabaseType.SQLServer, ""))
        Dim objReport As ucReport = CreateReport("btnNo")
        Assert.Equal(ReportData.Expected(), objReport.txtReport.Text)
        ' The "btnNo" reply declines the save offer, which is the only prompt after a successful
        ' report.
        Assert.Equal("Would you like to save the report to a text file?", Seen.Single().Text)
        ' Declining the save still leaves btnSave visible, so the report can be saved later.
        Assert.True(objReport.btnSave.Visible)
    End Sub

    <Fact>
    Public Sub CreateReportNotesWhatIsMissingAndGoesOn()
        Dim objReport As ucReport = CreateReport("btnNo")
        ' An empty database still yields a report with zero counts instead of stopping.
        Assert.StartsWith("No databases were imported from RecFind." & vbCrLf & vbCrLf & "All RecFind Databases" & vbCrLf & vbTab & "Box Profiles: 0", objReport.txtReport.Text)
        Assert.Contains("There are currently no MetadataProfile Types defined in TORMEVEL.", objReport.txtReport.Text)

        ' The same control is reused, so this shows that a second Create click rebuilds the text
        ' from the current tables.
        ReportData.Seed(DatabaseFile, New clsDB_SqlServer(clsDatabaseBase.enumDatabaseType.SQLServer, ""))
        Database.Run(DatabaseFile, "DROP TABLE i_FileFolder")
        Database.Run(DatabaseFile, "DROP TABLE i_Box")
        Answer("btnNo")
        objReport.btnCreateReport.PerformClick()
        ' Expected text has "File Folders" lines with counts 3 and 1, so both are swapped for the
        ' notice for the dropped table.
        Assert.Equal(ReportData.Expected().
                         Replace(vbTab & "Box Profiles: 3", vbTab & "The RecFind2K1 Box Profile Temporary Table has been deleted since the conversion was run").
                         Replace(vbTab & "File Folders: 3", vbTab & "The RecFind2K1 File Folder Temporary Table has been deleted since the conversion was run").
                         Replace(vbTab & "File Folders: 1", vbTab & "The RecFind2K1 File Folder Temporary Table has been deleted since the conversion was run"),
                     objReport.txtReport.Text)

        ' With i_Database gone as well, the report opens with a removal notice but still lists the
        ' attachment counts.
        Database.Run(DatabaseFile, "DROP TABLE i_Database")
        Answer("btnNo")
        objReport.btnCreateReport.PerformClick()
        Assert.StartsWith("The RecFind2K1 temporary tables have been removed from the TORMEVEL database", objReport.txtReport.Text)
        Assert.Contains(vbTab & "Letters Total Attachment count: 2", objReport.txtReport.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTextBoxToTheChosenFileAndOffersToOpenIt()
        Dim strFile As String = Path.Combine(m_objServer.DataFolder, m_strDatabase & "-report.txt")
        Dim objReport As ucReport = ConnectToReport()
        ' The file name is preset so that answering "Save" on the dialog writes to a known path.
        objReport.SaveFileDialog1.FileName = strFile

        ' The four replies are Yes to saving, Save on the dialog, Yes to opening the file, and OK
        ' on the failure message.
        Answer("btnYes", "Save", "btnYes", "btnOK")
        objReport.btnCreateReport.PerformClick()
        Assert.Equal(objReport.txtReport.Text, File.ReadAllText(strFile))
        ' Mono can't hand a document to the desktop here, so the code's own fallbacks end in its message.
        Assert.Equal({"Would you like to save the report to a text file?", "Save As", "Would you like to open the saved file?",
                      "Could not open the file located at: " & strFile}, Seen.Select(Function(p) p.Text))

        ' Hand-editing the text shows that btnSave writes the box's current contents, not a
        ' regenerated report.
        objReport.txtReport.Text = "Edited by hand."
        objReport.SaveFileDialog1.FileName = strFile & ".2"
        ' btnSave goes straight to the dialog with no save question, then No declines opening the
        ' file.
        Answer("Save", "btnNo")
        ClickPicture(objReport.btnSave)
        Assert.Equal("Edited by hand.", File.ReadAllText(strFile & ".2"))
    End Sub

    <Fact>
    Public Sub PrevShowsTheConnectionInUseWhichChangeUnlocksAndUndoPutsBack()
        ConnectToReport()
        ' The connection string is kept so it can be compared after Change and Undo.
        Dim strConnection As String = m_objWizard.K1Database.ConnectionString
        m_objWizard.btnPrev.PerformClick()
        Dim objStep As ucConnection = CType(m_objWizard.panControl.Controls(0), ucConnection)
        ' The step shows the server and database in use, the user name "K1" and a blank password.
        Assert.Equal({m_objServer.Server, m_strDatabase, "K1", ""}, {objStep.txtServer.Text, objStep.txtDatabase.Text, objStep.txtUserName.Text, objStep.txtPassword.Text})
        Assert.False(objStep.txtServer.Enabled Or objStep.txtDatabase.Enabled Or objStep.txtUserName.Enabled Or objStep.txtPassword.Enabled)
        Assert.Equal("Change", objStep.btnChange.Text)

        ' The first click unlocks all four fields and relabels the button Undo, and the second
        ' click locks them again.
        objStep.btnChange.PerformClick()
        Assert.True(objStep.txtServer.Enabled And objStep.txtDatabase.Enabled And objStep.txtUserName.Enabled And objStep.txtPassword.Enabled)
        Assert.Equal("Undo", objStep.btnChange.Text)
        objStep.btnChange.PerformClick()
        Assert.False(objStep.txtServer.Enabled)
        Assert.Equal("Change", objStep.btnChange.Text)

        ' Going on without changes raises no prompt and keeps the same connection.
        m_objWizard.btnNext.PerformClick()
        Assert.Empty(Seen)
        Assert.IsType(Of ucReport)(m_objWizard.panControl.Controls(0))
        Assert.Equal(strConnection, m_objWizard.K1Database.ConnectionString)
    End Sub

    <Fact>
    Public Sub DoneEndsTheWizard()
        ConnectToReport()
        m_objWizard.btnDone.PerformClick()
        Assert.True(m_objWizard.IsDisposed)
    End Sub
End Class
