''' <summary>
''' Holds string names for the standard background, the main button and the icon EDOCs. The icon
''' names cover object types such as people, securities and tables, with over and down variants for
''' people and securities. These icon values match the constants in clsSystemIcon value for value.
''' </summary>
Public Class clsSystemEDOC

    Public Const cBACKGROUND As String = "Standard Background"
    Public Const cBUTTON_MAIN As String = "Standard Button"
    '-----------------------
    ' Icon EDOC Names
    '-----------------------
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
