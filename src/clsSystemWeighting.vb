''' <summary>
''' Holds ten authority levels as display text, declared in order from rumour to absolutely
''' verifiable evidence. That declaration order is the only ranking here; nothing assigns the levels
''' numbers, so code cannot compare them by value through this class.
''' </summary>
Public Class clsSystemWeighting

    ' initial levels..
    Public Const cRUMOUR As String = "Rumour"
    Public Const cSOME_AUTHORITY As String = "Some authority"
    Public Const cGOOD_AUTHORITY As String = "Good authority"
    Public Const cRESEPECTED_AUTHORITY As String = "Respected authority"
    Public Const cTRUSTED_AUTHORITY As String = "Trusted authority"
    Public Const cGUARANTEED_AUTHORITY As String = "Guaranteed authority"
    Public Const cKNOWN_FACT As String = "Known fact"
    Public Const cPERSONALLY_VERIFIED As String = "Personally verified"
    Public Const cMULTIPLE_VERIFICATIONS As String = "Multiple written verifications, including personal"
    Public Const cABSOLUTELY_VERIFIABLE As String = "Absolutely verifiable, evidence standard"

End Class
