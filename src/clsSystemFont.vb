''' <summary>
''' Holds the default font settings: face, size, colour name, and bold and italic flags.
''' </summary>
Public Class clsSystemFont

    '-----------------------------------------------------
    ' Default Font settings
    '-----------------------------------------------------
    Public Const cFONT As String = "Arial"
    Public Const cSIZE As Integer = 12
    Public Const cCOLOR As String = "Black"
    Public Const cIS_BOLD As Boolean = True
    Public Const cIS_ITALIC As Boolean = False

End Class
