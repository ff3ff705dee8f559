' A custom message box form. The parameterized constructor only stores the layout type, text,
' title and log path, and sets the label alignment. On Load the form shows and places the buttons
' for that type, fills the label, resizes itself around the text and sets the title bar caption.
' Each result button stores its choice in m_eResult and closes the form, so the caller reads
' Result once the form has closed. View Log opens the log file and leaves the form open.
Option Strict On
Option Explicit On

Imports System.Math
Imports System.IO
Imports Microsoft.VisualBasic
Imports Microsoft.win32
Imports System.Diagnostics

Public Class frmMessageBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Variables "
    Private m_eType As enumMessageBoxType
    ''' <summary>
    ''' Stays at zero, which matches no enumMessageBoxResult member, until a result button or the
    ''' title bar close sets it.
    ''' </summary>
    Private m_eResult As enumMessageBoxResult
    Private m_strText As String
    Private m_strTitle As String
    Private m_strLogFile As String
#End Region

#Region " Enums "
    Public Enum enumMessageBoxType
        OK = 1
        OKCANCEL = 2
        YESNO = 3
        YESNOCANCEL = 4
        VIEWLOGOK = 5
        VIEWLOGYESNO = 6
    End Enum
    Public Enum enumMessageBoxResult
        OK = 1
        CANCEL = 2
        YES = 3
        NO = 4
    End Enum
#End Region

#Region " Constructor "
    ''' <summary>
    ''' Chains to the parameterless New first so the designer controls exist before lblMessage is
    ''' touched. Text, title and type are applied later, in Load.
    ''' </summary>
    Public Sub New(ByVal eType As enumMessageBoxType, _
                   ByVal strText As String, _
                   ByVal strTitle As String, _
                   ByVal strLogFile As String, _
                   ByVal objAlign As System.Drawing.ContentAlignment)
        Me.New()

        m_eType = eType
        m_strText = strText
        m_strTitle = strTitle
        m_strLogFile = strLogFile
        Me.lblMessage.TextAlign = objAlign
    End Sub
#End Region

#Region " Properties "
    Public ReadOnly Property Result() As enumMessageBoxResult
        Get
            Result = m_eResult
        End Get
    End Property
#End Region

