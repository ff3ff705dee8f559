''' <summary>
''' Holds the name of the incident auto-number format as a constant.
''' </summary>
Public Class clsSystemAutoNumberFormat

    Public Const cIncident As String = "Incident Format Number"

End Class
