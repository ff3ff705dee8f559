''' <summary>
''' Checks K1MsgBox against the prompt timer. Answer queues the button names to click, and Seen
''' records each box's text, title and visible buttons, so a test can check both the result and what
''' was shown.
''' </summary>
Public Class MessageBoxTests
    Inherits WizardTest

    <Fact>
    Public Sub K1MsgBoxReturnsTheButtonClicked()
        ' The timer clicks btnNo on the YESNO box, so K1MsgBox returns NO instead of blocking.
        Answer("btnNo")
        Assert.Equal(frmMessageBox.enumMessageBoxResult.NO, K1MsgBox("Go on?", False, frmMessageBox.enumMessageBoxType.YESNO))
        ' Answer clears Seen, so Seen.Single below sees only this box, which is shown with True
        ' and titled as an error.
        Answer("btnOK")
        Assert.Equal(frmMessageBox.enumMessageBoxResult.OK, K1MsgBox("Failed.", True))
        Assert.Equal("TORMEVEL Recfind2K1 Report Module Error Message", Seen.Single().Title)
    End Sub

    <Theory>
    <InlineData(frmMessageBox.enumMessageBoxType.OK, "OK")>
    <InlineData(frmMessageBox.enumMessageBoxType.OKCANCEL, "OK,Cancel")>
    <InlineData(frmMessageBox.enumMessageBoxType.YESNO, "Yes,No")>
    <InlineData(frmMessageBox.enumMessageBoxType.YESNOCANCEL, "Cancel,Yes,No")>
    <InlineData(frmMessageBox.enumMessageBoxType.VIEWLOGOK, "OK,View Log")>
    <InlineData(frmMessageBox.enumMessageBoxType.VIEWLOGYESNO, "Yes,No,View Log")>
    Public Sub EachTypeShowsItsButtons(ByVal eType As frmMessageBox.enumMessageBoxType, ByVal strButtons As String)
        ' With nothing queued, the timer clicks the first visible button so the modal call
        ' returns.
        Answer()
        K1MsgBox("A message.", False, eType)
        Assert.Equal("TORMEVEL Recfind2K1 Report Module Message", Seen.Single().Title)
        ' Tick lists visible buttons in the order OK, Cancel, Yes, No, View Log, so YESNOCANCEL
        ' gives "Cancel,Yes,No".
        Assert.Equal(strButtons, Seen.Single().Buttons)
    End Sub
End Class
