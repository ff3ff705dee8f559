''' <summary>
''' Holds the names of the three string kinds: button, caption and error message.
''' </summary>
Public Class clsSystemType

    Public Const cSTRING_BUTTON As String = "Button"
    Public Const cSTRING_CAPTION As String = "Caption"
    Public Const cSTRING_ERRORMESSAGE As String = "Error Message"

End Class
