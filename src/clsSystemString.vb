''' <summary>
''' Holds the English text for login, search and form captions and buttons. The caption entries
''' correspond to the Captions enumeration in clsDBConstants only by name (user name, password,
''' version and new file); nothing here links the two.
''' </summary>
Public Class clsSystemString

    Public Const cCAPTION_USERNAME As String = "User Name"
    Public Const cCAPTION_PASSWORD As String = "Password"
    Public Const cBUTTON_LOGIN As String = "Login"
    Public Const cBUTTON_LOGOFF As String = "Logoff"
    Public Const cBUTTON_LIST As String = "List"
    Public Const cBUTTON_FIND As String = "Find"
    Public Const cCAPTION_VERSION As String = "Version"
    Public Const cBUTTON_OK As String = "OK"
    Public Const cBUTTON_BACK As String = "Back"
    Public Const cBUTTON_LINK As String = "Link"
    Public Const cBUTTON_CANCEL As String = "Cancel"
    Public Const cCAPTION_NEWFILE As String = "New File:"
    Public Const cBUTTON_UPLOAD As String = "Upload"
    Public Const cBUTTON_APPLY As String = "Apply"
End Class
