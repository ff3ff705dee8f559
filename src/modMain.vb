Option Strict On
Option Explicit On 
Imports System.Windows.Forms
Imports System.Threading

Module modMain
    Public m_objFormWizard As frmWizard

#Region "Constants"
    Public Const cAPPNAME As String = "TORMEVEL Recfind2K1 Report Module"
    Public Const cVERSION As String = "1.4"
#End Region

    Sub Main()
        ' Use a named mutex to enforce single instance of application:
        ' initialize new Mutex with name for App type and thread is not owner.
        Dim m As New Mutex(False, "K1_Recfind2K1Report_Mutex")
        ' Initialize lock. If we receive a lock, it is the first instance, so
        ' load app and don't release lock until app terminates.
        ' If we don't receive lock, then we assume it's a second instance and
        ' we don't try to load a second app, just close.
        If m.WaitOne(0, False) = True Then
            ' Application.Run blocks until the wizard closes, so the mutex stays held for the
            ' whole session.
            m_objFormWizard = New frmWizard()
            Application.Run(m_objFormWizard)
            ' Released on the same thread that acquired it, as Mutex requires.
            m.ReleaseMutex()
        Else
            ' A second instance ends here without showing any window.
            Application.Exit()
        End If
    End Sub


    ''' <summary>
    ''' Case-insensitive search for the text between two markers; the result comes back
    ''' upper-cased. Both markers must be present, with strEnd after strBegin, or
    ''' IndexOf/Substring throws.
    ''' </summary>
    Function ParseString(ByVal strMain As String, ByVal strBegin As String, ByVal strEnd As String) As String
        Dim iBegin As Integer
        Dim iEnd As Integer

        ' strMain is the entire string
        ' strBegin is the starting of the substring you want to extract from the main string (eg. a starting tag).
        ' strEnd is the ending of the substring you want to extract from the main string (eg. an ending tag).
        ' Returns the substring between strBegin and strEnd

        ' Convert to uppercase so that case distinctions are ignored
        strMain = strMain.ToUpper()
        strBegin = strBegin.ToUpper()
        strEnd = strEnd.ToUpper()

        iBegin = strMain.IndexOf(strBegin)
        ' The end search starts at the begin marker, so an earlier occurrence of strEnd is
        ' ignored.
        iEnd = strMain.IndexOf(strEnd, iBegin)

        ' Example: "<b>xy</b>" with "<b>" and "</b>" gives iBegin 0, start 3, iEnd 5, length
        ' 2, so "XY".
        Return strMain.Substring(iBegin + strBegin.Length, iEnd - (iBegin + strBegin.Length))
    End Function

    ''' <summary>
    ''' Chooses the window title from blnErrorMessage and forwards everything else unchanged.
    ''' </summary>
    Public Function K1MsgBox(ByVal strMessage As String, Optional ByVal blnErrorMessage As Boolean = False, Optional ByVal eType As frmMessageBox.enumMessageBoxType = frmMessageBox.enumMessageBoxType.OK, Optional ByVal strLogFile As String = Nothing, Optional ByVal objAlign As ContentAlignment = ContentAlignment.MiddleCenter) As frmMessageBox.enumMessageBoxResult
        If (blnErrorMessage) Then
            Return K1MsgBox(strMessage, eType, cAPPNAME & " Error Message", strLogFile, objAlign)
        End If
        Return K1MsgBox(strMessage, eType, cAPPNAME & " Message", strLogFile, objAlign)
    End Function

    Public Function K1MsgBox(ByVal strMessage As String, ByVal eType As frmMessageBox.enumMessageBoxType, ByVal strTitle As String, ByVal strLogFile As String, ByVal objAlign As ContentAlignment) As frmMessageBox.enumMessageBoxResult
        Dim l_objMessageBox As New frmMessageBox(eType, strMessage, strTitle, strLogFile, objAlign)
        Dim l_objResult As frmMessageBox.enumMessageBoxResult
        ' Modal and owned by the wizard form.
        l_objMessageBox.ShowDialog(m_objFormWizard)
        l_objResult = l_objMessageBox.Result
        ' Result is read before Dispose so it is not taken from a disposed form.
        l_objMessageBox.Dispose()
        Return l_objResult
    End Function
End Module
