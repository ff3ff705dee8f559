''' <summary>
''' Holds five setting key names: connection string, connection type, web service URL, install
''' directory and index directory.
''' </summary>
Public Class clsSystemSettings

    Public Const cCONNECTIONSTRING As String = "ConnectionString"
    Public Const cCONNECTIONTYPE As String = "ConnectionType"
    Public Const cWEBSERVICEURL As String = "WebServiceURL"
    Public Const cINSTALLDIR As String = "InstallDir"
    Public Const cGEMINDEXDIR As String = "GEMIndex"

End Class
