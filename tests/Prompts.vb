' Helpers the window tests share: the wizard shown as Sub Main shows it, and a timer that
' answers the program's modal prompts the way a user would, by clicking their buttons.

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
        m_objFormWizard = New frmWizard()
        m_objFormWizard.Show()
        Application.DoEvents()
        Return m_objFormWizard
    End Function

    ''' <summary>
    ''' Each prompt shown from now on is recorded and answered with the next button name given;
    ''' once they run out, a prompt is closed with the first of its buttons.
    ''' </summary>
    Public Sub Answer(ParamArray strButtons() As String)
        Seen.Clear()
        m_colAnswers = New Queue(Of String)(strButtons)
        m_objTimer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_objTimer.Tick
        Dim objBox As frmMessageBox = Application.OpenForms.OfType(Of frmMessageBox)().FirstOrDefault(Function(f) f.Visible)
        If objBox Is Nothing Then Return
        Dim colButtons = {objBox.btnOK, objBox.btnCancel, objBox.btnYes, objBox.btnNo, objBox.btnViewLog}.Where(Function(b) b.Visible)
        Seen.Add(New Prompt With {.Text = objBox.lblMessage.Text, .Title = objBox.UcTitleBar1.Title,
                                  .Buttons = String.Join(",", colButtons.Select(Function(b) b.Text))})
        If m_colAnswers.Count > 0 Then
            colButtons.First(Function(b) b.Name = m_colAnswers.Peek()).PerformClick()
            m_colAnswers.Dequeue()
        Else
            colButtons.First().PerformClick()
        End If
    End Sub
End Module
