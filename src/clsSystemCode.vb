''' <summary>
''' Holds the Active and Inactive status names as string constants.
''' </summary>
Public Class clsSystemCode

    Public Const cACTIVE As String = "Active"
    Public Const cINACTIVE As String = "Inactive"

End Class
