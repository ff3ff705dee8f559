''' <summary>
''' Holds the icon names for each object type, with over and down variants for people and
''' securities. The values are identical to the icon constants in clsSystemEDOC, so both sets give
''' the same text for the same member name.
''' </summary>
Public Class clsSystemIcon

    '#####################
    ' Icon Names
    '######################
    Public Const cICON_OBJECT As String = "Objects"
    Public Const cICON_BACKGROUND As String = "Backgrounds"
    Public Const cICON_BUTTON As String = "Buttons"
    Public Const cICON_CAPTION As String = "Captions"
    Public Const cICON_EDOC As String = "EDOCs"
    Public Const cICON_ERRORMESSAGE As String = "Error Messages"
    Public Const cICON_FIELD As String = "Fields"
    Public Const cICON_LANGUAGE As String = "Languages"
    Public Const cICON_PERSON As String = "People"
    Public Const cICON_SECURITY As String = "Securities"
    Public Const cICON_TABLE As String = "Tables"
    Public Const cICON_HOVER_PERSON As String = "People (Over)"
    Public Const cICON_DOWN_PERSON As String = "People (Down)"
    Public Const cICON_HOVER_SECURITY As String = "Securities (Over)"
    Public Const cICON_DOWN_SECURITY As String = "Securities (Down)"

End Class
