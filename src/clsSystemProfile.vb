''' <summary>
''' Holds three profile names as string constants.
''' </summary>
Public Class clsSystemProfile

    Public Const cADMIN As String = "a"
    Public Const cADAM As String = "Morgan"
    Public Const cTEST As String = "Test"

End Class