#Region " Form Methods "
    Private Sub frmMessageBox_Load(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles MyBase.Load
        Try
            ' Left values are fixed pixel positions for the form's designed width. AdjustLabelSize
            ' later shifts every button by half of any added width. A type outside the enum leaves
            ' no button visible.
            Select Case m_eType
                Case enumMessageBoxType.OK
                    Me.btnOK.Visible = True
                    Me.btnOK.Left = 156
                Case enumMessageBoxType.OKCANCEL
                    Me.btnOK.Visible = True
                    Me.btnOK.Left = 116
                    Me.btnCancel.Visible = True
                    Me.btnCancel.Left = 204
                Case enumMessageBoxType.YESNO
                    Me.btnYes.Visible = True
                    Me.btnYes.Left = 116
                    Me.btnNo.Visible = True
                    Me.btnNo.Left = 204
                Case enumMessageBoxType.YESNOCANCEL
                    Me.btnYes.Visible = True
                    Me.btnYes.Left = 68
                    Me.btnNo.Visible = True
                    Me.btnNo.Left = 156
                    Me.btnCancel.Visible = True
                    Me.btnCancel.Left = 244
                Case enumMessageBoxType.VIEWLOGOK
                    Me.btnOK.Visible = True
                    Me.btnOK.Left = 116
                    Me.btnViewLog.Visible = True
                    Me.btnViewLog.Left = 204
                Case enumMessageBoxType.VIEWLOGYESNO
                    Me.btnYes.Visible = True
                    Me.btnYes.Left = 68
                    Me.btnNo.Visible = True
                    Me.btnNo.Left = 156
                    Me.btnViewLog.Visible = True
                    Me.btnViewLog.Left = 244
            End Select

            Me.lblMessage.Text = m_strText
            ' Must run after the label text is set, because it sizes the form from the label's
            ' PreferredWidth and from the measured text.
            AdjustLabelSize()
            Me.UcTitleBar1.Text = m_strTitle

        Catch OExcept As Exception
            System.Windows.Forms.MessageBox.Show("An error occurred while trying to " & _
                                                 "display the XChange Message Box:" & _
                                                 ControlChars.NewLine & ControlChars.NewLine & _
                                                 OExcept.Message)
        End Try
    End Sub
    Private Sub AdjustLabelSize()
        ' -1 marks "form not widened", so the buttons shift only when a width was actually added.
        Dim iAddedWidth As Integer = -1
        Dim iAddedHeight As Integer
        Dim OTempBitmap As Bitmap
        Dim OGraphicsItem As Graphics
        Dim OMySize As SizeF

        'Adjust the width of the label
        If Me.lblMessage.PreferredWidth > Me.lblMessage.Width Then
            ' Width is capped at 60% of the working area. With a 1000 px area the cap is 600. If
            ' the text wants 800 and the form is 400, the form grows by 200 to 600 and moves 100
            ' left. If the form is already at or above the cap, nothing changes.
            If SystemInformation.WorkingArea.Width * 0.6 < Me.lblMessage.PreferredWidth Then
                If SystemInformation.WorkingArea.Width * 0.6 > Width Then
                    iAddedWidth = CInt(SystemInformation.WorkingArea.Width * 0.6 - Me.Width)
                    Me.Left -= CInt(SystemInformation.WorkingArea.Width * 0.6 - Me.Width) \ 2
                    Me.Width = CInt(SystemInformation.WorkingArea.Width * 0.6)
                End If
            Else
                ' Below the cap, the form grows by exactly the shortfall. For example, a preferred
                ' width of 450 against a label width of 300 adds 150 and moves Left by 75 to keep
                ' the form centred.
                iAddedWidth = Me.lblMessage.PreferredWidth - Me.lblMessage.Width
                Me.Left -= iAddedWidth \ 2
                Me.Width += iAddedWidth
            End If
        End If
        'Adjust the location of the data buttons
        If Not iAddedWidth < 0 Then
            With Me.btnYes
                ' Shifting each button by half the added width keeps a button group that was
                ' centred in the old width centred in the new one.
                .Left += iAddedWidth \ 2
            End With
            With Me.btnNo
                .Left += iAddedWidth \ 2
            End With
            With Me.btnOK
                .Left += iAddedWidth \ 2
            End With
            With Me.btnCancel
                .Left += iAddedWidth \ 2
            End With
            With Me.btnViewLog
                .Left += iAddedWidth \ 2
            End With
        End If
        'Adjust the height of the label
        OTempBitmap = New Bitmap(1, 1)
        OGraphicsItem = Graphics.FromImage(OTempBitmap)
        OGraphicsItem.PageUnit = GraphicsUnit.Pixel
        OMySize = OGraphicsItem.MeasureString(Me.lblMessage.Text, Me.lblMessage.Font, Me.lblMessage.Width)
        If OMySize.Height > Me.lblMessage.Height Then
            ' iAddedHeight holds the new total form height, not an increase. Form 150, label 40
            ' and text 100 give 210, and Top moves up by (210-150)\2 = 30.
            iAddedHeight = CInt(Me.Height + System.Math.Ceiling(OMySize.Height) - Me.lblMessage.Height)
            ' Height is capped at 90% of the working area, and Top moves by half the gap between
            ' that cap and the current height.
            If iAddedHeight > SystemInformation.WorkingArea.Height * 0.9 Then
                Me.Top -= CInt(SystemInformation.WorkingArea.Height * 0.9 - Me.Height) \ 2
                Me.Height = CInt(SystemInformation.WorkingArea.Height * 0.9)
            Else
                Me.Top -= (iAddedHeight - Me.Height) \ 2
                Me.Height = iAddedHeight
            End If
            ' The label always takes the full measured text height, even when the form height was
            ' capped.
            Me.lblMessage.Height = CInt(Math.Ceiling(OMySize.Height))
        End If
        ' Releases the GDI handles held by the measuring objects.
        OGraphicsItem.Dispose()
        OGraphicsItem = Nothing
        OTempBitmap.Dispose()
        OTempBitmap = Nothing
    End Sub
#End Region

#Region " Yes / No / OK / Cancel "
    Private Sub btnYes_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles btnYes.Click
        ' The result is set before Close so Result reports this choice after the form closes.
        m_eResult = enumMessageBoxResult.YES
        Me.Close()
    End Sub
    Private Sub btnNo_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnNo.Click
        m_eResult = enumMessageBoxResult.NO
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnOK.Click
        m_eResult = enumMessageBoxResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnCancel.Click
        m_eResult = enumMessageBoxResult.CANCEL
        Me.Close()
    End Sub
    Private Sub btnViewLog_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles btnViewLog.Click
        Try
            ' Opens the log only when a path was given. Process.Start hands it to the shell's
            ' associated program. If that fails, the user is shown the path so they can open it by
            ' hand.
            If Not m_strLogFile Is Nothing AndAlso m_strLogFile.Length > 0 Then
                Process.Start(m_strLogFile)
            End If
        Catch OExcept As Exception
            System.Windows.Forms.MessageBox.Show("Could not automatically open the log file. This file will have to be opened manually. The log file was saved to '" & _
                                                   m_strLogFile & "'", "Xchange Error")
        End Try
    End Sub
    Private Sub UcTitleBar1_CloseClicked() Handles UcTitleBar1.CloseClicked
        ' Closing from the custom title bar counts as Cancel, whatever buttons the layout showed.
        m_eResult = enumMessageBoxResult.CANCEL
        Me.Close()
    End Sub
#End Region

End Class
