''' <summary>
''' Checks the wizard's opening state, heading, title and buttons, and that Exit, the title bar
''' close and minimise act on the form.
''' </summary>
Public Class WizardTests
    Inherits WizardTest

    <Fact>
    Public Sub StartOpensOnTheConnectionStep()
        Assert.Empty(Seen)
        Assert.IsType(Of ucConnection)(m_objWizard.panControl.Controls(0))
        Assert.Equal("Verify that the database connection is correct.  You can also change the connection at this stage.", m_objWizard.lblHeadingText.Text)
        Assert.Equal("TORMEVEL Recfind2K1 Report Module 1.4", m_objWizard.UcTitleBar1.Title)
        Assert.True(m_objWizard.btnNext.Visible And m_objWizard.btnExit.Visible)
        Assert.False(m_objWizard.btnPrev.Visible Or m_objWizard.btnDone.Visible)
    End Sub

    <Fact>
    Public Sub ExitAndTitleBarCloseEndTheWizard()
        m_objWizard.btnExit.PerformClick()
        Assert.True(m_objWizard.IsDisposed)

        ' The first wizard is disposed, so a new one is started for the title bar check.
        Dim objWizard As frmWizard = StartWizard()
        ClickPicture(objWizard.UcTitleBar1.picClose)
        Assert.True(objWizard.IsDisposed)
    End Sub

    <Fact>
    Public Sub TitleBarMinimiseMinimisesTheWizard()
        ClickPicture(m_objWizard.UcTitleBar1.picMinimize)
        ' The minimise can take effect after the click returns, so messages are pumped for up to
        ' five seconds before the state is checked.
        Dim dteUntil As DateTime = Now.AddSeconds(5)
        While m_objWizard.WindowState <> FormWindowState.Minimized AndAlso Now < dteUntil
            Application.DoEvents()
        End While
        Assert.Equal(FormWindowState.Minimized, m_objWizard.WindowState)
    End Sub
End Class
