' Runs a two-step wizard: a connection step and then a report step. Each step's user control is
' built on demand and hosted in panControl. Steps sit in a dictionary keyed by name, and
' m_strCurrentKey picks the current one. GetStep creates that step's control if it is missing and
' points it back at this form. Next validates and disposes the current control, then moves along
' NextStep, skipping any step whose control asks to be skipped, and records in PrevStep the step
' it came from. Previous undoes the validation, disposes the control and returns along PrevStep;
' SetupForm must follow every key change.
Partial Public Class frmWizard

#Region "Declarations"

    ''' <summary>
    ''' These keys serve as dictionary keys, as the values of the NextStep/PrevStep links, and as
    ''' the cases GetStep matches to choose a control type.
    ''' </summary>
    Public Class clsSteps
        Public Shared cCONNECTION As String = "Connection"
        Public Shared cREPORT As String = "Report"
    End Class

    Private m_colSteps As clsStepDictionary
    ''' <summary>
    ''' Stays Nothing until the first GetStep call, which defaults it to the connection step.
    ''' </summary>
    Private m_strCurrentKey As String
    Private m_objK1DB As clsDatabaseBase
    Private m_intStep As Integer
    Private m_strOriginalConnection As String = ""
    Private m_eOriginalDatabaseType As clsDatabaseBase.enumDatabaseType

    Friend Const cFileUploadUser As String = "K1SmartClientUserName"
    Friend Const cFileUploadPassword As String = "K1SmartClientPassword"

#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Public Property K1Database() As clsDatabaseBase
        Get
            Return m_objK1DB
        End Get
        Set(ByVal Value As clsDatabaseBase)
            m_objK1DB = Value
        End Set
    End Property

    Public Property OriginalConnection() As String
        Get
            Return m_strOriginalConnection
        End Get
        Set(ByVal Value As String)
            m_strOriginalConnection = Value
        End Set
    End Property

    Public Property OriginalDatabaseType() As clsDatabaseBase.enumDatabaseType
        Get
            Return m_eOriginalDatabaseType
        End Get
        Set(ByVal Value As clsDatabaseBase.enumDatabaseType)
            m_eOriginalDatabaseType = Value
        End Set
    End Property


#Region "Form Load"

    Private Sub frmWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            UcTitleBar1.Title = cAPPNAME & " " & cVERSION

            ' Load the steps into the form

            m_colSteps = New clsStepDictionary

            ' The last argument holds a step key: the report key here, and empty for the report
            ' step below.
            m_colSteps.Add(clsSteps.cCONNECTION, New clsStep(clsSteps.cCONNECTION, "Database Connection", "Verify that the database connection is correct.  You can also change the connection at this stage.", clsSteps.cREPORT))

            m_colSteps.Add(clsSteps.cREPORT, New clsStep(clsSteps.cREPORT, "RecFind2K1 Conversion Report", "From this step, you can create a report of the data imported from the RecFind2K1 conversion program.  It also gives a count of all the MetadataProfile and associated EDOC records currently in the TORMEVEL database.", ""))

            ' Setup the form
            SetupForm()
        Catch ex As Exception
            ' The error is shown and not rethrown, so m_colSteps may be left partly filled.
            K1MsgBox("An error occurred while loading the DRM:" & vbCrLf & vbCrLf & ex.Message, True, frmMessageBox.enumMessageBoxType.OK, Nothing, System.Drawing.ContentAlignment.MiddleCenter)
            Exit Sub
        End Try

    End Sub

#End Region

#Region "Get Step"

    ''' <summary>
    ''' Returns the step for m_strCurrentKey and rebuilds its control if it was disposed or never
    ''' made.
    ''' </summary>
    Private Function GetStep() As clsStep

        If m_strCurrentKey Is Nothing Then
            m_strCurrentKey = clsSteps.cCONNECTION
        End If

        ' Get current step
        Dim objCurrentStep As clsStep = m_colSteps(m_strCurrentKey)

        ' The button handlers dispose the control and set it to Nothing whenever the wizard leaves
        ' a step, so each visit to a step builds a fresh control. A key outside the two cases
        ' leaves Control as Nothing, and the next line then fails.
        If objCurrentStep.Control Is Nothing Then

            Select Case objCurrentStep.Key
                Case clsSteps.cCONNECTION
                    objCurrentStep.Control = New ucConnection
                Case clsSteps.cREPORT
                    objCurrentStep.Control = New ucReport
            End Select

        End If

        ' Set on every call, not only when the control is created.
        objCurrentStep.Control.MainForm = Me

        GetStep = objCurrentStep

    End Function

#End Region

#Region "Setup Form"

    ''' <summary>
    ''' Makes the heading, the buttons and the hosted control match the current step.
    ''' </summary>
    Private Sub SetupForm()
        ' Get step
        Dim objStep As clsStep = GetStep()

        ' Set form mesage
        lblHeadingText.Text = objStep.Message

        ' Enable / disable appropriate buttons
        If objStep.PrevStep.Length = 0 Then
            btnPrev.Visible = False
        Else
            btnPrev.Visible = True
        End If

        ' On the last step, Done takes the place of both Next and Exit.
        If objStep.NextStep.Length = 0 Then
            btnNext.Visible = False
            btnDone.Visible = True
            btnExit.Visible = False
        Else
            btnNext.Visible = True
            btnDone.Visible = False
            btnExit.Visible = True
        End If

        If objStep.NextButtonText = "" Then
            btnNext.Text = "Next"
        Else
            btnNext.Text = objStep.NextButtonText
        End If

        ' Clearing only detaches the old control; the button handlers are what dispose it.
        panControl.Controls.Clear()

        If Not objStep.Control Is Nothing Then
            ' Step and size are set before the control is added, and InitializeForm runs only once
            ' the control is in the panel.
            objStep.Control.Step = objStep
            objStep.Control.Width = panControl.Width
            objStep.Control.Height = panControl.Height
            panControl.Controls.Add(objStep.Control)
            objStep.Control.InitializeForm()
        End If

    End Sub


