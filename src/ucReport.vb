' Builds a plain-text count report in m_strReport when the create button is clicked, shows it in
' the text box, and offers to save it. The click handler first asks GetDatabaseDataTable for
' imported database names and appends per-database counts from the i_ tables. It then asks
' GetMetadataProfileTypes for metadata profile types and appends three counts per type. The
' helpers append to the shared m_strReport instead of returning text, so the order of calls fixes
' the order of report lines. Each helper catches its own errors and writes a message line, so one
' failing query does not stop the rest.
Option Strict On
Option Explicit On

Imports System.IO

''' <summary>
''' Wizard step that builds a plain-text count report from the RecFind import tables and the
''' TORMEVEL metadata tables, then offers to save and open it.
''' </summary>
Public Class ucReport
    Inherits clsUserControlBase

    ''' <summary>
    ''' Report text built up by the helpers during one create run. It is reset at the start of each
    ''' run and copied into txtReport at the end, or when an error stops the run.
    ''' </summary>
    Private m_strReport As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runs the designer setup through the parameterless constructor, then keeps the owning wizard
    ''' in m_objMainForm.
    ''' </summary>
    Public Sub New(ByVal objMainForm As frmWizard)
        Me.New()
        m_objMainForm = objMainForm
    End Sub

    ''' <summary>
    ''' Save stays hidden until a report has been produced, so it cannot be used before the first
    ''' run.
    ''' </summary>
    Public Overrides Sub InitializeForm()

        Me.btnSave.Visible = False

    End Sub

    Public Overrides Function ValidateForm() As Boolean

    End Function

    Private Sub btnCreateReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateReport.Click

        Try
            ' The wait cursor and the disabled form are restored both after a normal finish and in
            ' the Catch block, so an error does not leave the wizard locked.
            Me.Cursor = Cursors.WaitCursor
            MainForm.EnableDisableForm(False)

            Dim dt As DataTable
            Dim dr As DataRow

            ' Clearing the field here means each click produces a fresh report rather than
            ' appending to the previous one.
            m_strReport = ""

            '  DATABASE INFO--------------
            dt = GetDatabaseDataTable()

            ' Nothing means the i_Database query threw, and GetDatabaseDataTable has already
            ' written an explanatory paragraph. In that case the whole import section is skipped
            ' and only metadata counts follow. An empty but non-null table still gets the box
            ' count, and the loop simply does nothing.
            If Not dt Is Nothing Then

                '  DATABASE TOTAL BOXES
                ReportBoxProfiles()

                'empty line
                m_strReport += vbCrLf

                ' Rows with a null Name are skipped. Each other name gets a header line, four
                ' tab-indented count lines and a blank line. For example, a database named Sales
                ' produces "Sales", then tabbed File Folders, Document Profiles, Versioned
                ' Attachments and Total Attachments lines.
                For Each dr In dt.Rows
                    If Not IsDBNull(dr("Name")) Then

                        Dim strDBName As String = CStr(dr("Name"))

                        m_strReport = m_strReport & (strDBName) & vbCrLf

                        '  DATABASE File Folders
                        ReportFileFolders(strDBName)

                        '  DATABASE Doc Profiles
                        ReportDocProfiles(strDBName)

                        '  Versioned Attachments for this database
                        ReportVersionedAttachments(strDBName)
                        'Total Attachments for this database
                        ReportTotalAttachments(strDBName)

                        m_strReport += vbCrLf

                    End If
                Next

                dt.Dispose()
                dt = Nothing
            End If
            'empty line
            m_strReport += vbCrLf

            '  METADATA -----------
            dt = GetMetadataProfileTypes()
            ' Nothing means the type query threw. GetMetadataProfileTypes has already written the
            ' error line, so no per-type counts are attempted.
            If Not dt Is Nothing Then

                For Each dr In dt.Rows
                    ' Both columns must be non-null. The external id labels the report lines, and
                    ' the id filters the three count queries.
                    If Not IsDBNull(dr(MainForm.K1Database.SystemField.cEXTERNALID)) _
                       AndAlso Not IsDBNull(dr(MainForm.K1Database.SystemField.cID)) Then

                        Dim strType As String = CStr(dr(MainForm.K1Database.SystemField.cEXTERNALID))
                        Dim intTypeID As Integer = CInt(dr(MainForm.K1Database.SystemField.cID))

                        'Metadata Profiles by type
                        ReportMetadataProfileByType(strType, intTypeID)

                        'Versioned EDOCs by Type
                        ReportVersionedEDOCByType(strType, intTypeID)

                        'Total EDOCs by Type
                        ReportTotalEDOCByType(strType, intTypeID)

                    End If
                Next

                dt.Dispose()
                dt = Nothing
            End If
            '--------------------
            Me.txtReport.Text = m_strReport

            ' Restored before the save prompt so the user can interact with the wizard while the
            ' modal prompt is shown.
            MainForm.EnableDisableForm(True)
            Me.Cursor = Cursors.Default

            ' Shown even if the user declines the prompt below, so the report can still be saved
            ' later through btnSave_Click.
            Me.btnSave.Visible = True
            If K1MsgBox("Would you like to save the report to a text file?", False, frmMessageBox.enumMessageBoxType.YESNO, Nothing, ContentAlignment.MiddleCenter) = frmMessageBox.enumMessageBoxResult.YES Then

                SaveReport()
            End If
        Catch ex As Exception

            ' Whatever text was gathered before the exception is still displayed, so partial
            ' results are not lost.
            Me.txtReport.Text = m_strReport
            MainForm.EnableDisableForm(True)
            Me.Cursor = Cursors.Default

            K1MsgBox("An error occurred while creating the report:" & vbCrLf & vbCrLf & ex.Message, False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)

            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Returns the imported database names sorted by name and writes the matching heading into the
    ''' report. The heading depends on whether any rows came back. On any exception it returns
    ''' Nothing and writes a paragraph instead, and the caller treats that as the signal to skip the
    ''' import section.
    ''' </summary>
    Private Function GetDatabaseDataTable() As DataTable

        Try
            Dim dt As DataTable
            Dim strSQL As String = "SELECT Name FROM i_Database ORDER BY Name"
            dt = MainForm.K1Database.GetDataTableBySQL(strSQL)

            ' A zero-row table is still returned, so the caller distinguishes "no databases" from
            ' "query failed" by Nothing rather than by row count.
            If dt.Rows.Count = 0 Then
                m_strReport = m_strReport & ("No databases were imported from RecFind.") & vbCrLf & vbCrLf
            Else
                m_strReport = m_strReport & ("Record Counts from Recfind2K1 Import tables:") & vbCrLf & vbCrLf
            End If

            Return dt
        Catch ex As Exception
            m_strReport = m_strReport & "The RecFind2K1 temporary tables have been removed from the TORMEVEL database and therefor we can not get an exact count of the records imported from RecFind, we can however report the current count of all MetadataProfiles and associated EDOCs by type currently in the TORMEVEL database as listed below." & vbCrLf

            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' The box count has no database filter, so it is reported once for all imported databases
    ''' under its own heading, before the per-database blocks.
    ''' </summary>
    Private Sub ReportBoxProfiles()

        'DATABASE TOTAL BOXES
        Try
            m_strReport = m_strReport & "All RecFind Databases" & vbCrLf

            Dim strSQL As String = "SELECT Count(" & _
                                    MainForm.K1Database.SQLWord("ID") & _
                                    ") FROM i_Box"

            ' GetRecordCount is given the complete count statement. The result is appended as a
            ' tab-indented line such as "Box Profiles: 12".
            Dim lngProfileCount As Integer = MainForm.K1Database.GetRecordCount(strSQL)

            m_strReport = m_strReport & vbTab & ("Box Profiles: " & lngProfileCount) & vbCrLf
        Catch ex As Exception
            m_strReport = m_strReport & vbTab & "The RecFind2K1 Box Profile Temporary Table has been deleted since the conversion was run" & vbCrLf
        End Try

    End Sub

    ''' <summary>
    ''' Counts i_FileFolder rows whose RecFindDatabase column matches the name from i_Database. The
    ''' name is passed through clsDatabaseBase.SQLString before being placed between single quotes
    ''' in the statement.
    ''' </summary>
    Private Sub ReportFileFolders(ByVal strDB As String)
        ' Database file folder count
        Try
            Dim strSQL As String = "SELECT Count(" & _
                                    MainForm.K1Database.SQLWord("ID") & _
                                    ") FROM i_FileFolder WHERE RecFindDatabase = '" & _
                                    clsDatabaseBase.SQLString(strDB) & "'"

            Dim lngFileFolderCount As Integer = MainForm.K1Database.GetRecordCount(strSQL)

            m_strReport = m_strReport & vbTab & "File Folders: " & lngFileFolderCount & vbCrLf

        Catch ex As Exception
            'Just catch the error and don't display the count
            m_strReport = m_strReport & vbTab & "The RecFind2K1 File Folder Temporary Table has been deleted since the conversion was run" & vbCrLf
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as ReportFileFolders, applied to i_DocumentProfile.
    ''' </summary>
    Private Sub ReportDocProfiles(ByVal strDB As String)
        ' Database document profile count
        Try
            Dim strSQL As String = "SELECT Count(" & _
                                    MainForm.K1Database.SQLWord("ID") & _
                                    ") FROM i_DocumentProfile WHERE RecFindDatabase = '" & _
                                    clsDatabaseBase.SQLString(strDB) & "'"

            Dim lngProfileCount As Integer = MainForm.K1Database.GetRecordCount(strSQL)

            m_strReport = m_strReport & vbTab & ("Document Profiles: " & lngProfileCount) & vbCrLf
        Catch ex As Exception
            'Just catch the error and don't display the count
            m_strReport = m_strReport & vbTab & "The RecFind2K1 Document Profile Temporary Table has been deleted since the conversion was run." & vbCrLf

        End Try

    End Sub

    ''' <summary>
    ''' Rows from i_Attachment are reported under the "Versioned Attachments" label.
    ''' </summary>
    Private Sub ReportVersionedAttachments(ByVal strDB As String)
        'Attachments in the database
        Try
            Dim strSQL As String = "SELECT Count(" & _
                                    MainForm.K1Database.SQLWord("ID") & _
                                    ") FROM i_Attachment WHERE RecFindDatabase = '" & _
                                    clsDatabaseBase.SQLString(strDB) & "'"

            Dim lngAttachmentRecCount As Integer = MainForm.K1Database.GetRecordCount(strSQL)

            m_strReport = m_strReport & vbTab & ("Versioned Attachments: " & lngAttachmentRecCount) & vbCrLf

        Catch ex As Exception
            'Just catch the error and don't display the count
            m_strReport = m_strReport & vbTab & "The RecFind2K1 Attachment Temporary Table has been deleted since the conversion was run." & vbCrLf
        End Try

    End Sub

    ''' <summary>
    ''' Rows from i_Version, not i_Attachment, are reported as "Total Attachments" for the database.
    ''' </summary>
    Private Sub ReportTotalAttachments(ByVal strDB As String)
        '  Total attachments in this database
        Try
            Dim strSQL As String = "SELECT Count(" & _
                                    MainForm.K1Database.SQLWord("ID") & _
                                    ") FROM i_Version WHERE RecFindDatabase = '" & _
                                    clsDatabaseBase.SQLString(strDB) & "'"

            Dim lngAttachmentCount As Integer = MainForm.K1Database.GetRecordCount(strSQL)

            m_strReport = m_strReport & vbTab & ("Total Attachments: " & lngAttachmentCount) & vbCrLf
        Catch ex As Exception
            'Just catch the error and don't display the count
            m_strReport = m_strReport & vbTab & "The RecFind2K1 Version Temporary Table has been deleted since the conversion was run." & vbCrLf
        End Try

    End Sub

    ''' <summary>
    ''' Selects the id and external id of each type row joined to a table row. The table row's
    ''' database-name field must equal the metadata profile table name, so the result holds the
    ''' types defined for metadata profiles, ordered by external id. Every table and field name
    ''' comes from the SystemTable and SystemField constants wrapped by SQLWord.
    ''' </summary>
    Private Function GetMetadataProfileTypes() As DataTable

        Try
            With MainForm.K1Database
                Dim strSQL As String = "SELECT " & .SQLWord(.SystemTable.cTYPE) & "." & .SQLWord(.SystemField.cID) & "," & _
                                       " " & .SQLWord(.SystemTable.cTYPE) & "." & .SQLWord(.SystemField.cEXTERNALID) & _
                                       " FROM " & .SQLWord(.SystemTable.cTYPE) & "," & _
                                       .SQLWord(.SystemTable.cTABLE) & _
                                       " WHERE " & .SQLWord(.SystemTable.cTYPE) & "." & .SQLWord(.SystemField.cTABLEID) & _
                                       " = " & .SQLWord(.SystemTable.cTABLE) & "." & .SQLWord(.SystemField.cID) & _
                                       " AND " & .SQLWord(.SystemTable.cTABLE) & "." & .SQLWord(.SystemField.cDATABASENAME) & _
                                       " = '" & clsDatabaseBase.SQLString(.SystemTable.cMETADATAPROFILE) & "'" & _
                                       " ORDER BY " & .SQLWord(.SystemTable.cTYPE) & "." & .SQLWord(.SystemField.cEXTERNALID)

                Dim dt As DataTable = .GetDataTableBySQL(strSQL)

                ' As with the import heading, an empty table is returned rather than Nothing, so
                ' the caller's loop just runs zero times.
                If dt.Rows.Count = 0 Then
                    m_strReport = m_strReport & "There are currently no MetadataProfile Types defined in TORMEVEL." & vbCrLf & vbCrLf
                Else
                    m_strReport = m_strReport & "Record Counts from TORMEVEL tables:" & vbCrLf & vbCrLf
                End If
                Return dt

            End With
        Catch ex As Exception
            ' Returning Nothing here makes the caller skip all per-type counts.
            m_strReport = m_strReport & "An error occurred retrieving MetadataProfile Types from TORMEVEL:" & ex.Message & vbCrLf
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' The type id is an Integer, so it is concatenated into the WHERE clause without quotes. The
    ''' result appears as a line such as tab "Invoice record count: 40".
    ''' </summary>
    Private Sub ReportMetadataProfileByType(ByVal strType As String, ByVal intTypeID As Integer)
        'Total number of MetadataProfiles with this type
        Try
            With MainForm.K1Database

                Dim strSQL As String = "SELECT Count(" & .SQLWord("ID") & _
                                       ") FROM " & .SQLWord(.SystemTable.cMETADATAPROFILE) & _
                                       " WHERE " & .SQLWord(.SystemField.cTYPEID) & " = " & intTypeID

                Dim lngCount As Integer = .GetRecordCount(strSQL)

                m_strReport = m_strReport & vbTab & (strType & " record count: " & lngCount) & vbCrLf
            End With
        Catch ex As Exception
            m_strReport = m_strReport & vbTab & ("An error occurred retrieving data from the MetadataProfile table:" & ex.Message) & vbCrLf
        End Try
    End Sub

    ''' <summary>
    ''' Joins EDOC rows to their metadata profile and counts those whose profile has this type id,
    ''' whose size is not zero and whose version number is 1. The conditions are those of
    ''' ReportTotalEDOCByType plus the version filter, so for the same type this count can never
    ''' exceed the total count. Under standard SQL, rows with a null size fail the NOT ... = 0 test
    ''' and are excluded as well.
    ''' </summary>
    Private Sub ReportVersionedEDOCByType(ByVal strType As String, ByVal intTypeID As Integer)
        '  VERSIONED ATTACHMENTS BY TYPE--------------
        '  Total number of Versioned EDOCs (total EDOCs - Total Size = 0) with this Type
        Try
            With MainForm.K1Database

                Dim strSQL As String = "SELECT Count(" & .SQLWord(.SystemTable.cEDOC) & "." & .SQLWord("ID") & _
                                       ") FROM " & .SQLWord(.SystemTable.cEDOC) & ", " & _
                                         .SQLWord(.SystemTable.cMETADATAPROFILE) & _
                                       " WHERE " & .SQLWord(.SystemTable.cEDOC) & "." & _
                                         .SQLWord(.SystemField.cMETADATAPROFILEID) & " = " & _
                                         .SQLWord(.SystemTable.cMETADATAPROFILE) & "." & .SQLWord(.SystemField.cID) & _
                                       " AND " & .SQLWord(.SystemTable.cMETADATAPROFILE) & "." & _
                                         .SQLWord(.SystemField.cTYPEID) & " = " & intTypeID & _
                                       " AND NOT " & .SQLWord(.SystemTable.cEDOC) & "." & _
                                         .SQLWord(.SystemField.cSIZE) & " = 0" & _
                                       " AND " & .SQLWord(.SystemTable.cEDOC) & "." & _
                                         .SQLWord(.SystemField.cVERSIONNUMBER) & " = 1"

                Dim lngCount As Integer = .GetRecordCount(strSQL)

                m_strReport = m_strReport & vbTab & (strType & " Versioned Attachment count: " & lngCount) & vbCrLf

            End With
        Catch ex As Exception
            m_strReport = m_strReport & vbTab & ("An error occurred retrieving data from the MetadataProfile table:" & ex.Message) & vbCrLf
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same join and non-zero size filter as ReportVersionedEDOCByType but counts every
    ''' version number.
    ''' </summary>
    Private Sub ReportTotalEDOCByType(ByVal strType As String, ByVal intTypeID As Integer)
        'Total number of EDOCs with this type
        Try
            With MainForm.K1Database

                Dim strSQL As String = "SELECT Count(" & .SQLWord(.SystemTable.cEDOC) & "." & .SQLWord("ID") & _
                                       ") FROM " & .SQLWord(.SystemTable.cEDOC) & ", " & _
                                         .SQLWord(.SystemTable.cMETADATAPROFILE) & _
                                       " WHERE " & .SQLWord(.SystemTable.cEDOC) & "." & _
                                         .SQLWord(.SystemField.cMETADATAPROFILEID) & " = " & _
                                         .SQLWord(.SystemTable.cMETADATAPROFILE) & "." & .SQLWord(.SystemField.cID) & _
                                       " AND " & .SQLWord(.SystemTable.cMETADATAPROFILE) & "." & _
                                         .SQLWord(.SystemField.cTYPEID) & " = " & intTypeID & _
                                       " AND NOT " & .SQLWord(.SystemTable.cEDOC) & "." & _
                                         .SQLWord(.SystemField.cSIZE) & " = 0"

                Dim lngCount As Integer = .GetRecordCount(strSQL)

                ' The double line break closes each type's block of three lines, separating it
                ' from the next type.
                m_strReport = m_strReport & vbTab & (strType & " Total Attachment count: " & lngCount) _
                              & vbCrLf & vbCrLf

            End With
        Catch ex As Exception
            m_strReport = m_strReport & vbTab & ("An error occurred retrieving data from the MetadataProfile table:" & ex.Message) & vbCrLf
        End Try
    End Sub

    ''' <summary>
    ''' Writes what the text box currently shows, not m_strReport, to the chosen file. The False
    ''' argument overwrites an existing file instead of appending. Cancelling the dialog does
    ''' nothing, and write errors are reported in a message box.
    ''' </summary>
    Private Sub SaveReport()

        Try

            ' SaveFileDialog1 is a SaveFileDialog component.
            If Me.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' Save the text in the TextBox to the file.
                Using sw As StreamWriter = New StreamWriter(Me.SaveFileDialog1.FileName, False)
                    sw.Write(Me.txtReport.Text)
                End Using

                If K1MsgBox("Would you like to open the saved file?", False, frmMessageBox.enumMessageBoxType.YESNO, Nothing, ContentAlignment.MiddleCenter) = frmMessageBox.enumMessageBoxResult.YES Then

                    OpenFile(Me.SaveFileDialog1.FileName)

                End If

            End If
        Catch ex As Exception
            K1MsgBox("An error occurred while saving the report:" & vbCrLf & vbCrLf & ex.Message, False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
        End Try


    End Sub

    ''' <summary>
    ''' Tries three ways in turn, each only if the previous one threw. First it opens the file with
    ''' its default association. Next it shows the Windows "Open With" dialog through rundll32.
    ''' Finally it opens the containing folder. A message appears only when all three fail.
    ''' </summary>
    Private Sub OpenFile(ByVal strFile As String)
        Try
            System.Diagnostics.Process.Start(strFile)
        Catch ex1 As Exception
            Try
                Shell("rundll32.exe shell32.dll,OpenAs_RunDLL " & strFile, AppWinStyle.NormalFocus)
            Catch ex2 As Exception
                Try
                    System.Diagnostics.Process.Start(Path.GetDirectoryName(strFile))
                Catch ex3 As Exception
                    K1MsgBox("Could not open the file located at: " & strFile, False, frmMessageBox.enumMessageBoxType.OK, Nothing, ContentAlignment.MiddleCenter)
                End Try
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Reuses the same save routine, so the report can be saved after the prompt in
    ''' btnCreateReport_Click was declined.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveReport()
    End Sub
End Class
