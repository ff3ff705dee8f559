''' <summary>
''' Holds the page and control file names for each form, using the same ten member names as the
''' UIForms enumeration in clsDBConstants. The entries are .aspx pages or .ascx controls, and
''' cSTANDARD points to ucTopBar.aspx.
''' </summary>
Public Class clsSystemUIForms

    Public Const cLOGIN As String = "frmLogin.aspx"
    Public Const cAPPLICATION As String = "frmApplication.aspx"
    Public Const cMAIN As String = "frmMain.aspx"
    Public Const cMENU As String = "frmMenu.aspx"
    Public Const cSTANDARD As String = "ucTopBar.aspx"
    Public Const cSEARCH_MENU As String = "frmSearchMenu.ascx"
    Public Const cSEARCH As String = "frmSearch.ascx"
    Public Const cMASK As String = "frmMask.ascx"
    Public Const cERROR As String = "frmError.aspx"
    Public Const cLOGOFF As String = "frmLogoff.aspx"

End Class
