''' <summary>
''' Holds the display names of the record actions, from Search to Range. Unlike the Methods
''' enumeration in clsDBConstants, it has no entries for save-search, replay or new-part, and it
''' carries no numbers, so these names cannot be matched to enumeration values through this class.
''' </summary>
Public Class clsSystemMethods

    Public Const cSEARCH As String = "Search"
    Public Const cADD As String = "Add"
    Public Const cMODIFY As String = "Modify"
    Public Const cDELETE As String = "Delete"
    Public Const cPROCESS As String = "Process"
    Public Const cMOVE As String = "Move"
    Public Const cSORT As String = "Sort"
    Public Const cREQUEST As String = "Request"
    Public Const cPRINT As String = "Print"
    Public Const cVIEW As String = "View"
    Public Const cCLONE As String = "Clone"
    Public Const cSELECT As String = "Select"
    Public Const cSAVEAS As String = "Save As"
    Public Const cIMPORT As String = "Import"
    Public Const cEXPORT As String = "Export"
    Public Const cEXTERNALID As String = "External ID"
    Public Const cBARCODE As String = "Barcode"
    Public Const cMETADATA As String = "Metadata"
    Public Const cRANGE As String = "Range"

End Class
