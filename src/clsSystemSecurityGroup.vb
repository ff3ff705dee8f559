''' <summary>
''' Holds the name of the administrator security group as a constant.
''' </summary>
Public Class clsSystemSecurityGroup

    Public Const cADMIN As String = "Administrator"

End Class
