''' <summary>
''' Holds the name of the administrator user group as a constant.
''' </summary>
Public Class clsSystemUserGroup

    Public Const cADMIN As String = "Administrator"

End Class
