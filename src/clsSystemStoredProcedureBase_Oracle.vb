''' <summary>
''' Replaces stored procedure names from clsSystemStoredProcedureBase with Oracle forms, most
''' written in the package.procedure notation of PL/SQL. The underscore suffix members gain a
''' "_PKG." part and shortened verbs, and complete names move into a package named after their
''' object. The drm members move into DRM_PKG, except cDRM_ACHECK and cDRM_SYSTEMCHECK. Base members
''' not overridden here, including cTASK, cGETMULTIPLESEQUENCE and the SP_TK group, keep their base
''' values.
''' </summary>
Public Class clsSystemStoredProcedureBase_Oracle
    Inherits clsSystemStoredProcedureBase
#Region " StoredProcedure Members "

    Overrides ReadOnly Property cGETLIST() As String
        Get
            ' Placed after an object name such as "Profile", this would give
            ' "Profile_PKG.GetList", that is procedure GetList in package Profile_PKG.
            Return "_PKG.GetList"
        End Get
    End Property

    Overrides ReadOnly Property cGETITEM() As String
        Get
            Return "_PKG.GetItem"
        End Get
    End Property

    Overrides ReadOnly Property cINSERT() As String
        Get
            ' Abbreviated to "Ins", where the base has "_Insert". cUPDATE, cDELETE and cINCREMENT
            ' below use Upd, Del and Inc in the same way.
            Return "_PKG.Ins"
        End Get
    End Property

    Overrides ReadOnly Property cUPDATE() As String
        Get
            Return "_PKG.Upd"
        End Get
    End Property

    Overrides ReadOnly Property cDELETE() As String
        Get
            Return "_PKG.Del"
        End Get
    End Property

    Overrides ReadOnly Property cINCREMENT() As String
        Get
            Return "_PKG.Inc"
        End Get
    End Property

    Overrides ReadOnly Property cLOGIN() As String
        Get
            ' A complete name in package Profile_PKG, the same package the suffix form yields for
            ' the "Profile" object, as in "Profile_PKG.GetList".
            Return "Profile_PKG.Login"
        End Get
    End Property

    Overrides ReadOnly Property cPROFILE_GETDEFAULT() As String
        Get
            Return "Profile_PKG.GetDefault"
        End Get
    End Property

    Overrides ReadOnly Property cGETLASTMOVEMENT() As String
        Get
            Return "Movement_PKG.GetLatest"
        End Get
    End Property

    Overrides ReadOnly Property cLINKTABLE_GETLIST() As String
        Get
            Return "LinkTable_PKG.GetList"
        End Get
    End Property

    Overrides ReadOnly Property cK1CONFIG_GETDEFAULT() As String
        Get
            Return "K1Configuration_PKG.GetDefault"
        End Get
    End Property

    Overrides ReadOnly Property cSPTask_EmailAnnouncement_Send_Delete() As String
        Get
            ' Unlike the names above, this one is not in a package. It keeps the "SPTask_" prefix
            ' of the base cTASK, which is not overridden here.
            Return "SPTask_EmailAnnouncement_Del"
        End Get
    End Property

    Overrides ReadOnly Property cTASK_ACTIVATION() As String
        Get
            ' Shortened from the base "SPTask_K1ActivationNotification" and, like
            ' cSPTask_EmailAnnouncement_Send_Delete, left outside any package.
            Return "SPTask_K1ActivationNotif"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_ACHECK() As String
        Get
            ' Returns the same unqualified "drmACheck" as the base, outside DRM_PKG.
            ' cDRM_SYSTEMCHECK below does the same.
            Return "drmACheck"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_DELETEERRORMESSAGE() As String
        Get
            ' From here on, apart from cDRM_SYSTEMCHECK, each drm value is the base name with a
            ' "DRM_PKG." qualifier, so "drmDeleteField" becomes "DRM_PKG.drmDeleteField".
            Return "DRM_PKG.drmDeleteErrorMessage"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_INSERTERRORMESSAGE() As String
        Get
            Return "DRM_PKG.drmInsertErrorMessage"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATEERRORMESSAGE() As String
        Get
            Return "DRM_PKG.drmUpdateErrorMessage"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_DELETEFIELD() As String
        Get
            Return "DRM_PKG.drmDeleteField"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_INSERTFIELD() As String
        Get
            Return "DRM_PKG.drmInsertField"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATEFIELD() As String
        Get
            Return "DRM_PKG.drmUpdateField"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_INSERTFIELDLINK() As String
        Get
            Return "DRM_PKG.drmInsertFieldLink"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATEFIELDLINK() As String
        Get
            Return "DRM_PKG.drmUpdateFieldLink"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_DELETETABLE() As String
        Get
            Return "DRM_PKG.drmDeleteTable"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_INSERTTABLE() As String
        Get
            Return "DRM_PKG.drmInsertTable"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATETABLE() As String
        Get
            Return "DRM_PKG.drmUpdateTable"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_SYSTEMCHECK() As String
        Get
            Return "drmSystemCheck"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_MOVEINDEX() As String
        Get
            Return "DRM_PKG.drmMoveIndex"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_INSERTTYPEFIELD() As String
        Get
            Return "DRM_PKG.drmInsertTypeField"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_INSERTTYPEFIELDLINK() As String
        Get
            Return "DRM_PKG.drmInsertTypeFieldLink"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATETYPEFIELD() As String
        Get
            Return "DRM_PKG.drmUpdateTypeField"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATETYPEFIELDLINK() As String
        Get
            Return "DRM_PKG.drmUpdateTypeFieldLink"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_DELETETYPEFIELD() As String
        Get
            Return "DRM_PKG.drmDeleteTypeField"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_DELETETYPEFIELDLINK() As String
        Get
            Return "DRM_PKG.drmDeleteTypeFieldLink"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_DELETEFIELDLINK() As String
        Get
            Return "DRM_PKG.drmDeleteFieldLink"
        End Get
    End Property

    Overrides ReadOnly Property cDRM_UPDATEFIELDMINOR() As String
        Get
            Return "DRM_PKG.drmUpdateFieldMinor"
        End Get
    End Property
#End Region
End Class
