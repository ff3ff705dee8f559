' Helpers the window tests share: the wizard shown as Sub Main shows it, and a timer that
' answers the program's modal prompts the way a user would, by clicking their buttons.

''' <summary>
''' A test that runs with the wizard shown as Sub Main shows it; the wizard is closed after it.
''' </summary>
Public MustInherit Class WizardTest
    Implements IDisposable

    Protected ReadOnly m_objWizard As frmWizard = StartWizard()

    Public Sub Dispose() Implements IDisposable.Dispose
        m_objWizard.Close()
    End Sub
End Class

Public Class Prompt
    Public Text As String
    Public Title As String
    Public Buttons As String
End Class

Public Module Prompts
    Public ReadOnly Seen As New List(Of Prompt)
    Private m_colAnswers As Queue(Of String)
    Private WithEvents m_objTimer As New Timer With {.Interval = 50}

    Public Function StartWizard() As frmWizard
        Answer()
        m_objFormWizard = New frmWizard()
        m_objFormWizard.Show()
        Application.DoEvents()
        Return m_objFormWizard
    End Function

    Public Sub Enter(ByVal objStep As ucConnection, ByVal strServer As String, ByVal strDatabase As String, ByVal strUser As String, ByVal strPassword As String)
        objStep.txtServer.Text = strServer
        objStep.txtDatabase.Text = strDatabase
        objStep.txtUserName.Text = strUser
        objStep.txtPassword.Text = strPassword
    End Sub

    ''' <summary>
    ''' Fills in the connection step, presses Test and returns the one message that it shows.
    ''' </summary>
    Public Function TestShows(ByVal objStep As ucConnection, ByVal strServer As String, ByVal strDatabase As String, ByVal strUser As String, ByVal strPassword As String) As String
        Enter(objStep, strServer, strDatabase, strUser, strPassword)
        Answer()
        objStep.btnTest.PerformClick()
        Return Seen.Single().Text
    End Function

    ''' <summary>
    ''' Fills in the connection step as a user would and presses Next.
    ''' </summary>
    Public Sub Connect(ByVal objWizard As frmWizard, ByVal blnOracle As Boolean, ByVal strServer As String, ByVal strDatabase As String, ByVal strUser As String, ByVal strPassword As String)
        Dim objStep As ucConnection = CType(objWizard.panControl.Controls(0), ucConnection)
        If blnOracle Then objStep.optOracle.PerformClick()
        Enter(objStep, strServer, strDatabase, strUser, strPassword)
        objWizard.btnNext.PerformClick()
    End Sub

    ''' <summary>
    ''' Each prompt shown from now on is recorded and answered with the next button name given
    ''' (for a system dialog, Cancel or else its accept button); once they run out, a prompt is
    ''' closed with the first of its buttons.
    ''' </summary>
    Public Sub Answer(ParamArray strButtons() As String)
        Seen.Clear()
        m_colAnswers = New Queue(Of String)(strButtons)
        m_objTimer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_objTimer.Tick
        Dim objForm As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        Dim strAnswer As String = If(m_colAnswers.Count > 0, m_colAnswers.Peek(), Nothing)
        Dim objBox As frmMessageBox = TryCast(objForm, frmMessageBox)
        If objForm Is Nothing Then
            Return
        ElseIf objBox Is Nothing Then
            ' A dialog of the system's, such as Save As: its accept button, or Cancel when so answered;
            ' one with neither is closed.
            Seen.Add(New Prompt With {.Text = objForm.Text})
            Dim objButton As Button = CType(If(strAnswer = "Cancel", objForm.CancelButton, objForm.AcceptButton), Button)
            If objButton Is Nothing Then objForm.Close() Else objButton.PerformClick()
        Else
            Dim colButtons = {objBox.btnOK, objBox.btnCancel, objBox.btnYes, objBox.btnNo, objBox.btnViewLog}.Where(Function(b) b.Visible)
            Seen.Add(New Prompt With {.Text = objBox.lblMessage.Text, .Title = objBox.UcTitleBar1.Title,
                                      .Buttons = String.Join(",", colButtons.Select(Function(b) b.Text))})
            If strAnswer Is Nothing Then
                colButtons.First().PerformClick()
            Else
                colButtons.First(Function(b) b.Name = strAnswer).PerformClick()
            End If
        End If
        If Not strAnswer Is Nothing Then m_colAnswers.Dequeue()
    End Sub

    Public Sub ClickPicture(ByVal objPicture As PictureBox)
        Raise(objPicture, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Calls a control's own protected On... method, as the mouse would.
    ''' </summary>
    Public Sub Raise(ByVal objControl As Control, ByVal strMethod As String, ByVal objArgs As EventArgs)
        GetType(Control).GetMethod(strMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objControl, {objArgs})
    End Sub
End Module
