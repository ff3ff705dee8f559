''' <summary>
''' Holds the name of the standard background as a string constant.
''' </summary>
Public Class clsSystemBackground

    Public Const cBACKGROUND As String = "Standard Background"

End Class
