' Label that starts with a 9-point bold Arial font instead of the default.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic

Imports System.Drawing

Public Class drmLabel
    Inherits Label

#Region " Constructor "
    Public Sub New()
        MyBase.New()
        MyBase.Font = New Font("Arial", 9, FontStyle.Bold)
    End Sub
#End Region

End Class
