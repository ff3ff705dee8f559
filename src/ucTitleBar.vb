' A custom caption bar that replaces a form's own title bar. The label's text is copied to the
' parent window's caption, and dragging the label moves the parent form. Picture boxes act as
' minimize, maximize/restore, help and close buttons, and their hover looks come from companion
' picture boxes. The four Use flags choose which buttons appear; each setter invalidates, so the
' Paint handler lays the buttons out and sets their visibility. Closing is left to the host, which
' receives the CloseClicked event.
Partial Friend Class ucTitleBar
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        If ParentForm Is Nothing = False Then
            ' A freshly constructed control has no parent yet, so this branch is normally skipped,
            ' and the flag keeps False until picMaximize_Click sets it.
            m_blnMaximized = (ParentForm.WindowState = FormWindowState.Maximized)
        End If
    End Sub

    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with the HTCAPTION hit-test code tells Windows that the left button
    ''' was pressed on the window's caption.
    ''' </summary>
    Private Const HTCAPTION As Integer = 2
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1

    ''' <summary>
    ''' Only the constructor and picMaximize_Click update this flag, so window-state changes made by
    ''' other means leave it unchanged; it selects the normal or "2" maximize images.
    ''' </summary>
    Private m_blnMaximized As Boolean = False
    Private m_blnUseMaximize As Boolean = True
    Private m_blnUseMinimize As Boolean = True
    Private m_blnUseHelp As Boolean = True
    Private m_blnUseClose As Boolean = True

    Public Event CloseClicked()

    ''' <summary>
    ''' Text and Title both read and write lblTitle.Text, so setting either one runs
    ''' lblTitle_TextChanged and updates the parent's caption.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal Value As String)
            lblTitle.Text = Value
        End Set
    End Property

    Public Property UseMinimize() As Boolean
        Get
            Return m_blnUseMinimize
        End Get
        Set(ByVal Value As Boolean)
            m_blnUseMinimize = Value
            ' Visibility and position are not applied here; Invalidate causes a repaint, and the
            ' Paint handler reads the flag then.
            Invalidate()
        End Set
    End Property

    Public Property UseMaximize() As Boolean
        Get
            Return m_blnUseMaximize
        End Get
        Set(ByVal Value As Boolean)
            m_blnUseMaximize = Value
            Invalidate()
        End Set
    End Property

    Public Property UseHelp() As Boolean
        Get
            Return m_blnUseHelp
        End Get
        Set(ByVal Value As Boolean)
            m_blnUseHelp = Value
            Invalidate()
        End Set
    End Property

    Public Property UseClose() As Boolean
        Get
            Return m_blnUseClose
        End Get
        Set(ByVal Value As Boolean)
            m_blnUseClose = Value
            Invalidate()
        End Set
    End Property

    Public Property Icon() As Image
        Get
            Return picIcon.Image
        End Get
        Set(ByVal Value As Image)
            picIcon.Image = Value
            ' The repaint lets the Paint handler show panIcon when an image is set and hide it
            ' when the image is Nothing.
            Invalidate()
        End Set
    End Property

    Public Property Title() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal Value As String)
            lblTitle.Text = Value
        End Set
    End Property

    Private Sub lblTitle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitle.MouseDown
        ' Releasing the capture the label took on mouse-down and then posing as a caption click
        ' hands the drag to Windows, so the form follows the mouse without any move code here.
        If ParentForm Is Nothing = False Then
            ReleaseCapture()
            SendMessage(ParentForm.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub

    Private Overloads Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Integer
    Private Overloads Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Overloads Declare Function SetWindowText Lib "user32" Alias "SetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String) As Integer

    Private Sub lblTitle_TextChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
    ) Handles lblTitle.TextChanged


        ' Static keeps the flag between calls, so a nested TextChanged raised while this handler
        ' runs does nothing.
        Static blnChanging As Boolean

        If blnChanging = False Then
            blnChanging = True

            lblTitle.Text = lblTitle.Text

            If Not ParentForm Is Nothing Then
                ' Writes the label text into the parent's native window caption so both show the
                ' same title.
                SetWindowText(ParentForm.Handle.ToInt32, lblTitle.Text)

            End If
            blnChanging = False
        End If

    End Sub

    Private Sub picMinimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimize.MouseEnter
        ' Each hover handler swaps in the image held by a companion picture box: the Over image on
        ' enter and the Normal image on leave.
        picMinimize.Image = picMinimizeOver.Image
    End Sub

    Private Sub picMinimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimize.MouseLeave
        picMinimize.Image = picMinimizeNormal.Image
    End Sub

    Private Sub picClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picClose.MouseEnter
        picClose.Image = picCloseOver.Image
    End Sub

    Private Sub picClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picClose.MouseLeave
        picClose.Image = picCloseNormal.Image
    End Sub

    Private Sub picHelp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHelp.MouseEnter
        picHelp.Image = picHelpOver.Image
    End Sub

    Private Sub picHelp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHelp.MouseLeave
        picHelp.Image = picHelpNormal.Image
    End Sub

    Private Sub picMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimize.Click
        ' Minimizes the hosting form directly, with no event raised.
        ParentForm.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub picMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMaximize.Click
        ' The choice is made from the form's real WindowState, and the result is then recorded in
        ' m_blnMaximized for the image choice.
        If ParentForm.WindowState <> FormWindowState.Maximized Then
            ParentForm.WindowState = FormWindowState.Maximized
            m_blnMaximized = True
        Else
            ParentForm.WindowState = FormWindowState.Normal
            m_blnMaximized = False
        End If
    End Sub

    Private Sub picMaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMaximize.MouseEnter
        ' The "2" images stand for the maximized state, and the plain images for the normal state.
        If m_blnMaximized Then
            picMaximize.Image = picMaximizeOver2.Image
        Else
            picMaximize.Image = picMaximizeOver.Image
        End If
    End Sub

    Private Sub picMaximize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMaximize.MouseLeave
        If m_blnMaximized Then
            picMaximize.Image = picMaximizeNormal2.Image
        Else
            picMaximize.Image = picMaximizeNormal.Image
        End If
    End Sub

    Private Sub picClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picClose.Click
        ' Nothing closes here; when no handler is attached to CloseClicked, the click has no
        ' effect.
        RaiseEvent CloseClicked()
    End Sub

    Private Sub ucTitleBar_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Every button starts at the close button's position, and each enabled button shifts the
        ' buttons to its left by another 20 pixels. With close at 200 and all buttons enabled,
        ' maximize ends at 180, minimize at 160 and help at 140.
        picHelp.Left = picClose.Left
        picMinimize.Left = picClose.Left
        picMaximize.Left = picClose.Left

        If m_blnUseClose Then
            With picHelp
                .Left -= 20
            End With

            With picMaximize
                .Left -= 20
            End With

            With picMinimize
                .Left -= 20
            End With
        End If

        If m_blnUseMaximize Then
            With picHelp
                .Left -= 20
            End With

            With picMinimize
                .Left -= 20
            End With
        End If

        If m_blnUseMinimize Then
            With picHelp
                .Left -= 20
            End With
        End If

        ' The height is held to panControl's height; the inequality check sets it only once, so
        ' the repaint this causes does not loop.
        If Me.Height <> panControl.Height Then
            Me.Height = panControl.Height
        End If

        If picIcon.Image Is Nothing Then
            panIcon.Visible = False
        Else
            panIcon.Visible = True
        End If

        If m_blnUseMinimize Then
            picMinimize.Visible = True
        Else
            picMinimize.Visible = False
        End If

        If m_blnUseHelp Then
            picHelp.Visible = True
        Else
            picHelp.Visible = False
        End If

        If m_blnUseClose Then
            picClose.Visible = True
        Else
            picClose.Visible = False
        End If

        ' Resets the maximize image to the normal image for the current state on every repaint,
        ' replacing any hover image.
        If m_blnUseMaximize Then
            picMaximize.Visible = True
            If m_blnMaximized Then
                picMaximize.Image = picMaximizeNormal2.Image
            Else
                picMaximize.Image = picMaximizeNormal.Image
            End If
        Else
            picMaximize.Visible = False
        End If

    End Sub
End Class
