''' <summary>
''' Supplies Oracle table names by overriding part of clsSystemTableBase, mostly with shorter forms.
''' The "Link" prefix of each link table becomes "L_", and long entity words become abbreviations
''' such as MDP, CorpVocab, RecCat and SecurityGrp. Members not overridden here, such as cPERSON or
''' cTABLEMETHOD, return the base names. The same abbreviations recur in clsSystemFieldBase_Oracle's
''' field names, so renaming a table here may need matching field changes.
''' </summary>
Public Class clsSystemTableBase_Oracle
    Inherits clsSystemTableBase

#Region " Table Members "

    Overrides ReadOnly Property cACCESSRIGHT() As String
        Get
            ' "Link" becomes "L_", so "LinkAccessGroupSecurity" turns into
            ' "L_AccessGroupSecurity".
            Return "L_AccessGroupSecurity"
        End Get
    End Property

    Overrides ReadOnly Property cAUTONUMBERFORMATMULTIPLESEQUENCE() As String
        Get
            ' Drops the AutoNumberFormat part of the base "AutoNumberFormatMultipleSequence".
            Return "MultipleSequence"
        End Get
    End Property

    Overrides ReadOnly Property cCORPORATEVOCABULARY() As String
        Get
            Return "CorpVocab"
        End Get
    End Property

    Overrides ReadOnly Property cDEPARTMENTDIVISION() As String
        Get
            Return "DeptDivision"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMAILLISTDEPARTMENT() As String
        Get
            Return "L_MailListDepartment"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMAILLISTPERSON() As String
        Get
            Return "L_MailListPerson"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMETADATAPROFILE() As String
        Get
            ' Both halves of the base "LinkMetadataProfileMetadataProfile" are shortened to MDP.
            Return "L_MDPMDP"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMETADATAPROFILESUPPLEMENTALMARKUP() As String
        Get
            Return "L_MDPSuppMarkup"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMETADATAPROFILECODES() As String
        Get
            Return "L_MDPCodes"
        End Get
    End Property

    Overrides ReadOnly Property cLINKRETENTIONCODERETENTIONCODE() As String
        Get
            Return "L_RetentionRetention"
        End Get
    End Property

    Overrides ReadOnly Property cLINKCORPORATEVOCABULARYPREFERREDTERMS() As String
        Get
            Return "L_CorpVocabPrefTerms"
        End Get
    End Property

    Overrides ReadOnly Property cLINKCORPORATEVOCABULARYBROADERNARROWER() As String
        Get
            ' Shortens the 38-character "LinkCorporateVocabularyBroaderNarrower" to the
            ' 20-character "L_CorpVocabBroadNarr" by abbreviating each word.
            Return "L_CorpVocabBroadNarr"
        End Get
    End Property

    Overrides ReadOnly Property cLINKCORPORATEVOCABULARYRELATEDTERMS() As String
        Get
            Return "L_CorpVocabRelTerms"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTITLETITLE() As String
        Get
            Return "L_TitleTitle"
        End Get
    End Property

    Overrides ReadOnly Property cLINKDEPARTMENTDIVISIONLOCATION() As String
        Get
            ' Uses the same "Dept" form as cDEPARTMENTDIVISION's "DeptDivision".
            Return "L_DeptDivisionLocation"
        End Get
    End Property

    Overrides ReadOnly Property cLINKMETADATAPROFILEWORKFLOW() As String
        Get
            Return "L_MDPWorkFlow"
        End Get
    End Property

    Overrides ReadOnly Property cLINKPROFILEACCESSGROUP() As String
        Get
            Return "L_ProfileAccessGroup"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTACITCORPORATEVOCABULARY() As String
        Get
            Return "L_TacitCorpVocab"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTACITENTITY() As String
        Get
            Return "L_TacitEntity"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTACITPERSON() As String
        Get
            Return "L_TacitPerson"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTACITPRODUCTSERVICE() As String
        Get
            Return "L_TacitProductService"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTACITWWW() As String
        Get
            Return "L_TacitWWW"
        End Get
    End Property

    Overrides ReadOnly Property cLINKSECURITYGROUPTABLE() As String
        Get
            ' "SecurityGrp" matches the cSECURITYGROUP override below and the field name
            ' "SecurityGrpID".
            Return "L_SecurityGrpTable"
        End Get
    End Property

    Overrides ReadOnly Property cLINKSECURITYGROUPTABLEMETHOD() As String
        Get
            Return "L_SecurityGrpTableMethod"
        End Get
    End Property

    Overrides ReadOnly Property cLINKSECURITYGROUPFIELD() As String
        Get
            Return "L_SecurityGrpField"
        End Get
    End Property

    Overrides ReadOnly Property cLINKSECURITYGROUPSECURITY() As String
        Get
            Return "L_SecurityGrpSecurity"
        End Get
    End Property

    Overrides ReadOnly Property cLINKSOLICITATIONCORPORATEVOCABULARY() As String
        Get
            Return "L_SolicitationCorpVocab"
        End Get
    End Property

    Overrides ReadOnly Property cLINKSOLICITATIONMAILLIST() As String
        Get
            Return "L_SolicitationMailList"
        End Get
    End Property

    Overrides ReadOnly Property cLINKUIFORMBUTTON() As String
        Get
            Return "L_UIFormButton"
        End Get
    End Property

    Overrides ReadOnly Property cLINKUIFORMCAPTION() As String
        Get
            Return "L_UIFormCaption"
        End Get
    End Property

    Overrides ReadOnly Property cLINKUIFORMERRORMESSAGE() As String
        Get
            Return "L_UIFormErrorMessage"
        End Get
    End Property

    Overrides ReadOnly Property cLINKUIFORMMETHOD() As String
        Get
            Return "L_UIFormMethod"
        End Get
    End Property

    Overrides ReadOnly Property cMETADATAPROFILE() As String
        Get
            ' "MDP" is also the stem of the Oracle field names "MDPID", "NewMDPID", "SourceMDPID",
            ' "LinkMDPID" and "ParentMDPID".
            Return "MDP"
        End Get
    End Property

    Overrides ReadOnly Property cRECORDCATEGORY() As String
        Get
            Return "RecCat"
        End Get
    End Property

    Overrides ReadOnly Property cRETENTIONCODE() As String
        Get
            Return "Retention"
        End Get
    End Property

    Overrides ReadOnly Property cSECURITYGROUP() As String
        Get
            Return "SecurityGrp"
        End Get
    End Property

    Overrides ReadOnly Property cSECURITYGROUPMETHOD() As String
        Get
            Return "SecurityGrpMethod"
        End Get
    End Property

    Overrides ReadOnly Property cSUPPLEMENTALMARKUP() As String
        Get
            Return "SuppMarkup"
        End Get
    End Property

    ''' <summary>
    ''' TABLE and TRIGGER are Oracle reserved words, so both tables take a "TORMEVEL" prefix.
    ''' </summary>
    Overrides ReadOnly Property cTABLE() As String
        Get
            ' The "K1" prefix turns the base "Table" into "K1Table".
            Return "K1Table"
        End Get
    End Property

    Overrides ReadOnly Property cTRIGGER() As String
        Get
            ' "Trigger" becomes "K1Trigger" in the same way, while the base cTRIGGERCOLUMN
            ' "TriggerColumn" is not overridden.
            Return "K1Trigger"
        End Get
    End Property

#End Region

End Class
