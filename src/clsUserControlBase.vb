Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms

''' <summary>
''' Base for wizard step pages. It keeps the main form and step references, and its overridables
''' do nothing unless a page overrides them.
''' </summary>
Public Class clsUserControlBase
    Inherits System.Windows.Forms.UserControl

#Region " Member Variables "
    Protected m_objMainForm As frmWizard ' Contains Main Form Class
    Protected m_objStep As clsStep ' Contains the Step Class
#End Region

#Region " Properties "
    Public Property MainForm() As frmWizard
        Get
            Return m_objMainForm
        End Get
        Set(ByVal Value As frmWizard)
            m_objMainForm = Value
        End Set
    End Property

    Public Property [Step]() As clsStep
        Get
            Return m_objStep
        End Get
        Set(ByVal Value As clsStep)
            m_objStep = Value
        End Set
    End Property
#End Region

#Region " Public Methods "
    Public Overridable Sub InitializeForm()
        ' Default set to do nothing
        ' If needed, set this within the class containing the control
    End Sub

    ''' <summary>
    ''' Returns True, so a page that does not override this rejects nothing.
    ''' </summary>
    Public Overridable Function ValidateForm() As Boolean
        ' Default set to do nothing
        ' If needed, set this within the class containing the control
        Return (True)
    End Function

    Public Overridable Sub UnvalidateForm()
        ' Default set to do nothing
        ' If needed, set this within the class containing the control
    End Sub

    ''' <summary>
    ''' Returns False, so a page is not skipped unless it overrides this.
    ''' </summary>
    Public Overridable Function SkipStep() As Boolean
        ' Default set to do nothing
        ' If needed, set this within the class containing the control
        Return (False)
    End Function

    ''' <summary>
    ''' Disables the main form; every call must be paired with SetDefaultCursor, or the form
    ''' stays disabled. DoEvents lets the cursor change paint before long work starts.
    ''' </summary>
    Protected Sub SetWaitCursor()
        Cursor = Cursors.WaitCursor
        If (MainForm IsNot Nothing) Then
            MainForm.Cursor = Cursors.WaitCursor
            MainForm.EnableDisableForm(False)
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Undoes SetWaitCursor and re-enables the main form.
    ''' </summary>
    Protected Sub SetDefaultCursor()
        Cursor = Cursors.Default
        If (MainForm IsNot Nothing) Then
            MainForm.Cursor = Cursors.Default
            MainForm.EnableDisableForm(True)
        End If
        Application.DoEvents()
    End Sub
#End Region

#Region " Constructor "
    Public Sub New()
        ' Default size for every step page, 718 by 422 pixels.
        MyBase.Width = 718
        MyBase.Height = 422
    End Sub
#End Region

#Region " Dispose "
    ''' <summary>
    ''' Only drops the references; the main form and step themselves are not disposed here.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            m_objMainForm = Nothing
            m_objStep = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
