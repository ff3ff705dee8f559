' List view with a single-line fixed border and a 9-point bold Arial font set at construction.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic

Imports System.Drawing

Public Class drmListView
    Inherits ListView

#Region " Constructor "
    Public Sub New()
        MyBase.New()
        MyBase.BorderStyle = BorderStyle.FixedSingle
        MyBase.Font = New Font("Arial", 9, FontStyle.Bold)
    End Sub
#End Region

End Class
