''' <summary>
''' Holds database table names as Overridable read-only properties, each returning a fixed literal
''' with no state. Plain entity tables return the entity name, such as "Person" or "Department".
''' Link tables are "Link" followed by the two things they join, such as "LinkMailListPerson".
''' clsSystemTableBase_Oracle overrides a subset with shorter names, so a reference of this type
''' yields the Oracle form only when the instance is that subclass. Members without an Oracle
''' override return the names here on both paths, so renaming one changes it for every database.
''' </summary>
Public Class clsSystemTableBase

#Region " Table Members "

    Overridable ReadOnly Property cACCESSGROUP() As String
        Get
            ' Not overridden in clsSystemTableBase_Oracle, so "AccessGroup" is used unchanged
            ' there, while cACCESSRIGHT below is overridden.
            Return "AccessGroup"
        End Get
    End Property

    Overridable ReadOnly Property cACCESSRIGHT() As String
        Get
            ' The property name does not follow the Link pattern of its value. The Oracle override
            ' returns "L_AccessGroupSecurity", replacing "Link" with "L_" as it does for every
            ' name in this class that begins with "Link".
            Return "LinkAccessGroupSecurity"
        End Get
    End Property

    Overridable ReadOnly Property cAUTOFILL() As String
        Get
            Return "AutoFill"
        End Get
    End Property

    Overridable ReadOnly Property cAUTONUMBERFORMAT() As String
        Get
            Return "AutoNumberFormat"
        End Get
    End Property

    Overridable ReadOnly Property cAUTONUMBERFORMATMULTIPLESEQUENCE() As String
        Get
            ' The Oracle class drops the AutoNumberFormat part and returns "MultipleSequence",
            ' which is also the tail of clsSystemStoredProcedureBase.cGETMULTIPLESEQUENCE's
            ' "GetMultipleSequence".
            Return "AutoNumberFormatMultipleSequence"
        End Get
    End Property

    Overridable ReadOnly Property cBACKGROUND() As String
        Get
            Return "Background"
        End Get
    End Property

    Overridable ReadOnly Property cBoxType() As String
        Get
            Return "BoxType"
        End Get
    End Property

    Overridable ReadOnly Property cBUTTON() As String
        Get
            Return "Button"
        End Get
    End Property

    Overridable ReadOnly Property cCAPTION() As String
        Get
            Return "Caption"
        End Get
    End Property

    Overridable ReadOnly Property cCLOSETYPE() As String
        Get
            Return "CloseType"
        End Get
    End Property

    Overridable ReadOnly Property cCOLOR() As String
        Get
            Return "Color"
        End Get
    End Property

    Overridable ReadOnly Property cCORPORATEVOCABULARY() As String
        Get
            ' The Oracle class returns "CorpVocab". The three LinkCorporateVocabulary names below
            ' use the same CorpVocab form there, for example "L_CorpVocabPrefTerms".
            Return "CorporateVocabulary"
        End Get
    End Property

    Overridable ReadOnly Property cDEPARTMENT() As String
        Get
            Return "Department"
        End Get
    End Property

    Overridable ReadOnly Property cDEPARTMENTDIVISION() As String
        Get
            ' Department, Division and DepartmentDivision are separate names. Only this one has an
            ' Oracle override, "DeptDivision", so "Department" and "Division" stay unchanged.
            Return "DepartmentDivision"
        End Get
    End Property

    Overridable ReadOnly Property cDIVISION() As String
        Get
            Return "Division"
        End Get
    End Property

    Overridable ReadOnly Property cDOCUMENTTYPE() As String
        Get
            Return "DocumentType"
        End Get
    End Property

    Overridable ReadOnly Property cEDOC() As String
        Get
            Return "EDOC"
        End Get
    End Property

    Overridable ReadOnly Property cEMAILNOTIFICATION() As String
        Get
            Return "EmailNotification"
        End Get
    End Property

    Overridable ReadOnly Property cENTITY() As String
        Get
            Return "Entity"
        End Get
    End Property

    Overridable ReadOnly Property cERRORMESSAGE() As String
        Get
            Return "ErrorMessage"
        End Get
    End Property

    Overridable ReadOnly Property cFIELD() As String
        Get
            Return "Field"
        End Get
    End Property

    Overridable ReadOnly Property cFIELDLINK() As String
        Get
            Return "FieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cFILTER() As String
        Get
            Return "Filter"
        End Get
    End Property

    Overridable ReadOnly Property cFONT() As String
        Get
            Return "Font"
        End Get
    End Property

    Overridable ReadOnly Property cICON() As String
        Get
            Return "Icon"
        End Get
    End Property

    Overridable ReadOnly Property cINCIDENT() As String
        Get
            Return "Incident"
        End Get
    End Property

    Overridable ReadOnly Property cLANGUAGE() As String
        Get
            Return "Language"
        End Get
    End Property

    Overridable ReadOnly Property cLANGUAGESTRING() As String
        Get
            Return "LanguageString"
        End Get
    End Property

    Overridable ReadOnly Property cLINKMAILLISTDEPARTMENT() As String
        Get
            Return "LinkMailListDepartment"
        End Get
    End Property

    Overridable ReadOnly Property cLINKMAILLISTPERSON() As String
        Get
            Return "LinkMailListPerson"
        End Get
    End Property

    Overridable ReadOnly Property cLINKMETADATAPROFILE() As String
        Get
            ' Links a metadata profile to another metadata profile, so the entity name appears
            ' twice. The Oracle class shortens both halves to give "L_MDPMDP".
            Return "LinkMetadataProfileMetadataProfile"
        End Get
    End Property

    Overridable ReadOnly Property cLINKMETADATAPROFILESUPPLEMENTALMARKUP() As String
        Get
            Return "LinkMetadataProfileSupplementalMarkup"
        End Get
    End Property

    Overridable ReadOnly Property cLINKMETADATAPROFILECODES() As String
        Get
            Return "LinkMetadataProfileCodes"
        End Get
    End Property

    Overridable ReadOnly Property cLINKPROFILEACCESSGROUP() As String
        Get
            Return "LinkProfileAccessGroup"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTITLETITLE() As String
        Get
            ' Like cLINKMETADATAPROFILE, this and cLINKRETENTIONCODERETENTIONCODE repeat one
            ' entity name. They become "L_TitleTitle" and "L_RetentionRetention" on Oracle.
            Return "LinkTitleTitle"
        End Get
    End Property

    Overridable ReadOnly Property cLINKRETENTIONCODERETENTIONCODE() As String
        Get
            Return "LinkRetentionCodeRetentionCode"
        End Get
    End Property

    Overridable ReadOnly Property cLINKCORPORATEVOCABULARYPREFERREDTERMS() As String
        Get
            Return "LinkCorporateVocabularyPreferredTerms"
        End Get
    End Property

    Overridable ReadOnly Property cLINKCORPORATEVOCABULARYBROADERNARROWER() As String
        Get
            Return "LinkCorporateVocabularyBroaderNarrower"
        End Get
    End Property

    Overridable ReadOnly Property cLINKCORPORATEVOCABULARYRELATEDTERMS() As String
        Get
            Return "LinkCorporateVocabularyRelatedTerms"
        End Get
    End Property

    Overridable ReadOnly Property cTABLEMETHOD() As String
        Get
            ' Has no Oracle override, although cTABLE becomes "K1Table" there, so on Oracle
            ' "TableMethod" and the table name no longer share a prefix.
            Return "TableMethod"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTACITCORPORATEVOCABULARY() As String
        Get
            Return "LinkTacitCorporateVocabulary"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTACITENTITY() As String
        Get
            Return "LinkTacitEntity"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTACITPERSON() As String
        Get
            Return "LinkTacitPerson"
        End Get
    End Property

    Overridable ReadOnly Property cLINKDEPARTMENTDIVISIONLOCATION() As String
        Get
            Return "LinkDepartmentDivisionLocation"
        End Get
    End Property

    Overridable ReadOnly Property cLINKMETADATAPROFILEWORKFLOW() As String
        Get
            Return "LinkMetadataProfileWorkFlow"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTACITPRODUCTSERVICE() As String
        Get
            Return "LinkTacitProductService"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTACITWWW() As String
        Get
            Return "LinkTacitWWW"
        End Get
    End Property

    Overridable ReadOnly Property cLINKSECURITYGROUPTABLE() As String
        Get
            ' The four LinkSecurityGroup names become "L_SecurityGrp..." on Oracle, matching the
            ' "SecurityGrp" that cSECURITYGROUP returns there.
            Return "LinkSecurityGroupTable"
        End Get
    End Property

    Overridable ReadOnly Property cLINKSECURITYGROUPTABLEMETHOD() As String
        Get
            Return "LinkSecurityGroupTableMethod"
        End Get
    End Property

    Overridable ReadOnly Property cLINKSECURITYGROUPFIELD() As String
        Get
            Return "LinkSecurityGroupField"
        End Get
    End Property

    Overridable ReadOnly Property cLINKSECURITYGROUPSECURITY() As String
        Get
            Return "LinkSecurityGroupSecurity"
        End Get
    End Property

    Overridable ReadOnly Property cLINKSOLICITATIONCORPORATEVOCABULARY() As String
        Get
            Return "LinkSolicitationCorporateVocabulary"
        End Get
    End Property

    Overridable ReadOnly Property cLINKSOLICITATIONMAILLIST() As String
        Get
            Return "LinkSolicitationMailList"
        End Get
    End Property

    Overridable ReadOnly Property cLINKUIFORMBUTTON() As String
        Get
            ' The four LinkUIForm names keep "UIForm" on Oracle and change only the prefix, for
            ' example "L_UIFormButton". cUIFORM itself is not overridden.
            Return "LinkUIFormButton"
        End Get
    End Property

    Overridable ReadOnly Property cLINKUIFORMCAPTION() As String
        Get
            Return "LinkUIFormCaption"
        End Get
    End Property

    Overridable ReadOnly Property cLINKUIFORMERRORMESSAGE() As String
        Get
            Return "LinkUIFormErrorMessage"
        End Get
    End Property

    Overridable ReadOnly Property cLINKUIFORMMETHOD() As String
        Get
            Return "LinkUIFormMethod"
        End Get
    End Property

    Overridable ReadOnly Property cLOCATION() As String
        Get
            Return "Location"
        End Get
    End Property

    Overridable ReadOnly Property cMAILLIST() As String
        Get
            Return "MailList"
        End Get
    End Property

    Overridable ReadOnly Property cMEDIATYPE() As String
        Get
            Return "MediaType"
        End Get
    End Property

    Overridable ReadOnly Property cMETADATAPROFILE() As String
        Get
            ' The Oracle class returns "MDP". This short form also appears in the Oracle field
            ' names, such as "MDPID", and in link names such as "L_MDPCodes".
            Return "MetadataProfile"
        End Get
    End Property

    Overridable ReadOnly Property cMETHOD() As String
        Get
            Return "Method"
        End Get
    End Property

    Overridable ReadOnly Property cMOVEMENT() As String
        Get
            ' "Movement" is also the object part of clsSystemStoredProcedureBase's
            ' "Movement_GetLatest", and cPROFILE's "Profile" is the object part of
            ' "Profile_Login".
            Return "Movement"
        End Get
    End Property

    Overridable ReadOnly Property cPARAMETER() As String
        Get
            Return "Parameter"
        End Get
    End Property

    Overridable ReadOnly Property cPERIOD() As String
        Get
            Return "Period"
        End Get
    End Property

    Overridable ReadOnly Property cPERSON() As String
        Get
            Return "Person"
        End Get
    End Property

    Overridable ReadOnly Property cPRODUCT() As String
        Get
            Return "Product"
        End Get
    End Property

    Overridable ReadOnly Property cPRODUCTSERVICE() As String
        Get
            Return "ProductService"
        End Get
    End Property

    Overridable ReadOnly Property cPROFILE() As String
        Get
            Return "Profile"
        End Get
    End Property

    Overridable ReadOnly Property cRECORDCATEGORY() As String
        Get
            ' This member and cRETENTIONCODE below are overridden on Oracle as "RecCat" and
            ' "Retention". cREQUEST, between them, is not.
            Return "RecordCategory"
        End Get
    End Property

    Overridable ReadOnly Property cREQUEST() As String
        Get
            Return "Request"
        End Get
    End Property

    Overridable ReadOnly Property cRETENTIONCODE() As String
        Get
            Return "RetentionCode"
        End Get
    End Property

    Overridable ReadOnly Property cSECURITY() As String
        Get
            Return "Security"
        End Get
    End Property

    Overridable ReadOnly Property cSECURITYGROUP() As String
        Get
            ' On Oracle, "SecurityGroup" becomes "SecurityGrp" and cSECURITYGROUPMETHOD's
            ' "SecurityGroupMethod" becomes "SecurityGrpMethod". cSECURITY keeps "Security".
            Return "SecurityGroup"
        End Get
    End Property

    Overridable ReadOnly Property cSECURITYGROUPMETHOD() As String
        Get
            Return "SecurityGroupMethod"
        End Get
    End Property

    Overridable ReadOnly Property cSERIES() As String
        Get
            Return "Series"
        End Get
    End Property

    Overridable ReadOnly Property cSERVICE() As String
        Get
            Return "Service"
        End Get
    End Property

    Overridable ReadOnly Property cSOLICITATION() As String
        Get
            Return "Solicitation"
        End Get
    End Property

    Overridable ReadOnly Property cSPACE() As String
        Get
            Return "Space"
        End Get
    End Property

    Overridable ReadOnly Property cSUPPLEMENTALMARKUP() As String
        Get
            ' The Oracle class returns "SuppMarkup", the form also used in "L_MDPSuppMarkup" and
            ' in the field name "SuppMarkupID".
            Return "SupplementalMarkup"
        End Get
    End Property

    Overridable ReadOnly Property cCODES() As String
        Get
            Return "Codes"
        End Get
    End Property

    Overridable ReadOnly Property cSTOREDPROCEDURE() As String
        Get
            Return "StoredProcedure"
        End Get
    End Property

    Overridable ReadOnly Property cSTRING() As String
        Get
            Return "String"
        End Get
    End Property

    Overridable ReadOnly Property cTABLE() As String
        Get
            ' The Oracle class replaces this with "K1Table", and cTRIGGER's "Trigger" with
            ' "K1Trigger". Names such as "Type", "String" and "Error" have no Oracle override.
            Return "Table"
        End Get
    End Property

    Overridable ReadOnly Property cTACIT() As String
        Get
            Return "Tacit"
        End Get
    End Property

    Overridable ReadOnly Property cTKQUEUE() As String
        Get
            Return "TKQueue"
        End Get
    End Property

    ''' <summary>
    ''' The brackets are required because VB names are case-insensitive and cTYPE would otherwise
    ''' clash with the CType conversion keyword.
    ''' </summary>
    Overridable ReadOnly Property [cTYPE]() As String
        Get
            Return "Type"
        End Get
    End Property

    Overridable ReadOnly Property cUIFORM() As String
        Get
            Return "UIForm"
        End Get
    End Property

    Overridable ReadOnly Property cUSERGROUP() As String
        Get
            Return "UserGroup"
        End Get
    End Property

    Overridable ReadOnly Property cUSERPROFILE() As String
        Get
            Return "UserProfile"
        End Get
    End Property

    Overridable ReadOnly Property cWEIGHTING() As String
        Get
            Return "Weighting"
        End Get
    End Property

    Overridable ReadOnly Property cWWW() As String
        Get
            Return "WWW"
        End Get
    End Property

    Overridable ReadOnly Property cSCHEDULED_TASK() As String
        Get
            Return "ScheduledTask"
        End Get
    End Property

    Overridable ReadOnly Property cTRIGGER() As String
        Get
            Return "Trigger"
        End Get
    End Property

    Overridable ReadOnly Property cTRIGGERCOLUMN() As String
        Get
            ' Has no Oracle override, so it keeps "TriggerColumn" there even though cTRIGGER
            ' becomes "K1Trigger".
            Return "TriggerColumn"
        End Get
    End Property

    Overridable ReadOnly Property cTYPEFIELDINFO() As String
        Get
            Return "TypeFieldInfo"
        End Get
    End Property

    Overridable ReadOnly Property cTYPEFIELDLINKINFO() As String
        Get
            Return "TypeFieldLinkInfo"
        End Get
    End Property

    Overridable ReadOnly Property cK1CONFIGURATION() As String
        Get
            ' Already begins with "K1" and is used unchanged on Oracle. The stored procedure name
            ' "K1Configuration_GetDefault" begins with this table name.
            Return "K1Configuration"
        End Get
    End Property

    Overridable ReadOnly Property cSAVEDREPORT() As String
        Get
            Return "SavedReport"
        End Get
    End Property

    Overridable ReadOnly Property cSAVEDSEARCH() As String
        Get
            Return "SavedSearch"
        End Get
    End Property

    Overridable ReadOnly Property cAUDITTRAIL() As String
        Get
            Return "AuditTrail"
        End Get
    End Property

    Overridable ReadOnly Property cERROR() As String
        Get
            Return "Error"
        End Get
    End Property

    Overridable ReadOnly Property cTask() As String
        Get
            ' clsSystemStoredProcedureBase.cTASK returns "SPTask_", which is "SP" + this "Task" +
            ' "_".
            Return "Task"
        End Get
    End Property

    Overridable ReadOnly Property cTITLE() As String
        Get
            Return "Title"
        End Get
    End Property

    Overridable ReadOnly Property cHELPSCREEN() As String
        Get
            Return "HelpScreen"
        End Get
    End Property

    Overridable ReadOnly Property cLICENCEFILE() As String
        Get
            Return "LicenceFile"
        End Get
    End Property

    Overridable ReadOnly Property cVITALRECORD() As String
        Get
            Return "VitalRecord"
        End Get
    End Property

    Overridable ReadOnly Property cXCHANGEIMPORT() As String
        Get
            Return "XChangeImport"
        End Get
    End Property

    Overridable ReadOnly Property cXCHANGEEXPORT() As String
        Get
            Return "XChangeExport"
        End Get
    End Property

#End Region

End Class
