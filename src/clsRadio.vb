' Flat radio button in 9-point bold Arial whose text turns white while the pointer is over it and
' black when the pointer leaves.
Option Strict On
Option Explicit On 

Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Drawing

Public Class clsRadio
    Inherits RadioButton

#Region "Mouse Events"
    Protected Overrides Sub OnMouseEnter(ByVal eventargs As System.EventArgs)
        MyBase.OnMouseEnter(eventargs)
        MyBase.ForeColor = Color.White
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal eventargs As System.EventArgs)
        MyBase.OnMouseLeave(eventargs)
        ' Always sets black on leave, whatever ForeColor was assigned before the hover.
        MyBase.ForeColor = Color.Black
    End Sub
#End Region

#Region "Constructor"
    Public Sub New()
        MyBase.FlatStyle = Windows.Forms.FlatStyle.Flat
        MyBase.Font = New Font("Arial", 9, FontStyle.Bold)
    End Sub
#End Region

End Class
