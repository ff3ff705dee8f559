''' <summary>
''' Holds one step of a sequence: its key, name and message, optional next-button text, the names of
''' the next and previous steps, and the user control shown for it. The step owns that control,
''' because Dispose disposes it.
''' </summary>
Public Class clsStep
    Implements IDisposable

    Private m_strStep As String
    Private m_strMessage As String
    Private m_strNextButtonText As String = ""
    Private m_strNextStep As String = ""
    Private m_strPrevStep As String = ""
    Private m_strKey As String
    Private m_objControl As clsUserControlBase

    ''' <summary>
    ''' Leaves the next-button text and the previous step empty; PrevStep can only be set later
    ''' through its property.
    ''' </summary>
    Public Sub New(ByVal strKey As String, ByVal strStep As String, ByVal strMessage As String, ByVal strNextStep As String)
        m_strKey = strKey
        m_strStep = strStep
        m_strMessage = strMessage
        m_strNextStep = strNextStep
    End Sub

    Public Sub New(ByVal strKey As String, ByVal strStep As String, ByVal strMessage As String, ByVal strNextButtonText As String, ByVal strNextStep As String)
        m_strKey = strKey
        m_strStep = strStep
        m_strMessage = strMessage
        m_strNextButtonText = strNextButtonText
        m_strNextStep = strNextStep
    End Sub

    ReadOnly Property [Step]() As String
        Get
            Return m_strStep
        End Get
    End Property

    ReadOnly Property Message() As String
        Get
            Return m_strMessage
        End Get
    End Property

    ReadOnly Property NextButtonText() As String
        Get
            Return m_strNextButtonText
        End Get
    End Property

    Property NextStep() As String
        Get
            Return m_strNextStep
        End Get
        Set(ByVal Value As String)
            m_strNextStep = Value
        End Set
    End Property

    Property PrevStep() As String
        Get
            Return m_strPrevStep
        End Get
        Set(ByVal Value As String)
            m_strPrevStep = Value
        End Set
    End Property

    ReadOnly Property Key() As String
        Get
            Return m_strKey
        End Get
    End Property

    ''' <summary>
    ''' Assigning a new control does not dispose the old one; only the control held when Dispose
    ''' runs is released.
    ''' </summary>
    Property Control() As clsUserControlBase
        Get
            Return m_objControl
        End Get
        Set(ByVal Value As clsUserControlBase)
            m_objControl = Value
        End Set
    End Property

    ''' <summary>
    ''' Clearing the field after disposing makes a repeated Dispose call do nothing. Any exception
    ''' from the control's Dispose is swallowed, so disposing a step does not throw.
    ''' </summary>
    Public Overridable Sub Dispose() Implements System.IDisposable.Dispose
        Try
            If Not m_objControl Is Nothing Then
                m_objControl.Dispose()
                m_objControl = Nothing
            End If
        Catch ex As Exception
            ' do nothing
        End Try

    End Sub

End Class
