Public Class WizardTests
    <Fact>
    Public Sub StartOpensOnTheConnectionStep()
        Dim objWizard As frmWizard = StartWizard()
        Try
            Assert.Empty(Seen)
            Assert.IsType(Of ucConnection)(objWizard.panControl.Controls(0))
            Assert.Equal("Verify that the database connection is correct.  You can also change the connection at this stage.", objWizard.lblHeadingText.Text)
            Assert.Equal("TORMEVEL Recfind2K1 Report Module 1.4", objWizard.UcTitleBar1.Title)
            Assert.True(objWizard.btnNext.Visible And objWizard.btnExit.Visible)
            Assert.False(objWizard.btnPrev.Visible Or objWizard.btnDone.Visible)
        Finally
            objWizard.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExitAndTitleBarCloseEndTheWizard()
        Dim objWizard As frmWizard = StartWizard()
        objWizard.btnExit.PerformClick()
        Assert.True(objWizard.IsDisposed)

        objWizard = StartWizard()
        ClickPicture(objWizard.UcTitleBar1.picClose)
        Assert.True(objWizard.IsDisposed)
    End Sub

    <Fact>
    Public Sub TitleBarMinimiseMinimisesTheWizard()
        Dim objWizard As frmWizard = StartWizard()
        Try
            ClickPicture(objWizard.UcTitleBar1.picMinimize)
            Dim dteUntil As DateTime = Now.AddSeconds(5)
            While objWizard.WindowState <> FormWindowState.Minimized AndAlso Now < dteUntil
                Application.DoEvents()
            End While
            Assert.Equal(FormWindowState.Minimized, objWizard.WindowState)
        Finally
            objWizard.Close()
        End Try
    End Sub
End Class
