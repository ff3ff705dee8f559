''' <summary>
''' Holds the name of the English language as a string constant.
''' </summary>
Public Class clsSystemLanguage

    Public Const cENGLISH As String = "English"

End Class
