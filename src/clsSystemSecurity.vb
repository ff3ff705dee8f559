''' <summary>
''' Holds the name of the basic security level as a constant.
''' </summary>
Public Class clsSystemSecurity

    Public Const cBASIC As String = "Basic"

End Class
