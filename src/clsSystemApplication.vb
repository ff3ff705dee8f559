''' <summary>
''' Holds the names of two application kinds as string constants.
''' </summary>
Public Class clsSystemApplication

    Public Const cSTANDARD As String = "Standard"
    Public Const cTACIT As String = "Tacit Knowledge"

End Class
