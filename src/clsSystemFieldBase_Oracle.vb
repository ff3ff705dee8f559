''' <summary>
''' Supplies the field names used on Oracle by overriding read-only string properties of
''' RecFind2K1Report.clsSystemFieldBase, each getter returning one fixed literal. A caller holding a
''' clsSystemFieldBase reference to an instance of this class gets these strings through virtual
''' dispatch, and any base member not overridden here keeps its base value. No state is kept, so the
''' properties can be read in any order and any number of times. Many names share the short forms of
''' the Oracle table names in clsSystemTableBase_Oracle, such as Dept, MDP, RecCat, CorpVocab and
''' SecurityGrp, so a change on one side should be checked against the other.
''' </summary>
Public Class clsSystemFieldBase_Oracle
    Inherits RecFind2K1Report.clsSystemFieldBase
    Overrides ReadOnly Property cDEPARTMENTDIVSIONID() As String
        Get
            ' Uses the same "Dept" shortening as clsSystemTableBase_Oracle.cDEPARTMENTDIVISION,
            ' which returns "DeptDivision", so this field name is that table name followed by
            ' "ID".
            Return "DeptDivisionID"
        End Get
    End Property

    Overrides ReadOnly Property cAUDIT() As String
        Get
            ' Callers should read the name through the property rather than write "bAudit" as a
            ' literal, because only the property lets a base-typed reference yield the value
            ' chosen here.
            Return "bAudit"
        End Get
    End Property

    Overrides ReadOnly Property cSIZE() As String
        Get
            Return "iSize"
        End Get
    End Property

    Overrides ReadOnly Property cNEWMETADATAPROFILEID() As String
        Get
            Return "NewMDPID"
        End Get
    End Property

    Overrides ReadOnly Property cMETADATAPROFILEID() As String
        Get
            ' The "MDP" part matches clsSystemTableBase_Oracle.cMETADATAPROFILE, which returns
            ' "MDP". The New, Source, Link and Parent variants around it put their qualifier in
            ' front, for example "Parent" + "MDPID" = "ParentMDPID".
            Return "MDPID"
        End Get
    End Property

    Overrides ReadOnly Property cSOURCEMETADATAPROFILEID() As String
        Get
            Return "SourceMDPID"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMETADATAPROFILEID() As String
        Get
            Return "LinkMDPID"
        End Get
    End Property

    Overrides ReadOnly Property cPARENTMETADATAPROFILEID() As String
        Get
            Return "ParentMDPID"
        End Get
    End Property

    Overrides ReadOnly Property cPARENTRETENTIONCODEID() As String
        Get
            ' "Retention" matches clsSystemTableBase_Oracle.cRETENTIONCODE, which drops the "Code"
            ' of the base "RetentionCode". cCHILDRETENTIONCODEID and cRETENTIONCODEID follow the
            ' same shortening.
            Return "ParentRetentionID"
        End Get
    End Property

    Overrides ReadOnly Property cCHILDRETENTIONCODEID() As String
        Get
            Return "ChildRetentionID"
        End Get
    End Property

    Overrides ReadOnly Property cRECORDCATEGORYID() As String
        Get
            ' "RecCat" is the form clsSystemTableBase_Oracle.cRECORDCATEGORY returns, and
            ' "SuppMarkup" below matches its cSUPPLEMENTALMARKUP.
            Return "RecCatID"
        End Get
    End Property

    Overrides ReadOnly Property cSUPPLEMENTALMARKUPID() As String
        Get
            Return "SuppMarkupID"
        End Get
    End Property

    Overrides ReadOnly Property cPREREQUISITEWORKFLOWID() As String
        Get
            Return "PrereqWorkFlowID"
        End Get
    End Property

    Overrides ReadOnly Property cCORPORATEVOCABULARYID() As String
        Get
            ' "CorpVocab", and "SecurityGrp" in cSECURITYGROUPID, match what cCORPORATEVOCABULARY
            ' and cSECURITYGROUP return in clsSystemTableBase_Oracle.
            Return "CorpVocabID"
        End Get
    End Property

    Overrides ReadOnly Property cSECURITYGROUPID() As String
        Get
            Return "SecurityGrpID"
        End Get
    End Property

    ''' <summary>
    ''' The brackets are required because VB names are case-insensitive and cDATE would otherwise
    ''' clash with the CDate conversion keyword. Callers can still write the name without brackets
    ''' after a dot.
    ''' </summary>
    Overrides ReadOnly Property [cDATE]() As String
        Get
            Return "dDate"
        End Get
    End Property

    Overrides ReadOnly Property cSOLICITCURRENCYPERIODID() As String
        Get
            ' The ID and unit names share the prefix "SolicitationCurrencyPRD" and differ only in
            ' the trailing "ID" or "Unit", so the pair should be renamed together.
            Return "SolicitationCurrencyPRDID"
        End Get
    End Property

    Overrides ReadOnly Property cSOLICITCURRENCYPERIODUNIT() As String
        Get
            Return "SolicitationCurrencyPRDUnit"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONEPERIODID() As String
        Get
            ' Every lifecycle name is "LC", the stage number 1 to 4, an underscore, then a suffix
            ' shared by all four stages; stage three's due date, for example, is "LC3_" +
            ' "DueDate" = "LC3_DueDate". The seven suffixes are PeriodID, StartingEventID,
            ' PeriodAfterStartingEvent, RActionID, CustodyEntityID, DueDate and ActualDate.
            Return "LC1_PeriodID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWOPERIODID() As String
        Get
            Return "LC2_PeriodID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREEPERIODID() As String
        Get
            Return "LC3_PeriodID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURPERIODID() As String
        Get
            Return "LC4_PeriodID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONESTARTINGEVENTID() As String
        Get
            Return "LC1_StartingEventID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWOSTARTINGEVENTID() As String
        Get
            Return "LC2_StartingEventID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREESTARTINGEVENTID() As String
        Get
            Return "LC3_StartingEventID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURSTARTINGEVENTID() As String
        Get
            Return "LC4_StartingEventID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONEPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LC1_PeriodAfterStartingEvent"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWOPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LC2_PeriodAfterStartingEvent"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREEPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LC3_PeriodAfterStartingEvent"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LC4_PeriodAfterStartingEvent"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONERACTIONID() As String
        Get
            Return "LC1_RActionID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWORACTIONID() As String
        Get
            Return "LC2_RActionID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREERACTIONID() As String
        Get
            Return "LC3_RActionID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURRACTIONID() As String
        Get
            Return "LC4_RActionID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONECUSTODYENTITYID() As String
        Get
            Return "LC1_CustodyEntityID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWOCUSTODYENTITYID() As String
        Get
            Return "LC2_CustodyEntityID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREECUSTODYENTITYID() As String
        Get
            Return "LC3_CustodyEntityID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURCUSTODYENTITYID() As String
        Get
            Return "LC4_CustodyEntityID"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONEDUEDATE() As String
        Get
            ' The four DueDate names pair stage by stage with the four ActualDate names that
            ' follow.
            Return "LC1_DueDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWODUEDATE() As String
        Get
            Return "LC2_DueDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREEDUEDATE() As String
        Get
            Return "LC3_DueDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURDUEDATE() As String
        Get
            Return "LC4_DueDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEONEACTUALDATE() As String
        Get
            Return "LC1_ActualDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETWOACTUALDATE() As String
        Get
            Return "LC2_ActualDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLETHREEACTUALDATE() As String
        Get
            Return "LC3_ActualDate"
        End Get
    End Property

    Overrides ReadOnly Property cLIFECYCLEFOURACTUALDATE() As String
        Get
            Return "LC4_ActualDate"
        End Get
    End Property

    Overrides ReadOnly Property cRETENTIONCODEID() As String
        Get
            ' This is the unqualified form of the "ParentRetentionID" and "ChildRetentionID" names
            ' above, with the same "Retention" shortening.
            Return "RetentionID"
        End Get
    End Property

    Overrides ReadOnly Property cLEVEL() As String
        Get
            ' The property is named only for a level, but the value carries a "Title" qualifier.
            ' cROW's "SpaceRow" below does the same with "Space".
            Return "TitleLevel"
        End Get
    End Property

    Overrides ReadOnly Property cDEPARTMENTREPORTSTODEPARTMENTDIVISIONID() As String
        Get
            ' Keeps the full word "Department", where cDEPARTMENTDIVSIONID uses "Dept".
            Return "DepartmentReportsToID"
        End Get
    End Property

    Overrides ReadOnly Property cORIGINATINGORGANISATIONENTITYID() As String
        Get
            ' The property spells "ORGANISATION" and includes "ENTITY", while the literal spells
            ' "Organization" and has no "Entity", so a search on one spelling misses the other.
            Return "OriginatingOrganizationID"
        End Get
    End Property

    Overrides ReadOnly Property cROW() As String
        Get
            Return "SpaceRow"
        End Get
    End Property
End Class
