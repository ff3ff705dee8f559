' Plain DataGrid subclass; its constructor only calls the base constructor.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic

Imports System.Drawing

Public Class drmDataGrid
    Inherits DataGrid

#Region " Constructor "
    Public Sub New()
        MyBase.New()
    End Sub
#End Region

End Class
