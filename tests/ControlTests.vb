''' <summary>
''' Checks that events reach the handlers attached to the wizard's controls. A Next button and an
''' Oracle option raise MouseEnter and MouseLeave in order, and a tab control with no pages paints
''' without throwing. Both tests call the protected On... methods through Raise, as the mouse would.
''' </summary>
Public Class ControlTests
    <Fact>
    Public Sub HoverReachesTheHandlersOfTheButtonsAndOptions()
        Dim objWizard As frmWizard = StartWizard()
        Try
            Dim objStep As ucConnection = CType(objWizard.panControl.Controls(0), ucConnection)
            ' Each control gets its own list, so the assertion checks that control's Enter before
            ' Leave and nothing from the other.
            For Each objControl As Control In {objWizard.btnNext, objStep.optOracle}
                Dim colSeen As New List(Of String)
                AddHandler objControl.MouseEnter, Sub() colSeen.Add("Enter")
                AddHandler objControl.MouseLeave, Sub() colSeen.Add("Leave")
                Raise(objControl, "OnMouseEnter", EventArgs.Empty)
                Raise(objControl, "OnMouseLeave", EventArgs.Empty)
                Assert.Equal({"Enter", "Leave"}, colSeen)
            Next
        Finally
            ' Closing in Finally means a failed assertion still closes the wizard that StartWizard
            ' showed.
            objWizard.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TabControlWithNoPagesPaints()
        Using objTabs As New ucTabControl With {.Size = New Size(200, 100)}, objBitmap As New Bitmap(200, 100), objGraphics As Graphics = Graphics.FromImage(objBitmap)
            ' The test passes if OnPaint throws nothing when there are no pages to draw.
            Raise(objTabs, "OnPaint", New PaintEventArgs(objGraphics, objTabs.ClientRectangle))
        End Using
    End Sub
End Class
