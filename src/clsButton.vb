' Flat button that swaps its colours while the pointer is over it. At rest it shows white text on
' a transparent background; while hovered it shows the fixed RGB text colour on white.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Drawing

Public Class clsButton
    Inherits Button

#Region "Mouse Events"
    ''' <summary>
    ''' The base handler runs first, so MouseEnter subscribers fire before the colours change.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(ByVal eventargs As System.EventArgs)
        MyBase.OnMouseEnter(eventargs)
        MyBase.ForeColor = Color.FromArgb(249, 146, 28)
        MyBase.BackColor = Color.White
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal eventargs As System.EventArgs)
        MyBase.OnMouseLeave(eventargs)
        MyBase.ForeColor = Color.White
        MyBase.BackColor = Color.Transparent
    End Sub
#End Region

#Region "Constructor"
    Public Sub New()
        MyBase.FlatStyle = Windows.Forms.FlatStyle.Flat
        MyBase.ForeColor = Color.White
        MyBase.BackColor = Color.Transparent
        MyBase.Font = New Font("Arial", 9, FontStyle.Bold)
    End Sub
#End Region

End Class
