''' <summary>
''' Holds three person names as string constants.
''' </summary>
Public Class clsSystemPerson

    Public Const cADMIN As String = "Administrator"
    Public Const cADAM As String = "Morgan"
    Public Const cTEST As String = "Test"

End Class
