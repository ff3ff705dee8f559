''' <summary>
''' Supplies a fixed catalogue of name strings through read-only, overridable properties, and each
''' one simply returns a single literal. The class has no fields, constructor logic or shared state,
''' so every instance gives the same answers and the properties can be read in any order. Each
''' property is Overridable and the class is neither sealed nor abstract, so a derived class can
''' replace individual strings. Callers that hold a clsSystemFieldBase reference then still receive
''' the derived value through virtual dispatch. Most returned strings mirror the property name in
''' mixed case, but several differ in wording, spelling or casing, so callers should read the
''' property rather than retype its text.
''' </summary>
Public Class clsSystemFieldBase

#Region " Field Triads "

#Region " FIELD TRIAD: cID "
    ''' <summary>
    ''' Returns the shortest string in the catalogue. A great many other values end in ID, so a
    ''' caller that matches on an ID suffix instead of exact equality would hit dozens of these
    ''' properties at once.
    ''' </summary>
    Public Overridable ReadOnly Property cID() As String
        Get
            ' Each Get here returns a compile-time string literal, which the runtime interns, so
            ' repeated reads of any property in this class hand back the same instance without
            ' allocating.
            Return "ID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTYPEID "
    ''' <summary>
    ''' The returned TypeID is its own literal and is not built from cID. Overriding cID in a
    ''' derived class therefore leaves this value, and every other ID-ending value, unchanged.
    ''' </summary>
    Public Overridable ReadOnly Property cTYPEID() As String
        Get
            Return "TypeID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cEXTERNALID "
    ''' <summary>
    ''' Pairs with cRECORDEXTERNALID further down, whose text is RecordExternalID. The two are
    ''' independent literals, so changing one does not change the other.
    ''' </summary>
    Public Overridable ReadOnly Property cEXTERNALID() As String
        Get
            Return "ExternalID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSECURITYID "
    ''' <summary>
    ''' Several other properties also end in SecurityID, namely cACCESSSECURITYID,
    ''' cNOMINATEDSECURITYID, cPRIMETABLESECURITYID and cFOREIGNTABLESECURITYID. Each returns its
    ''' own full text rather than appending to this one, so an override here affects only this name.
    ''' </summary>
    Public Overridable ReadOnly Property cSECURITYID() As String
        Get
            Return "SecurityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cBARCODE "
    ''' <summary>
    ''' Barcode is returned with a lowercase c, and cFROMBARCODEREADER spells the word the same way
    ''' inside FromBarcodeReader. A case-sensitive comparison against BarCode would match neither.
    ''' </summary>
    Public Overridable ReadOnly Property cBARCODE() As String
        Get
            Return "Barcode"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cENTITYID "
    ''' <summary>
    ''' Returns the bare EntityID form. The lifecycle custody properties and
    ''' cORIGINATINGORGANISATIONENTITYID embed EntityID inside longer literals that do not depend on
    ''' this one.
    ''' </summary>
    Public Overridable ReadOnly Property cENTITYID() As String
        Get
            Return "EntityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDEPARTMENTID "
    Public Overridable ReadOnly Property cDEPARTMENTID() As String
        Get
            Return "DepartmentID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDEPARTMENTDIVSIONID "
    ''' <summary>
    ''' The property name is spelled DIVSION, while the returned text spells Division in full.
    ''' Callers must write the member name exactly as declared, and a text search for the property
    ''' name will not find the returned value.
    ''' </summary>
    Public Overridable ReadOnly Property cDEPARTMENTDIVSIONID() As String
        Get
            Return "DepartmentDivisionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLOCATIONID "
    ''' <summary>
    ''' cNEWLOCATIONID returns a separate literal, NewLocationID, so overriding this property does
    ''' not move that value with it.
    ''' </summary>
    Public Overridable ReadOnly Property cLOCATIONID() As String
        Get
            Return "LocationID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDIVISIONID "
    ''' <summary>
    ''' Differs from cDEPARTMENTDIVSIONID in that it returns DivisionID alone, with no Department
    ''' prefix. Picking the wrong one still compiles and silently yields the other string.
    ''' </summary>
    Public Overridable ReadOnly Property cDIVISIONID() As String
        Get
            Return "DivisionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDESCRIPTION "
    ''' <summary>
    ''' Description is one of the few values here without a suffix such as ID, Date or an is prefix.
    ''' Code that classifies names by suffix would treat it as plain text.
    ''' </summary>
    Public Overridable ReadOnly Property cDESCRIPTION() As String
        Get
            Return "Description"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSUPPLEMENTALMARKUPID "
    ''' <summary>
    ''' Like most properties here, the returned text equals the property name without its leading c,
    ''' written in mixed case: SUPPLEMENTALMARKUPID becomes SupplementalMarkupID.
    ''' </summary>
    Public Overridable ReadOnly Property cSUPPLEMENTALMARKUPID() As String
        Get
            Return "SupplementalMarkupID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPREREQUISITEWORKFLOWID "
    ''' <summary>
    ''' The returned text capitalises Flow, giving PrerequisiteWorkFlowID, which the all-caps
    ''' property name cannot show. A case-sensitive match against a Workflow spelling would fail.
    ''' </summary>
    Public Overridable ReadOnly Property cPREREQUISITEWORKFLOWID() As String
        Get
            Return "PrerequisiteWorkFlowID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATATYPE "
    ''' <summary>
    ''' Differs from cDATETYPE by a single letter, DataType versus DateType. Both exist side by
    ''' side, so a slip between them compiles cleanly and returns the other string.
    ''' </summary>
    Public Overridable ReadOnly Property cDATATYPE() As String
        Get
            Return "DataType"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLENGTH "
    ''' <summary>
    ''' Length is returned bare. cSEQUENTIALNUMBERLENGTH returns its own longer literal, so the two
    ''' are not linked.
    ''' </summary>
    Public Overridable ReadOnly Property cLENGTH() As String
        Get
            Return "Length"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISMANDATORY "
    ''' <summary>
    ''' Starts a run of flag names that return a lowercase is prefix, such as isMandatory,
    ''' isEncrypted and isMultiLine. cISADMINISTRATOR, cISDEFAULT and cISACTIVE instead return a
    ''' capital Is, so the prefix casing cannot be read off the upper-case property names.
    ''' </summary>
    Public Overridable ReadOnly Property cISMANDATORY() As String
        Get
            Return "isMandatory"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATETYPE "
    ''' <summary>
    ''' See cDATATYPE: these two names differ only in the a versus e of Data and Date, and each
    ''' returns its own literal.
    ''' </summary>
    Public Overridable ReadOnly Property cDATETYPE() As String
        Get
            Return "DateType"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISENCRYPTED "
    ''' <summary>
    ''' Returns a lowercase is prefix like cISMANDATORY. In a case-sensitive lookup, isEncrypted and
    ''' IsEncrypted would be different keys.
    ''' </summary>
    Public Overridable ReadOnly Property cISENCRYPTED() As String
        Get
            Return "isEncrypted"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISMULTILINE "
    Public Overridable ReadOnly Property cISMULTILINE() As String
        Get
            Return "isMultiLine"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISSYSTEMLOCKED "
    ''' <summary>
    ''' Declared together with cISSYSTEMESSENTIAL. Both use the lowercase is prefix and the System
    ''' infix, and each is an independent literal.
    ''' </summary>
    Public Overridable ReadOnly Property cISSYSTEMLOCKED() As String
        Get
            Return "isSystemLocked"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISSYSTEMESSENTIAL "
    Public Overridable ReadOnly Property cISSYSTEMESSENTIAL() As String
        Get
            Return "isSystemEssential"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPARENTCAPTIONID "
    ''' <summary>
    ''' One of three caption-related names, along with cCOLUMNHEADINGCAPTIONID and cCAPTIONID. None
    ''' is derived from another, so renaming CaptionID in an override does not rename these.
    ''' </summary>
    Public Overridable ReadOnly Property cPARENTCAPTIONID() As String
        Get
            Return "ParentCaptionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCOLUMNHEADINGCAPTIONID "
    ''' <summary>
    ''' Returns a single run-together literal, ColumnHeadingCaptionID. Nothing in this class splits
    ''' it into parts or assembles it from parts.
    ''' </summary>
    Public Overridable ReadOnly Property cCOLUMNHEADINGCAPTIONID() As String
        Get
            Return "ColumnHeadingCaptionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSORTORDER "
    ''' <summary>
    ''' SortOrder is distinct from cIMPORTANCEORDER further down, which returns ImportanceOrder. The
    ''' two share only the Order ending.
    ''' </summary>
    Public Overridable ReadOnly Property cSORTORDER() As String
        Get
            Return "SortOrder"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSCALE "
    ''' <summary>
    ''' Scale is returned bare, with no ID or is decoration.
    ''' </summary>
    Public Overridable ReadOnly Property cSCALE() As String
        Get
            Return "Scale"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCOLUMNWIDTH "
    ''' <summary>
    ''' ColumnWidth is independent of cMINCAPTIONWIDTH and cMAXCAPTIONWIDTH, which return their own
    ''' Width-ending literals.
    ''' </summary>
    Public Overridable ReadOnly Property cCOLUMNWIDTH() As String
        Get
            Return "ColumnWidth"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISCOLUMN "
    ''' <summary>
    ''' Uses the lowercase is prefix. It is separate from cCOLUMNWIDTH and cCOLUMNHEADINGCAPTIONID
    ''' despite sharing the Column word.
    ''' </summary>
    Public Overridable ReadOnly Property cISCOLUMN() As String
        Get
            Return "isColumn"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISPERCENTAGE "
    ''' <summary>
    ''' Another lowercase is flag. The returned text is the property name without c, with is lowered
    ''' and the rest capitalised.
    ''' </summary>
    Public Overridable ReadOnly Property cISPERCENTAGE() As String
        Get
            Return "isPercentage"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAUTOFILLID "
    Public Overridable ReadOnly Property cAUTOFILLID() As String
        Get
            Return "AutoFillID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cIMAGE "
    ''' <summary>
    ''' Image is returned bare and has no ID suffix. cICONID and cBACKGROUNDID, by contrast, do end
    ''' in ID.
    ''' </summary>
    Public Overridable ReadOnly Property cIMAGE() As String
        Get
            Return "Image"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFILENAME "
    ''' <summary>
    ''' FileName is returned with a capital N. A case-sensitive comparison against Filename would
    ''' not match.
    ''' </summary>
    Public Overridable ReadOnly Property cFILENAME() As String
        Get
            Return "FileName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCONTENTTYPE "
    ''' <summary>
    ''' Returns ContentType. It is a separate literal from cTYPEID, cDATATYPE and the other
    ''' Type-ending names.
    ''' </summary>
    Public Overridable ReadOnly Property cCONTENTTYPE() As String
        Get
            Return "ContentType"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSUFFIX "
    Public Overridable ReadOnly Property cSUFFIX() As String
        Get
            Return "Suffix"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPUBLISHEDDATE "
    ''' <summary>
    ''' One of many Date-ending values in this class. Each is spelled out in full, so there is no
    ''' shared Date suffix to override.
    ''' </summary>
    Public Overridable ReadOnly Property cPUBLISHEDDATE() As String
        Get
            Return "PublishedDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cVERSIONNUMBER "
    ''' <summary>
    ''' VersionNumber is paired in meaning only by name with cISLATESTVERSION. Nothing in this class
    ''' connects their values.
    ''' </summary>
    Public Overridable ReadOnly Property cVERSIONNUMBER() As String
        Get
            Return "VersionNumber"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cORIGINALCOPY "
    ''' <summary>
    ''' OriginalCopy and cORIGINALPATH further down share the Original prefix but return unrelated
    ''' literals.
    ''' </summary>
    Public Overridable ReadOnly Property cORIGINALCOPY() As String
        Get
            Return "OriginalCopy"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCHECKEDOUT "
    ''' <summary>
    ''' Returns CheckedOut. cLASTCHECKOUTPERSONID and cLASTCHECKOUTTIME instead contain CheckOut
    ''' with a capital O and no -ed, so the three are not variations of one shared string.
    ''' </summary>
    Public Overridable ReadOnly Property cCHECKEDOUT() As String
        Get
            Return "CheckedOut"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLASTCHECKOUTPERSONID "
    ''' <summary>
    ''' The returned text is LastCheckOutPersonID, with CheckOut capitalised as two words. This
    ''' differs from the CheckedIn casing used by cCHECKEDINPERSONID.
    ''' </summary>
    Public Overridable ReadOnly Property cLASTCHECKOUTPERSONID() As String
        Get
            Return "LastCheckOutPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLASTCHECKOUTTIME "
    Public Overridable ReadOnly Property cLASTCHECKOUTTIME() As String
        Get
            Return "LastCheckOutTime"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPREVIOUSEDOCID "
    ''' <summary>
    ''' The returned value keeps EDOCID in full capitals inside mixed-case text, giving
    ''' PreviousEDOCID. This matches the bare form returned by cEDOCID.
    ''' </summary>
    Public Overridable ReadOnly Property cPREVIOUSEDOCID() As String
        Get
            Return "PreviousEDOCID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCHECKEDINPERSONID "
    ''' <summary>
    ''' Returns CheckedInPersonID. It pairs by name with cLASTCHECKOUTPERSONID, but the verb forms
    ''' differ (CheckedIn versus CheckOut).
    ''' </summary>
    Public Overridable ReadOnly Property cCHECKEDINPERSONID() As String
        Get
            Return "CheckedInPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cORIGINALPATH "
    ''' <summary>
    ''' OriginalPath is independent of cINSTALLDIR and cFILENAME, which return their own literals.
    ''' </summary>
    Public Overridable ReadOnly Property cORIGINALPATH() As String
        Get
            Return "OriginalPath"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISLATESTVERSION "
    ''' <summary>
    ''' Lowercase is prefix. The returned text is isLatestVersion, not IsLatestVersion.
    ''' </summary>
    Public Overridable ReadOnly Property cISLATESTVERSION() As String
        Get
            Return "isLatestVersion"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cEDOCID "
    ''' <summary>
    ''' Here the returned text is exactly the property name without its leading c, because the name
    ''' is already all capitals: EDOCID.
    ''' </summary>
    Public Overridable ReadOnly Property cEDOCID() As String
        Get
            Return "EDOCID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cOVEREDOCID "
    ''' <summary>
    ''' The three properties cOVEREDOCID, cDOWNEDOCID and cBUTTONEDOCID each prefix EDOCID in their
    ''' own literal. None reads cEDOCID, so an override of cEDOCID does not reach them.
    ''' </summary>
    Public Overridable ReadOnly Property cOVEREDOCID() As String
        Get
            Return "OverEDOCID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDOWNEDOCID "
    Public Overridable ReadOnly Property cDOWNEDOCID() As String
        Get
            Return "DownEDOCID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cBUTTONEDOCID "
    ''' <summary>
    ''' Returns ButtonEDOCID. This is unrelated to cBUTTONID and cBUTTONFONTID except for the shared
    ''' Button word.
    ''' </summary>
    Public Overridable ReadOnly Property cBUTTONEDOCID() As String
        Get
            Return "ButtonEDOCID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCLASS "
    ''' <summary>
    ''' Class is a Visual Basic keyword, but here it appears only inside a string literal. The
    ''' member name cCLASS is an ordinary identifier, so no brackets are needed.
    ''' </summary>
    Public Overridable ReadOnly Property cCLASS() As String
        Get
            Return "Class"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cICONID "
    Public Overridable ReadOnly Property cICONID() As String
        Get
            Return "IconID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAUDIT "
    ''' <summary>
    ''' Returns Audit with a capital A. cAUDITLOGINS, cAUDITLOGOFFS and cAUDITUNSUCCESSFULLOGINS
    ''' return a lowercase audit prefix instead.
    ''' </summary>
    Public Overridable ReadOnly Property cAUDIT() As String
        Get
            Return "Audit"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISTYPEDEPENDENT "
    ''' <summary>
    ''' Lowercase is prefix, as in isTypeDependent. Nothing here connects it to cTYPEID.
    ''' </summary>
    Public Overridable ReadOnly Property cISTYPEDEPENDENT() As String
        Get
            Return "isTypeDependent"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSTRINGID "
    ''' <summary>
    ''' StringID differs from cSTRING, which returns String with no ID suffix. The two are easy to
    ''' swap by mistake.
    ''' </summary>
    Public Overridable ReadOnly Property cSTRINGID() As String
        Get
            Return "StringID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLANGUAGEID "
    Public Overridable ReadOnly Property cLANGUAGEID() As String
        Get
            Return "LanguageID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCAPTIONID "
    Public Overridable ReadOnly Property cCAPTIONID() As String
        Get
            Return "CaptionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cERRORMESSAGEID "
    Public Overridable ReadOnly Property cERRORMESSAGEID() As String
        Get
            Return "ErrorMessageID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cBUTTONID "
    Public Overridable ReadOnly Property cBUTTONID() As String
        Get
            Return "ButtonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTABLEID "
    ''' <summary>
    ''' TableID is one of many Table-bearing names, alongside FillTableID, FilterByTableID,
    ''' PrimeTableID and ForeignTableID. Each is a separate literal.
    ''' </summary>
    Public Overridable ReadOnly Property cTABLEID() As String
        Get
            Return "TableID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cUIFORMID "
    ''' <summary>
    ''' UIFormID keeps UI in capitals. cUIID returns UIID, with the capitals running into ID.
    ''' </summary>
    Public Overridable ReadOnly Property cUIFORMID() As String
        Get
            Return "UIFormID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMETHODID "
    Public Overridable ReadOnly Property cMETHODID() As String
        Get
            Return "MethodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFIELDID "
    Public Overridable ReadOnly Property cFIELDID() As String
        Get
            Return "FieldID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSTOREDPROCEDUREID "
    Public Overridable ReadOnly Property cSTOREDPROCEDUREID() As String
        Get
            Return "StoredProcedureID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAPPLICATIONID "
    Public Overridable ReadOnly Property cAPPLICATIONID() As String
        Get
            Return "ApplicationID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPROFILEID "
    ''' <summary>
    ''' The property name says PROFILEID, but the returned text is UserProfileID. Code that builds
    ''' the expected string from the property name would get the wrong value here.
    ''' </summary>
    Public Overridable ReadOnly Property cPROFILEID() As String
        Get
            Return "UserProfileID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAPPLICATIONGROUPID "
    ''' <summary>
    ''' Returns ApplicationGroupID. cAPPLICATIONID, cACCESSGROUPID, cUSERGROUPID and
    ''' cSECURITYGROUPID are separate literals.
    ''' </summary>
    Public Overridable ReadOnly Property cAPPLICATIONGROUPID() As String
        Get
            Return "ApplicationGroupID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cACCESSSECURITYID "
    Public Overridable ReadOnly Property cACCESSSECURITYID() As String
        Get
            Return "AccessSecurityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cACCESSGROUPID "
    Public Overridable ReadOnly Property cACCESSGROUPID() As String
        Get
            Return "AccessGroupID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPERSONID "
    Public Overridable ReadOnly Property cPERSONID() As String
        Get
            Return "PersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPASSWORD "
    ''' <summary>
    ''' Returns only the literal text Password shown below. The property exposes a name, not any
    ''' value stored under it.
    ''' </summary>
    Public Overridable ReadOnly Property cPASSWORD() As String
        Get
            Return "Password"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cBACKGROUNDID "
    Public Overridable ReadOnly Property cBACKGROUNDID() As String
        Get
            Return "BackgroundID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFONTID "
    Public Overridable ReadOnly Property cFONTID() As String
        Get
            Return "FontID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cHEADINGFONTID "
    Public Overridable ReadOnly Property cHEADINGFONTID() As String
        Get
            Return "HeadingFontID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cBUTTONFONTID "
    Public Overridable ReadOnly Property cBUTTONFONTID() As String
        Get
            Return "ButtonFontID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cNOMINATEDSECURITYID "
    ''' <summary>
    ''' Another SecurityID-ending name, returning NominatedSecurityID in full rather than building
    ''' it from cSECURITYID.
    ''' </summary>
    Public Overridable ReadOnly Property cNOMINATEDSECURITYID() As String
        Get
            Return "NominatedSecurityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cUSERGROUPID "
    Public Overridable ReadOnly Property cUSERGROUPID() As String
        Get
            Return "UserGroupID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cUSERID "
    Public Overridable ReadOnly Property cUSERID() As String
        Get
            Return "UserID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFIRSTNAME "
    Public Overridable ReadOnly Property cFIRSTNAME() As String
        Get
            Return "FirstName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLASTNAME "
    Public Overridable ReadOnly Property cLASTNAME() As String
        Get
            Return "LastName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cUSERNAME "
    ''' <summary>
    ''' UserName is returned with a capital N, matching the FirstName and LastName pattern just
    ''' above.
    ''' </summary>
    Public Overridable ReadOnly Property cUSERNAME() As String
        Get
            Return "UserName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLASTSIGNON "
    Public Overridable ReadOnly Property cLASTSIGNON() As String
        Get
            Return "LastSignOn"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLASTSIGNOFF "
    Public Overridable ReadOnly Property cLASTSIGNOFF() As String
        Get
            Return "LastSignOff"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISADMINISTRATOR "
    ''' <summary>
    ''' Returns IsAdministrator with a capital I, unlike the lowercase is prefix used by most flag
    ''' names above. Case-sensitive consumers would treat the two styles as different spellings.
    ''' </summary>
    Public Overridable ReadOnly Property cISADMINISTRATOR() As String
        Get
            Return "IsAdministrator"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISDEFAULT "
    ''' <summary>
    ''' IsDefault also uses the capital Is form, like cISADMINISTRATOR.
    ''' </summary>
    Public Overridable ReadOnly Property cISDEFAULT() As String
        Get
            Return "IsDefault"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDISPLAYTABLELIST "
    ''' <summary>
    ''' DisplayTableList is a single literal, and nothing here relates it to cTABLEID.
    ''' </summary>
    Public Overridable ReadOnly Property cDISPLAYTABLELIST() As String
        Get
            Return "DisplayTableList"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSIZE "
    Public Overridable ReadOnly Property cSIZE() As String
        Get
            Return "Size"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCOLOR "
    ''' <summary>
    ''' The property name is cCOLOR, but the returned text is ColorID. Any caller that assumes the
    ''' value matches the name would be off by the ID suffix.
    ''' </summary>
    Public Overridable ReadOnly Property cCOLOR() As String
        Get
            Return "ColorID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISBOLD "
    ''' <summary>
    ''' isBold and the isItalic value below both use the lowercase is prefix. So does the
    ''' hasDropShadow flag, which uses has instead of is.
    ''' </summary>
    Public Overridable ReadOnly Property cISBOLD() As String
        Get
            Return "isBold"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISITALIC "
    Public Overridable ReadOnly Property cISITALIC() As String
        Get
            Return "isItalic"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFONTNAME "
    Public Overridable ReadOnly Property cFONTNAME() As String
        Get
            Return "FontName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cHASDROPSHADOW "
    ''' <summary>
    ''' Uses a lowercase has prefix, the only flag in this class not starting with is or Is. Code
    ''' that detects flags by an is prefix would miss it.
    ''' </summary>
    Public Overridable ReadOnly Property cHASDROPSHADOW() As String
        Get
            Return "hasDropShadow"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDROPSHADOWCOLORID "
    Public Overridable ReadOnly Property cDROPSHADOWCOLORID() As String
        Get
            Return "DropShadowColorID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDROPSHADOWPIXELOFFSET "
    ''' <summary>
    ''' DropShadowPixelOffset sits in the drop-shadow trio with hasDropShadow and DropShadowColorID.
    ''' The three values are independent literals.
    ''' </summary>
    Public Overridable ReadOnly Property cDROPSHADOWPIXELOFFSET() As String
        Get
            Return "DropShadowPixelOffset"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSTRING "
    ''' <summary>
    ''' Returns the word String as plain text. The member name cSTRING is not a conversion keyword,
    ''' so, unlike cDATE, it needs no brackets.
    ''' </summary>
    Public Overridable ReadOnly Property cSTRING() As String
        Get
            Return "String"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFOREIGNFIELDID "
    ''' <summary>
    ''' ForeignFieldID is distinct from cFOREIGNKEYFIELDID, which returns ForeignKeyFieldID. The two
    ''' differ only by the Key word.
    ''' </summary>
    Public Overridable ReadOnly Property cFOREIGNFIELDID() As String
        Get
            Return "ForeignFieldID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPRIMARYFIELDID "
    ''' <summary>
    ''' PrimaryFieldID uses Primary, whereas cPRIMETABLEID and cPRIMETABLE use Prime. The two
    ''' prefixes are not interchangeable in the returned text.
    ''' </summary>
    Public Overridable ReadOnly Property cPRIMARYFIELDID() As String
        Get
            Return "PrimaryFieldID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFILLTYPE "
    Public Overridable ReadOnly Property cFILLTYPE() As String
        Get
            Return "FillType"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISREADONLY "
    ''' <summary>
    ''' isReadOnly is a lowercase is flag. It is unrelated to the ReadOnly modifier on these
    ''' properties, which only means callers cannot assign them.
    ''' </summary>
    Public Overridable ReadOnly Property cISREADONLY() As String
        Get
            Return "isReadOnly"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPHYSICALID "
    Public Overridable ReadOnly Property cPHYSICALID() As String
        Get
            Return "PhysicalID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMOVEDDATE "
    Public Overridable ReadOnly Property cMOVEDDATE() As String
        Get
            Return "MovedDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cNEWLOCATIONID "
    ''' <summary>
    ''' Separate literal from cLOCATIONID. Overriding either one leaves the other untouched.
    ''' </summary>
    Public Overridable ReadOnly Property cNEWLOCATIONID() As String
        Get
            Return "NewLocationID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cARRIVEDDATE "
    Public Overridable ReadOnly Property cARRIVEDDATE() As String
        Get
            Return "ArrivedDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSATISFIEDREQUESTID "
    Public Overridable ReadOnly Property cSATISFIEDREQUESTID() As String
        Get
            Return "SatisfiedRequestID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECIPIENTPERSONID "
    Public Overridable ReadOnly Property cRECIPIENTPERSONID() As String
        Get
            Return "RecipientPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMOVERPERSONID "
    Public Overridable ReadOnly Property cMOVERPERSONID() As String
        Get
            Return "MoverPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPREVIOUSMOVEMENTID "
    Public Overridable ReadOnly Property cPREVIOUSMOVEMENTID() As String
        Get
            Return "PreviousMovementID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cNEWMETADATAPROFILEID "
    ''' <summary>
    ''' NewMetadataProfileID is one of several MetadataProfileID-ending names, along with Source,
    ''' Link and Parent further down. Each is its own literal.
    ''' </summary>
    Public Overridable ReadOnly Property cNEWMETADATAPROFILEID() As String
        Get
            Return "NewMetadataProfileID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFROMBARCODEREADER "
    ''' <summary>
    ''' Returns FromBarcodeReader, with Barcode spelled as in cBARCODE.
    ''' </summary>
    Public Overridable ReadOnly Property cFROMBARCODEREADER() As String
        Get
            Return "FromBarcodeReader"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cREQUESTDATE "
    Public Overridable ReadOnly Property cREQUESTDATE() As String
        Get
            Return "RequestDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cREQUIREDDATE "
    Public Overridable ReadOnly Property cREQUIREDDATE() As String
        Get
            Return "RequiredDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSATISFIEDDATE "
    Public Overridable ReadOnly Property cSATISFIEDDATE() As String
        Get
            Return "SatisfiedDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cREQUESTORPERSONID "
    ''' <summary>
    ''' RequestorPersonID is spelled with -or. cREQUESTDATE and cREQUESTREASON use Request alone.
    ''' </summary>
    Public Overridable ReadOnly Property cREQUESTORPERSONID() As String
        Get
            Return "RequestorPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cREQUESTREASON "
    Public Overridable ReadOnly Property cREQUESTREASON() As String
        Get
            Return "RequestReason"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCREATORPERSONID "
    Public Overridable ReadOnly Property cCREATORPERSONID() As String
        Get
            Return "CreatorPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFILTERBYTABLEID "
    Public Overridable ReadOnly Property cFILTERBYTABLEID() As String
        Get
            Return "FilterByTableID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFILTERBYFIELDID "
    Public Overridable ReadOnly Property cFILTERBYFIELDID() As String
        Get
            Return "FilterByFieldID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFILTERTYPE "
    ''' <summary>
    ''' FilterType is distinct from cFILLTYPE, which returns FillType. The names differ by a few
    ''' letters and are easy to swap.
    ''' </summary>
    Public Overridable ReadOnly Property cFILTERTYPE() As String
        Get
            Return "FilterType"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFOREIGNKEYFIELDID "
    Public Overridable ReadOnly Property cFOREIGNKEYFIELDID() As String
        Get
            Return "ForeignKeyFieldID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPRIMETABLEID "
    ''' <summary>
    ''' PrimeTableID pairs with cPRIMETABLE, which returns PrimeTable without ID. The same split
    ''' exists between cFOREIGNTABLEID and cFOREIGNTABLE.
    ''' </summary>
    Public Overridable ReadOnly Property cPRIMETABLEID() As String
        Get
            Return "PrimeTableID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFOREIGNTABLEID "
    Public Overridable ReadOnly Property cFOREIGNTABLEID() As String
        Get
            Return "ForeignTableID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPRIMETABLE "
    Public Overridable ReadOnly Property cPRIMETABLE() As String
        Get
            Return "PrimeTable"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFOREIGNTABLE "
    Public Overridable ReadOnly Property cFOREIGNTABLE() As String
        Get
            Return "ForeignTable"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPRIMETABLESECURITYID "
    ''' <summary>
    ''' PrimeTableSecurityID and ForeignTableSecurityID below are both complete literals, not
    ''' concatenations of cPRIMETABLE or cFOREIGNTABLE with cSECURITYID.
    ''' </summary>
    Public Overridable ReadOnly Property cPRIMETABLESECURITYID() As String
        Get
            Return "PrimeTableSecurityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFOREIGNTABLESECURITYID "
    Public Overridable ReadOnly Property cFOREIGNTABLESECURITYID() As String
        Get
            Return "ForeignTableSecurityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMETADATAPROFILEID "
    Public Overridable ReadOnly Property cMETADATAPROFILEID() As String
        Get
            Return "MetadataProfileID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSOURCEMETADATAPROFILEID "
    Public Overridable ReadOnly Property cSOURCEMETADATAPROFILEID() As String
        Get
            Return "SourceMetadataProfileID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLINKMETADATAPROFILEID "
    Public Overridable ReadOnly Property cLINKMETADATAPROFILEID() As String
        Get
            Return "LinkMetadataProfileID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPARENTMETADATAPROFILEID "
    Public Overridable ReadOnly Property cPARENTMETADATAPROFILEID() As String
        Get
            Return "ParentMetadataProfileID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPARENTRETENTIONCODEID "
    ''' <summary>
    ''' ParentRetentionCodeID and ChildRetentionCodeID mirror each other. cRETENTIONCODEID near the
    ''' end returns the unprefixed form.
    ''' </summary>
    Public Overridable ReadOnly Property cPARENTRETENTIONCODEID() As String
        Get
            Return "ParentRetentionCodeID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCHILDRETENTIONCODEID "
    Public Overridable ReadOnly Property cCHILDRETENTIONCODEID() As String
        Get
            Return "ChildRetentionCodeID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFILLTABLEID "
    Public Overridable ReadOnly Property cFILLTABLEID() As String
        Get
            Return "FillTableID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECORDCATEGORYID "
    Public Overridable ReadOnly Property cRECORDCATEGORYID() As String
        Get
            Return "RecordCategoryID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISVISIBLE "
    ''' <summary>
    ''' isVisible uses the lowercase is prefix, while cVISIBLE further down returns Visible with no
    ''' prefix. Both exist, and they are different strings.
    ''' </summary>
    Public Overridable ReadOnly Property cISVISIBLE() As String
        Get
            Return "isVisible"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTACITID "
    ''' <summary>
    ''' TacitID is returned as written. Several later Tacit-prefixed settings, such as
    ''' TacitRefreshInterval, are separate literals.
    ''' </summary>
    Public Overridable ReadOnly Property cTACITID() As String
        Get
            Return "TacitID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSOLICITATIONID "
    Public Overridable ReadOnly Property cSOLICITATIONID() As String
        Get
            Return "SolicitationID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDETAILS "
    Public Overridable ReadOnly Property cDETAILS() As String
        Get
            Return "Details"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cKEYWORDS "
    Public Overridable ReadOnly Property cKEYWORDS() As String
        Get
            Return "Keywords"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCREATEDDATE "
    Public Overridable ReadOnly Property cCREATEDDATE() As String
        Get
            Return "CreatedDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCURRENCYDATE "
    Public Overridable ReadOnly Property cCURRENCYDATE() As String
        Get
            Return "CurrencyDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRTF "
    ''' <summary>
    ''' RTF is returned in full capitals, like SQL and UIID. For these values the property name
    ''' without its leading c and the returned text are identical.
    ''' </summary>
    Public Overridable ReadOnly Property cRTF() As String
        Get
            Return "RTF"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cWEIGHTINGID "
    Public Overridable ReadOnly Property cWEIGHTINGID() As String
        Get
            Return "WeightingID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cREAD "
    ''' <summary>
    ''' Read, Visible and Replied are returned with no is prefix, unlike isDraft just after them.
    ''' </summary>
    Public Overridable ReadOnly Property cREAD() As String
        Get
            Return "Read"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cVISIBLE "
    ''' <summary>
    ''' See cISVISIBLE: this returns Visible without the is prefix, so the two properties never
    ''' yield the same string.
    ''' </summary>
    Public Overridable ReadOnly Property cVISIBLE() As String
        Get
            Return "Visible"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cREPLIED "
    Public Overridable ReadOnly Property cREPLIED() As String
        Get
            Return "Replied"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISDRAFT "
    Public Overridable ReadOnly Property cISDRAFT() As String
        Get
            Return "isDraft"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCREATORPERSONFULLNAME "
    ''' <summary>
    ''' CreatorPersonFullName extends the CreatorPersonID pattern of cCREATORPERSONID. It is still
    ''' an independent literal.
    ''' </summary>
    Public Overridable ReadOnly Property cCREATORPERSONFULLNAME() As String
        Get
            Return "CreatorPersonFullName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCHILDCOUNT "
    ''' <summary>
    ''' Returns CHILDCOUNT entirely in capitals, unlike the mixed-case style of almost every other
    ''' value. A case-sensitive match against ChildCount would fail.
    ''' </summary>
    Public Overridable ReadOnly Property cCHILDCOUNT() As String
        Get
            Return "CHILDCOUNT"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPARENTID "
    Public Overridable ReadOnly Property cPARENTID() As String
        Get
            Return "ParentID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSTATUSID "
    Public Overridable ReadOnly Property cSTATUSID() As String
        Get
            Return "StatusID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCORPORATEVOCABULARYID "
    Public Overridable ReadOnly Property cCORPORATEVOCABULARYID() As String
        Get
            Return "CorporateVocabularyID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMAILLISTID "
    ''' <summary>
    ''' Returns MailListID with a capital L. cRETURNS_MAILLIST returns ReturnsMaillist with a
    ''' lowercase l, so the two spell the shared word differently.
    ''' </summary>
    Public Overridable ReadOnly Property cMAILLISTID() As String
        Get
            Return "MailListID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFORMAT "
    Public Overridable ReadOnly Property cFORMAT() As String
        Get
            Return "Format"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSEQUENTIALNUMBERLENGTH "
    ''' <summary>
    ''' SequentialNumberLength, SequentialNumberPad and SequentialNumberLastValue share a prefix
    ''' only in their literals. None is derived from another.
    ''' </summary>
    Public Overridable ReadOnly Property cSEQUENTIALNUMBERLENGTH() As String
        Get
            Return "SequentialNumberLength"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSEQUENTIALNUMBERPAD "
    Public Overridable ReadOnly Property cSEQUENTIALNUMBERPAD() As String
        Get
            Return "SequentialNumberPad"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSEQUENTIALNUMBERLASTVALUE "
    Public Overridable ReadOnly Property cSEQUENTIALNUMBERLASTVALUE() As String
        Get
            Return "SequentialNumberLastValue"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMULTIPLESEQUENCEMASK "
    ''' <summary>
    ''' MultipleSequenceMask pairs by name with cMULTIPLESEQUENCELASTVALUE a few members below.
    ''' </summary>
    Public Overridable ReadOnly Property cMULTIPLESEQUENCEMASK() As String
        Get
            Return "MultipleSequenceMask"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAUTONUMBERFORMATID "
    Public Overridable ReadOnly Property cAUTONUMBERFORMATID() As String
        Get
            Return "AutoNumberFormatID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMULTIPLESEQUENCELASTVALUE "
    Public Overridable ReadOnly Property cMULTIPLESEQUENCELASTVALUE() As String
        Get
            Return "MultipleSequenceLastValue"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSECURITYGROUPID "
    Public Overridable ReadOnly Property cSECURITYGROUPID() As String
        Get
            Return "SecurityGroupID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cIMPORTANCEORDER "
    ''' <summary>
    ''' ImportanceOrder is unrelated to cSORTORDER apart from the shared Order ending.
    ''' </summary>
    Public Overridable ReadOnly Property cIMPORTANCEORDER() As String
        Get
            Return "ImportanceOrder"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMANAGERPERSONID "
    Public Overridable ReadOnly Property cMANAGERPERSONID() As String
        Get
            Return "ManagerPersonID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cWORKEMAIL "
    ''' <summary>
    ''' WorkEmail and HomeEmail write Email with a lowercase m. So do cSENDER_EMAIL and cADMINEMAIL
    ''' below.
    ''' </summary>
    Public Overridable ReadOnly Property cWORKEMAIL() As String
        Get
            Return "WorkEmail"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cHOMEEMAIL "
    Public Overridable ReadOnly Property cHOMEEMAIL() As String
        Get
            Return "HomeEmail"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cBEGINDATE "
    Public Overridable ReadOnly Property cBEGINDATE() As String
        Get
            Return "BeginDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cENDDATE "
    Public Overridable ReadOnly Property cENDDATE() As String
        Get
            Return "EndDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTIME_DUE "
    ''' <summary>
    ''' The property name has an underscore and the words TIME then DUE, but the returned text is
    ''' TimeDue with no underscore. Names cannot be turned into values by stripping c alone.
    ''' </summary>
    Public Overridable ReadOnly Property cTIME_DUE() As String
        Get
            Return "TimeDue"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPERIODID "
    Public Overridable ReadOnly Property cPERIODID() As String
        Get
            Return "PeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATE_LAST_RUN "
    ''' <summary>
    ''' The word order flips between name and value. cDATE_LAST_RUN returns LastRunDate, not
    ''' DateLastRun.
    ''' </summary>
    Public Overridable ReadOnly Property cDATE_LAST_RUN() As String
        Get
            Return "LastRunDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRETURNS_MAILLIST "
    ''' <summary>
    ''' Returns ReturnsMaillist with a lowercase l in Maillist, unlike cMAILLISTID, which returns
    ''' MailListID.
    ''' </summary>
    Public Overridable ReadOnly Property cRETURNS_MAILLIST() As String
        Get
            Return "ReturnsMaillist"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSENDER_EMAIL "
    Public Overridable ReadOnly Property cSENDER_EMAIL() As String
        Get
            Return "SenderEmail"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSMTP_SERVER "
    ''' <summary>
    ''' SMTPServer keeps SMTP in capitals inside mixed-case text, and the underscore in the property
    ''' name is dropped from the value.
    ''' </summary>
    Public Overridable ReadOnly Property cSMTP_SERVER() As String
        Get
            Return "SMTPServer"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISACTIVE "
    ''' <summary>
    ''' IsActive uses the capital Is form, like cISADMINISTRATOR and cISDEFAULT.
    ''' </summary>
    Public Overridable ReadOnly Property cISACTIVE() As String
        Get
            Return "IsActive"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCODE "
    Public Overridable ReadOnly Property cCODE() As String
        Get
            Return "Code"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cUIID "
    ''' <summary>
    ''' UIID is returned in capitals and is separate from cUIFORMID.
    ''' </summary>
    Public Overridable ReadOnly Property cUIID() As String
        Get
            Return "UIID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATABASENAME "
    Public Overridable ReadOnly Property cDATABASENAME() As String
        Get
            Return "DatabaseName"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTABLEMETHODID "
    Public Overridable ReadOnly Property cTABLEMETHODID() As String
        Get
            Return "TableMethodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSQL "
    ''' <summary>
    ''' SQL is returned in capitals, as is the property name. The value is the three letters only,
    ''' not any statement text.
    ''' </summary>
    Public Overridable ReadOnly Property cSQL() As String
        Get
            Return "SQL"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cONINSERT "
    ''' <summary>
    ''' OnInsert, OnUpdate and OnDelete form a trio of separate literals with the same On prefix.
    ''' </summary>
    Public Overridable ReadOnly Property cONINSERT() As String
        Get
            Return "OnInsert"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cONUPDATE "
    Public Overridable ReadOnly Property cONUPDATE() As String
        Get
            Return "OnUpdate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cONDELETE "
    Public Overridable ReadOnly Property cONDELETE() As String
        Get
            Return "OnDelete"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTRIGGERACTION "
    ''' <summary>
    ''' TriggerAction and cTRIGGERID below share the Trigger prefix but are independent strings.
    ''' </summary>
    Public Overridable ReadOnly Property cTRIGGERACTION() As String
        Get
            Return "TriggerAction"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFOREACHROW "
    Public Overridable ReadOnly Property cFOREACHROW() As String
        Get
            Return "ForEachRow"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cOLDAS "
    ''' <summary>
    ''' OldAs and NewAs are a mirrored pair. Each is a two-word literal with an As suffix.
    ''' </summary>
    Public Overridable ReadOnly Property cOLDAS() As String
        Get
            Return "OldAs"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cNEWAS "
    Public Overridable ReadOnly Property cNEWAS() As String
        Get
            Return "NewAs"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCONDITION "
    Public Overridable ReadOnly Property cCONDITION() As String
        Get
            Return "Condition"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTRIGGERID "
    Public Overridable ReadOnly Property cTRIGGERID() As String
        Get
            Return "TriggerID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSESSIONTIMEOUT "
    ''' <summary>
    ''' SessionTimeout and SessionTimeoutScanning are separate literals. The second is not produced
    ''' by appending Scanning to the first.
    ''' </summary>
    Public Overridable ReadOnly Property cSESSIONTIMEOUT() As String
        Get
            Return "SessionTimeout"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSESSIONTIMEOUTSCANNING "
    Public Overridable ReadOnly Property cSESSIONTIMEOUTSCANNING() As String
        Get
            Return "SessionTimeoutScanning"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECORDLOCKTIMEOUT "
    Public Overridable ReadOnly Property cRECORDLOCKTIMEOUT() As String
        Get
            Return "RecordLockTimeout"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAUDITLOGINS "
    ''' <summary>
    ''' The audit settings return a lowercase audit prefix, as in auditLogins, unlike cAUDIT, which
    ''' returns Audit. Case-sensitive comparisons would distinguish them.
    ''' </summary>
    Public Overridable ReadOnly Property cAUDITLOGINS() As String
        Get
            Return "auditLogins"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAUDITLOGOFFS "
    Public Overridable ReadOnly Property cAUDITLOGOFFS() As String
        Get
            Return "auditLogoffs"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAUDITUNSUCCESSFULLOGINS "
    Public Overridable ReadOnly Property cAUDITUNSUCCESSFULLOGINS() As String
        Get
            Return "auditUnsuccessfulLogins"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMINCAPTIONWIDTH "
    ''' <summary>
    ''' MinCaptionWidth and MaxCaptionWidth form a pair. Nothing here enforces any ordering between
    ''' the values stored under them.
    ''' </summary>
    Public Overridable ReadOnly Property cMINCAPTIONWIDTH() As String
        Get
            Return "MinCaptionWidth"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cMAXCAPTIONWIDTH "
    Public Overridable ReadOnly Property cMAXCAPTIONWIDTH() As String
        Get
            Return "MaxCaptionWidth"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECORDSPERPAGE "
    Public Overridable ReadOnly Property cRECORDSPERPAGE() As String
        Get
            Return "RecordsPerPage"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTACITREFRESHINTERVAL "
    ''' <summary>
    ''' TacitRefreshInterval is one of several Tacit-prefixed settings that follow; each returns its
    ''' own complete literal.
    ''' </summary>
    Public Overridable ReadOnly Property cTACITREFRESHINTERVAL() As String
        Get
            Return "TacitRefreshInterval"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTACITCURRENCYPERIODID "
    Public Overridable ReadOnly Property cTACITCURRENCYPERIODID() As String
        Get
            Return "TacitCurrencyPeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSOLICITCURRENCYPERIODID "
    ''' <summary>
    ''' The property name abbreviates to SOLICIT, but the returned text spells out
    ''' SolicitationCurrencyPeriodID. Deriving the value from the name would drop the -ation.
    ''' </summary>
    Public Overridable ReadOnly Property cSOLICITCURRENCYPERIODID() As String
        Get
            Return "SolicitationCurrencyPeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTACITCURRENCYPERIODUNIT "
    Public Overridable ReadOnly Property cTACITCURRENCYPERIODUNIT() As String
        Get
            Return "TacitCurrencyPeriodUnit"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSOLICITCURRENCYPERIODUNIT "
    ''' <summary>
    ''' As with cSOLICITCURRENCYPERIODID, the value says Solicitation in full, while the name says
    ''' SOLICIT.
    ''' </summary>
    Public Overridable ReadOnly Property cSOLICITCURRENCYPERIODUNIT() As String
        Get
            Return "SolicitationCurrencyPeriodUnit"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTACITDEFAULTWEIGHTINGID "
    ''' <summary>
    ''' TacitDefaultWeightingID is separate from cWEIGHTINGID, which returns WeightingID.
    ''' </summary>
    Public Overridable ReadOnly Property cTACITDEFAULTWEIGHTINGID() As String
        Get
            Return "TacitDefaultWeightingID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cINSTALLDATE "
    Public Overridable ReadOnly Property cINSTALLDATE() As String
        Get
            Return "InstallDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cADMINEMAIL "
    Public Overridable ReadOnly Property cADMINEMAIL() As String
        Get
            Return "AdminEmail"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cINSTALLDIR "
    Public Overridable ReadOnly Property cINSTALLDIR() As String
        Get
            Return "InstallDir"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECORDSETLIMIT "
    ''' <summary>
    ''' RecordSetLimit writes Set with a capital S inside the literal.
    ''' </summary>
    Public Overridable ReadOnly Property cRECORDSETLIMIT() As String
        Get
            Return "RecordSetLimit"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cAPPLIESTOTYPEID "
    Public Overridable ReadOnly Property cAPPLIESTOTYPEID() As String
        Get
            Return "AppliesToTypeID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFIELDLINKID "
    Public Overridable ReadOnly Property cFIELDLINKID() As String
        Get
            Return "FieldLinkID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATE "
    ''' <summary>
    ''' The square brackets are required because Visual Basic is case-insensitive, so cDATE would
    ''' otherwise read as the CDate conversion keyword. Callers still write cDATE, and any new
    ''' property named like another conversion keyword, such as cINT or cSTR, would need brackets
    ''' too.
    ''' </summary>
    Public Overridable ReadOnly Property [cDATE]() As String
        Get
            Return "Date"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECORDID "
    ''' <summary>
    ''' RecordID and cRECORDEXTERNALID below share the Record prefix. Both are independent of cID
    ''' and cEXTERNALID.
    ''' </summary>
    Public Overridable ReadOnly Property cRECORDID() As String
        Get
            Return "RecordID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRECORDEXTERNALID "
    Public Overridable ReadOnly Property cRECORDEXTERNALID() As String
        Get
            Return "RecordExternalID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCREATEDBYAPPLICATION "
    Public Overridable ReadOnly Property cCREATEDBYAPPLICATION() As String
        Get
            Return "CreatedByApplication"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cERRORDATE "
    ''' <summary>
    ''' ErrorDate, Error, OccurredIn and StackTrace form a run of error-related names, each returned
    ''' as its own literal.
    ''' </summary>
    Public Overridable ReadOnly Property cERRORDATE() As String
        Get
            Return "ErrorDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cERROR "
    Public Overridable ReadOnly Property cERROR() As String
        Get
            Return "Error"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cOCCURREDIN "
    Public Overridable ReadOnly Property cOCCURREDIN() As String
        Get
            Return "OccurredIn"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cSTACKTRACE "
    Public Overridable ReadOnly Property cSTACKTRACE() As String
        Get
            Return "StackTrace"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPARTNUMBER "
    Public Overridable ReadOnly Property cPARTNUMBER() As String
        Get
            Return "PartNumber"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cORIGINATINGORGANISATIONENTITYID "
    ''' <summary>
    ''' The property name spells ORGANISATION with an s, while the returned text spells Organization
    ''' with a z. Searches or comparisons that use one spelling will not find the other.
    ''' </summary>
    Public Overridable ReadOnly Property cORIGINATINGORGANISATIONENTITYID() As String
        Get
            Return "OriginatingOrganizationEntityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cHELPFILE "
    Public Overridable ReadOnly Property cHELPFILE() As String
        Get
            Return "HelpFile"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cPRODUCTSERIALNUMBER "
    Public Overridable ReadOnly Property cPRODUCTSERIALNUMBER() As String
        Get
            Return "ProductSerialNumber"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cISYSINDEXED "
    Public Overridable ReadOnly Property cISYSINDEXED() As String
        Get
            Return "IsysIndexed"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTITLE1 "
    ''' <summary>
    ''' Title1 through Title5 use digit suffixes, whereas the lifecycle groups below spell their
    ''' ordinals as One to Four. Code that builds these names from a counter must follow the
    ''' matching style.
    ''' </summary>
    Public Overridable ReadOnly Property cTITLE1() As String
        Get
            Return "Title1"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTITLE2 "
    Public Overridable ReadOnly Property cTITLE2() As String
        Get
            Return "Title2"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTITLE3 "
    Public Overridable ReadOnly Property cTITLE3() As String
        Get
            Return "Title3"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTITLE4 "
    Public Overridable ReadOnly Property cTITLE4() As String
        Get
            Return "Title4"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cTITLE5 "
    Public Overridable ReadOnly Property cTITLE5() As String
        Get
            Return "Title5"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATAOBJECTS "
    ''' <summary>
    ''' DataObjects is plural, and FormatXML below keeps XML in capitals, unlike the Format value
    ''' returned by cFORMAT.
    ''' </summary>
    Public Overridable ReadOnly Property cDATAOBJECTS() As String
        Get
            Return "DataObjects"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cFORMATXML "
    Public Overridable ReadOnly Property cFORMATXML() As String
        Get
            Return "FormatXML"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDBTYPE "
    ''' <summary>
    ''' DBType keeps DB in capitals and is distinct from cDATATYPE.
    ''' </summary>
    Public Overridable ReadOnly Property cDBTYPE() As String
        Get
            Return "DBType"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cCONNECTION "
    Public Overridable ReadOnly Property cCONNECTION() As String
        Get
            Return "Connection"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATASOURCE "
    Public Overridable ReadOnly Property cDATASOURCE() As String
        Get
            Return "DataSource"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDAYSTORETURN "
    ''' <summary>
    ''' DaysToReturn and DateToReturn differ by the single word Days versus Date and are easy to
    ''' swap.
    ''' </summary>
    Public Overridable ReadOnly Property cDAYSTORETURN() As String
        Get
            Return "DaysToReturn"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDATETORETURN "
    Public Overridable ReadOnly Property cDATETORETURN() As String
        Get
            Return "DateToReturn"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONEPERIODID "
    ''' <summary>
    ''' Begins seven parallel groups of four lifecycle names: PeriodID, StartingEventID,
    ''' PeriodAfterStartingEvent, RActionID, CustodyEntityID, DueDate and ActualDate. Each is
    ''' spelled with the ordinals One, Two, Three and Four, so adding a fifth stage means adding one
    ''' property to every group.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONEPERIODID() As String
        Get
            Return "LifeCycleOnePeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWOPERIODID "
    Public Overridable ReadOnly Property cLIFECYCLETWOPERIODID() As String
        Get
            Return "LifeCycleTwoPeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREEPERIODID "
    Public Overridable ReadOnly Property cLIFECYCLETHREEPERIODID() As String
        Get
            Return "LifeCycleThreePeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURPERIODID "
    Public Overridable ReadOnly Property cLIFECYCLEFOURPERIODID() As String
        Get
            Return "LifeCycleFourPeriodID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONESTARTINGEVENTID "
    ''' <summary>
    ''' StartingEventID group; each member is a full literal, for example
    ''' LifeCycleOneStartingEventID, so overriding one stage leaves the other three untouched.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONESTARTINGEVENTID() As String
        Get
            Return "LifeCycleOneStartingEventID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWOSTARTINGEVENTID "
    Public Overridable ReadOnly Property cLIFECYCLETWOSTARTINGEVENTID() As String
        Get
            Return "LifeCycleTwoStartingEventID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREESTARTINGEVENTID "
    Public Overridable ReadOnly Property cLIFECYCLETHREESTARTINGEVENTID() As String
        Get
            Return "LifeCycleThreeStartingEventID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURSTARTINGEVENTID "
    Public Overridable ReadOnly Property cLIFECYCLEFOURSTARTINGEVENTID() As String
        Get
            Return "LifeCycleFourStartingEventID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONEPERIODAFTERSTARTINGEVENT "
    ''' <summary>
    ''' This group ends in PeriodAfterStartingEvent with no ID suffix, unlike its sibling groups. A
    ''' caller that appends ID to every lifecycle name would produce text this class never returns.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONEPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LifeCycleOnePeriodAfterStartingEvent"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWOPERIODAFTERSTARTINGEVENT "
    Public Overridable ReadOnly Property cLIFECYCLETWOPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LifeCycleTwoPeriodAfterStartingEvent"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREEPERIODAFTERSTARTINGEVENT "
    Public Overridable ReadOnly Property cLIFECYCLETHREEPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LifeCycleThreePeriodAfterStartingEvent"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURPERIODAFTERSTARTINGEVENT "
    Public Overridable ReadOnly Property cLIFECYCLEFOURPERIODAFTERSTARTINGEVENT() As String
        Get
            Return "LifeCycleFourPeriodAfterStartingEvent"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONERACTIONID "
    ''' <summary>
    ''' The RAction group keeps the capitals R and A together, as in LifeCycleOneRActionID. The name
    ''' is used as it stands.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONERACTIONID() As String
        Get
            Return "LifeCycleOneRActionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWORACTIONID "
    Public Overridable ReadOnly Property cLIFECYCLETWORACTIONID() As String
        Get
            Return "LifeCycleTwoRActionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREERACTIONID "
    Public Overridable ReadOnly Property cLIFECYCLETHREERACTIONID() As String
        Get
            Return "LifeCycleThreeRActionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURRACTIONID "
    Public Overridable ReadOnly Property cLIFECYCLEFOURRACTIONID() As String
        Get
            Return "LifeCycleFourRActionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONECUSTODYENTITYID "
    ''' <summary>
    ''' The CustodyEntityID group contains EntityID, but as part of each literal rather than read
    ''' from cENTITYID.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONECUSTODYENTITYID() As String
        Get
            Return "LifeCycleOneCustodyEntityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWOCUSTODYENTITYID "
    Public Overridable ReadOnly Property cLIFECYCLETWOCUSTODYENTITYID() As String
        Get
            Return "LifeCycleTwoCustodyEntityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREECUSTODYENTITYID "
    Public Overridable ReadOnly Property cLIFECYCLETHREECUSTODYENTITYID() As String
        Get
            Return "LifeCycleThreeCustodyEntityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURCUSTODYENTITYID "
    Public Overridable ReadOnly Property cLIFECYCLEFOURCUSTODYENTITYID() As String
        Get
            Return "LifeCycleFourCustodyEntityID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONEDUEDATE "
    ''' <summary>
    ''' The DueDate and ActualDate groups below end in Date, not DateID. That matches the other
    ''' Date-ending values in this class.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONEDUEDATE() As String
        Get
            Return "LifeCycleOneDueDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWODUEDATE "
    Public Overridable ReadOnly Property cLIFECYCLETWODUEDATE() As String
        Get
            Return "LifeCycleTwoDueDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREEDUEDATE "
    Public Overridable ReadOnly Property cLIFECYCLETHREEDUEDATE() As String
        Get
            Return "LifeCycleThreeDueDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURDUEDATE "
    Public Overridable ReadOnly Property cLIFECYCLEFOURDUEDATE() As String
        Get
            Return "LifeCycleFourDueDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEONEACTUALDATE "
    ''' <summary>
    ''' ActualDate group; LifeCycleOneActualDate to LifeCycleFourActualDate mirror the DueDate group
    ''' one to one.
    ''' </summary>
    Public Overridable ReadOnly Property cLIFECYCLEONEACTUALDATE() As String
        Get
            Return "LifeCycleOneActualDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETWOACTUALDATE "
    Public Overridable ReadOnly Property cLIFECYCLETWOACTUALDATE() As String
        Get
            Return "LifeCycleTwoActualDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLETHREEACTUALDATE "
    Public Overridable ReadOnly Property cLIFECYCLETHREEACTUALDATE() As String
        Get
            Return "LifeCycleThreeActualDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLIFECYCLEFOURACTUALDATE "
    Public Overridable ReadOnly Property cLIFECYCLEFOURACTUALDATE() As String
        Get
            Return "LifeCycleFourActualDate"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cRETENTIONCODEID "
    ''' <summary>
    ''' RetentionCodeID is the unprefixed form of cPARENTRETENTIONCODEID and cCHILDRETENTIONCODEID.
    ''' The three are independent.
    ''' </summary>
    Public Overridable ReadOnly Property cRETENTIONCODEID() As String
        Get
            Return "RetentionCodeID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cLEVEL "
    Public Overridable ReadOnly Property cLEVEL() As String
        Get
            Return "Level"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cDEPARTMENTREPORTSTODEPARTMENTDIVISIONID "
    ''' <summary>
    ''' Here the property name spells DIVISION in full, unlike cDEPARTMENTDIVSIONID, yet both
    ''' returned texts spell Division correctly. Callers must use whichever member name is declared.
    ''' </summary>
    Public Overridable ReadOnly Property cDEPARTMENTREPORTSTODEPARTMENTDIVISIONID() As String
        Get
            Return "DepartmentReportsToDepartmentDivisionID"
        End Get
    End Property
#End Region

#Region " FIELD TRIAD: cROW "
    ''' <summary>
    ''' Last entry in the catalogue. Like every member above, it is an Overridable read-only
    ''' property returning a fixed literal, so new names can be added after it in the same form
    ''' without affecting existing ones.
    ''' </summary>
    Public Overridable ReadOnly Property cROW() As String
        Get
            Return "Row"
        End Get
    End Property
#End Region

#End Region

End Class