#End Region

#Region "Button Clicked Events"

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            EnableDisableForm(False)

            ' Get current step
            Dim strCurrentKey As String
            Dim objStep As clsStep = GetStep()

            strCurrentKey = m_strCurrentKey

            ' If validation fails, or there is no control, nothing changes and the same control
            ' stays on screen.
            If Not objStep.Control Is Nothing AndAlso objStep.Control.ValidateForm() Then

                ' Clean up objects
                If Not objStep.Control Is Nothing Then objStep.Control.Dispose()
                ' Cleared so that GetStep builds a new control if the user comes back to this
                ' step.
                objStep.Control = Nothing

                ' Get next step
                m_strCurrentKey = objStep.NextStep
                objStep = GetStep()

                ' Each newly built control is asked SkipStep. For example, with steps A→B→C where
                ' B skips, B's control is disposed, the key moves to C, and C gets PrevStep = A,
                ' so Previous jumps straight back over B.
                Do While objStep.Control.SkipStep()
                    m_strCurrentKey = objStep.NextStep

                    If Not objStep.Control Is Nothing Then objStep.Control.Dispose()
                    objStep.Control = Nothing

                    objStep = GetStep()
                Loop

                ' Update new step
                objStep.PrevStep = strCurrentKey

                ' Setup form
                SetupForm()
            End If

            ' The form is re-enabled on both the success path and the error path.
            EnableDisableForm(True)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            EnableDisableForm(True)
            Me.Cursor = Cursors.Default
            K1MsgBox("An error occurred while navigating to the next page:" & vbCrLf & vbCrLf & ex.Message, True, frmMessageBox.enumMessageBoxType.OK, Nothing, System.Drawing.ContentAlignment.MiddleCenter)
            Exit Sub
        End Try

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            EnableDisableForm(False)

            ' Get current step
            Dim objStep As clsStep = GetStep()
            ' Lets the control reverse what its validation did, before the control is disposed.
            objStep.Control.UnvalidateForm()

            ' Returns to the key recorded by btnNext; after a skip, that is the step before the
            ' skipped ones.
            m_strCurrentKey = objStep.PrevStep

            If Not objStep.Control Is Nothing Then objStep.Control.Dispose()
            objStep.Control = Nothing

            SetupForm()

            EnableDisableForm(True)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            EnableDisableForm(True)
            Me.Cursor = Cursors.Default
            K1MsgBox("An error occurred while navigating to the previous page:" & vbCrLf & vbCrLf & ex.Message, True, frmMessageBox.enumMessageBoxType.OK, Nothing, System.Drawing.ContentAlignment.MiddleCenter)
            Exit Sub
        End Try

    End Sub

#End Region

#Region "Change Form Text"

    Public Sub SetHeadingText(ByVal strText As String)
        lblHeadingText.Text = strText
    End Sub

#End Region

#Region "Enable / Disable Form"

    ''' <summary>
    ''' Also disables the title bar's close button, so the form cannot be closed while navigation is
    ''' running.
    ''' </summary>
    Public Sub EnableDisableForm(ByVal blnEnable As Boolean)
        btnNext.Enabled = blnEnable
        btnPrev.Enabled = blnEnable
        btnExit.Enabled = blnEnable
        btnDone.Enabled = blnEnable
        UcTitleBar1.picClose.Enabled = blnEnable
    End Sub

#End Region

#Region "Close Form Events"

    ''' <summary>
    ''' All three close paths just close the form; nothing is saved or disposed here.
    ''' </summary>
    Private Sub UcTitleBar1_CloseClicked() Handles UcTitleBar1.CloseClicked
        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

#End Region

End Class
