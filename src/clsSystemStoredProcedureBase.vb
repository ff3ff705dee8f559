''' <summary>
''' Holds stored procedure names as Overridable read-only properties that each return a fixed
''' literal and keep no state. Some values, such as cGETLIST's "_GetList", start with an underscore
''' and name no object, so they are only complete once something is placed before them. Others, such
''' as cLOGIN's "Profile_Login", are complete on their own. clsSystemStoredProcedureBase_Oracle
''' overrides part of the set, so a caller holding a reference of this type gets the subclass value
''' when the instance is that class, and otherwise the value here.
''' </summary>
Public Class clsSystemStoredProcedureBase

#Region " StoredProcedure Members "

    Overridable ReadOnly Property cGETLIST() As String
        Get
            ' Placed after an object name such as "Profile", this would give "Profile_GetList",
            ' the same shape as cPROFILE_GETDEFAULT's "Profile_GetDefault". The Oracle class
            ' returns "_PKG.GetList" instead, giving "Profile_PKG.GetList".
            Return "_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cGETITEM() As String
        Get
            Return "_GetItem"
        End Get
    End Property

    Overridable ReadOnly Property cINSERT() As String
        Get
            ' The Oracle override shortens the verb, so "_Insert" becomes "_PKG.Ins". cUPDATE,
            ' cDELETE and cINCREMENT below likewise become "_PKG.Upd", "_PKG.Del" and "_PKG.Inc".
            Return "_Insert"
        End Get
    End Property

    Overridable ReadOnly Property cUPDATE() As String
        Get
            Return "_Update"
        End Get
    End Property

    Overridable ReadOnly Property cDELETE() As String
        Get
            Return "_Delete"
        End Get
    End Property

    Overridable ReadOnly Property cINCREMENT() As String
        Get
            Return "_Increment"
        End Get
    End Property

    Overridable ReadOnly Property cLOGIN() As String
        Get
            ' Unlike the underscore members above, this is a complete name with no object to add.
            ' Its Oracle form is "Profile_PKG.Login".
            Return "Profile_Login"
        End Get
    End Property

    Overridable ReadOnly Property cPROFILE_GETDEFAULT() As String
        Get
            Return "Profile_GetDefault"
        End Get
    End Property

    Overridable ReadOnly Property cGETLASTMOVEMENT() As String
        Get
            ' The property speaks of the last movement, but the procedure is "Movement_GetLatest",
            ' which the Oracle class maps to "Movement_PKG.GetLatest".
            Return "Movement_GetLatest"
        End Get
    End Property

    Overridable ReadOnly Property cLINKTABLE_GETLIST() As String
        Get
            Return "LinkTable_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cK1CONFIG_GETDEFAULT() As String
        Get
            Return "K1Configuration_GetDefault"
        End Get
    End Property

    Overridable ReadOnly Property cTASK_ACTIVATION() As String
        Get
            ' Begins with the "SPTask_" prefix that cTASK returns. The shorter Oracle override
            ' "SPTask_K1ActivationNotif" keeps that prefix.
            Return "SPTask_K1ActivationNotification"
        End Get
    End Property

    Overridable ReadOnly Property cGETMULTIPLESEQUENCE() As String
        Get
            ' Not overridden by clsSystemStoredProcedureBase_Oracle, so both database paths
            ' receive "GetMultipleSequence".
            Return "GetMultipleSequence"
        End Get
    End Property

    Overridable ReadOnly Property cTASK() As String
        Get
            ' The trailing underscore makes this a prefix, not a complete name. The Oracle class
            ' keeps it, and both task names it overrides still start with it.
            Return "SPTask_"
        End Get
    End Property

    Overridable ReadOnly Property cTKQueue_Solicitation_Read() As String
        Get
            ' None of the "SP_TK" members from here to cTKUserSolicitations_Responses_GetList has
            ' an Oracle override, so either database gets the same names.
            Return "SP_TKQueue_Solicitation_Read"
        End Get
    End Property

    Overridable ReadOnly Property cTKQueue_SolicitationMailList_Insert() As String
        Get
            Return "SP_TKQueue_SolicitationMailList_Insert"
        End Get
    End Property

    Overridable ReadOnly Property cTKQueue_SolicitationMailList_Update() As String
        Get
            Return "SP_TKQueue_SolicitationMailList_Update"
        End Get
    End Property

    Overridable ReadOnly Property cTKQueue_Replied_Update() As String
        Get
            Return "SP_TKQueue_Replied_Update"
        End Get
    End Property

    Overridable ReadOnly Property cTKQueue_User_GetList() As String
        Get
            Return "SP_TKQueue_User_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cTKSolicitations_GetList() As String
        Get
            Return "SP_TKSolicitations_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cTKSolicitation_Visible() As String
        Get
            Return "SP_TKSolicitation_Visible"
        End Get
    End Property

    Overridable ReadOnly Property cTKTacit_User_GetList() As String
        Get
            Return "SP_TKTacit_User_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cTKTacit_Responses_GetList() As String
        Get
            Return "SP_TKTacit_Responses_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cTKTacit_Visible() As String
        Get
            Return "SP_TKTacit_Visible"
        End Get
    End Property

    Overridable ReadOnly Property cTKUserSolicitations_Responses_GetList() As String
        Get
            Return "SP_TKUserSolicitations_Responses_GetList"
        End Get
    End Property

    Overridable ReadOnly Property cSPTask_EmailAnnouncement_Send_Delete() As String
        Get
            ' The Oracle override drops "Send" and shortens the verb, returning
            ' "SPTask_EmailAnnouncement_Del".
            Return "SPTask_EmailAnnouncement_Send_Delete"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_ACHECK() As String
        Get
            ' Every drm member from here on is overridden in the Oracle class. Most gain a
            ' "DRM_PKG." qualifier there, but cDRM_ACHECK and cDRM_SYSTEMCHECK return these same
            ' unqualified names.
            Return "drmACheck"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_DELETEERRORMESSAGE() As String
        Get
            Return "drmDeleteErrorMessage"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_INSERTERRORMESSAGE() As String
        Get
            Return "drmInsertErrorMessage"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATEERRORMESSAGE() As String
        Get
            Return "drmUpdateErrorMessage"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_DELETEFIELD() As String
        Get
            Return "drmDeleteField"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_INSERTFIELD() As String
        Get
            Return "drmInsertField"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATEFIELD() As String
        Get
            Return "drmUpdateField"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_INSERTFIELDLINK() As String
        Get
            Return "drmInsertFieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATEFIELDLINK() As String
        Get
            Return "drmUpdateFieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_DELETETABLE() As String
        Get
            Return "drmDeleteTable"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_INSERTTABLE() As String
        Get
            Return "drmInsertTable"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATETABLE() As String
        Get
            Return "drmUpdateTable"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_SYSTEMCHECK() As String
        Get
            Return "drmSystemCheck"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_MOVEINDEX() As String
        Get
            Return "drmMoveIndex"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_INSERTTYPEFIELD() As String
        Get
            Return "drmInsertTypeField"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_INSERTTYPEFIELDLINK() As String
        Get
            Return "drmInsertTypeFieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATETYPEFIELD() As String
        Get
            Return "drmUpdateTypeField"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATETYPEFIELDLINK() As String
        Get
            Return "drmUpdateTypeFieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_DELETETYPEFIELD() As String
        Get
            Return "drmDeleteTypeField"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_DELETETYPEFIELDLINK() As String
        Get
            Return "drmDeleteTypeFieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_DELETEFIELDLINK() As String
        Get
            Return "drmDeleteFieldLink"
        End Get
    End Property

    Overridable ReadOnly Property cDRM_UPDATEFIELDMINOR() As String
        Get
            Return "drmUpdateFieldMinor"
        End Get
    End Property

#End Region

End Class
