' Lets the user move the form by dragging anywhere on its surface. MouseDown stores the press
' point and shows the move cursor. MouseMove shifts the form while the flag is set, and MouseUp or
' MouseLeave ends the drag.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms
Imports System.EventArgs

Public Class drmForm

    Dim m_MouseDown As Boolean
    Dim m_MousePointer As Cursor
    Dim m_XOffset As Integer
    Dim m_YOffset As Integer

#Region " Mouse Management "
    Private Sub drmForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If m_MouseDown = True Then
            ' e.X is relative to the form. If the pointer sits 5 pixels right of the stored
            ' offset, the form moves 5 pixels right and the pointer ends up back at the offset.
            Left = Left + e.X - m_XOffset
            Top = Top + e.Y - m_YOffset
        End If
    End Sub
    Private Sub drmForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        m_MousePointer = Cursor
        Cursor = Cursors.SizeAll
        m_XOffset = e.X
        m_YOffset = e.Y
        m_MouseDown = True
    End Sub
    Private Sub drmForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        m_MouseDown = False
        Cursor = m_MousePointer
    End Sub
    Private Sub drmForm_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        m_MouseDown = False
    End Sub
#End Region

End Class
