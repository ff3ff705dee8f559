''' <summary>
''' Groups the integer enumerations used across the program: button and method identifiers, form and
''' caption identifiers, table class, filter, auto-fill, date and spell-check kinds, plus a marker
''' for a missing integer. The enumerations are independent of one another, and members with
''' matching names do not share numbers. Search, for example, is 1 in Buttons but 2 in Methods, so a
''' value must never be cast from one enumeration to another.
''' </summary>
Public Class clsDBConstants

    ''' <summary>
    ''' Numbering is not contiguous: 42 is followed by 45. Loops or range checks over this
    ''' enumeration must not assume that every number between its lowest and highest value exists.
    ''' </summary>
    Public Enum Buttons
        cMETHOD_SEARCH = 1
        cMETHOD_ADD = 2
        cMETHOD_MODIFY = 3
        cMETHOD_DELETE = 4
        cMETHOD_PROCESS = 5
        cMETHOD_MOVE = 6
        cMETHOD_SORT = 7
        cMETHOD_REQUEST = 8
        cMETHOD_PRINT = 9
        cMETHOD_VIEW = 10
        cMETHOD_CLONE = 11
        cMETHOD_SELECT = 12
        cMETHOD_SAVEAS = 13
        cMETHOD_IMPORT = 14
        cMETHOD_EXPORT = 15
        cMETHOD_EXTERNALID = 16
        cMETHOD_BARCODE = 17
        cMETHOD_METADATA = 18
        cMETHOD_RANGE = 19
        cFRMLOGIN_LOGIN = 20
        cFRMMAIN_LOGOFF = 21
        cFRMSEARCH_FIND = 22
        cBTNOK = 23
        cBTNBACK = 24
        cBTNCANCEL = 25
        cFRMMASK_UPLOAD = 26
        cBTNAPPLY = 27
        cBTNCALENDAR = 28
        cBTNERASER = 29
        cBTNHIDEPANEL = 30
        cBTNSHOWPANEL = 31
        cBTNHIDETABLE = 32
        cBTNSHOWTABLE = 33
        cBTNLINK = 34
        cBTNNEXTPAGE = 35
        cBTNPREVPAGE = 36
        cBTNPREVOBJ = 37
        cBTNVIEW = 38
        cFRMBACK = 39
        cBTN_CAL_OK = 40
        cBTN_CAL_CANCEL = 41
        cBTN_TYPE_SELECT = 42
        cBTN_MESSAGEBOX_OK = 45
        cBTN_MESSAGEBOX_YES = 46
        cBTN_MESSAGEBOX_NO = 47
    End Enum

    Public Enum UIForms
        cLOGIN = 1
        cAPPLICATION = 2
        cMAIN = 3
        cSTANDARD = 4
        cMENU = 5
        cSEARCH_MENU = 6
        cSEARCH = 7
        cMASK = 8
        cERROR = 9
        cLOGOFF = 10
    End Enum

    Public Enum Captions
        cFRMLOGIN_USERNAME = 1
        cFRMLOGIN_PASSWORD = 2
        cFRMLOGIN_VERSION = 3
        cFRMMASK_NEWFILE = 4
    End Enum

    ''' <summary>
    ''' Method numbers skip 7, 14, 15 and 18. They also differ from the matching Buttons members, so
    ''' a stored method number must be read against this enumeration alone.
    ''' </summary>
    Public Enum Methods
        cSELECT = 1
        cSEARCH = 2
        cADD = 3
        cMODIFY = 4
        cDELETE = 5
        cPROCESS = 6
        cMOVE = 8
        cSORT = 9
        cREQUEST = 10
        cPRINT = 11
        cVIEW = 12
        cCLONE = 13
        cSAVEAS = 16
        cIMPORT = 17
        cEXTERNALID = 19
        cBARCODE = 20
        cMETADATA = 21
        cRANGE = 22
        cSAVESEARCH = 23
        cREPLAY = 24
        cEXPORT = 25
        cNEWPART = 26
    End Enum

    '-------------------------------------------
    Public Enum clsTableClassTypes
        SYSTEM_GENERATED = 1
        SYSTEM_ESSENTIAL = 2
        SYSTEM_LOCKED = 3
        SYSTEM_ADMINISTRATOR_ONLY = 4
        APPLICATION = 5
        LINK_TABLE = 6
        SYSTEM_PICK_LIST = 7
    End Enum

    Public Enum clsFilterTypes
        TABLE = 1
        IS_NULL = 2
        ''' <summary>
        ''' Title levels run from 3 to 7, so level n has the value n + 2. TITLE_LEVEL_3, for
        ''' example, is 5.
        ''' </summary>
        TITLE_LEVEL_1 = 3
        TITLE_LEVEL_2 = 4
        TITLE_LEVEL_3 = 5
        TITLE_LEVEL_4 = 6
        TITLE_LEVEL_5 = 7
    End Enum

    ''' <summary>
    ''' Values skip 5 and 7 to 9; only the listed numbers are members.
    ''' </summary>
    Public Enum clsAutoFillTypes
        TODAY_DATE = 1
        LOGGED_IN_PERSON = 2
        SELECTED_ITEM_EXTERNALID = 3
        SELECTED_ITEM_ID = 4
        LAST_MOVEMENT = 6
        SELECTED_ITEM_TABLE = 10
        LAST_RECORD_FROM_TABLE = 11
        MONTH_FROM_DATE = 12
        LOGGED_PERSON_SECURITYID = 13
        AUTO_NUMBER_FORMAT = 14
        TIME_MIDNIGHT = 15
        ZERO_VALUE = 16
        TRUE_VALUE = 17
    End Enum

    '--------------------------------------------

    Public Enum clsDateTypes
        DATE_ONLY = 1
        DATE_AND_TIME = 2
        TIME_ONLY = 3
    End Enum

#Region " Null Values "

    ''' <summary>
    ''' Integer.MinValue marks a missing integer, so -2147483648 cannot be told apart from "no
    ''' value" wherever this marker is used.
    ''' </summary>
    Public Const cintNULL_INT As Integer = Integer.MinValue
    Public Const cstrNULL_STR As String = ""

#End Region

    'Spell checking enumerated types
    Public Enum enmSpellCheck_TypeID
        None = 0
        Ocx = 1
        Word = 2
        ''' <summary>
        ''' All is the bitwise union of Ocx and Word (1 Or 2 = 3).
        ''' </summary>
        All = 3
    End Enum

End Class
