Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Text box with a single-line border and bold Arial 9.
''' </summary>
Public Class drmTextbox
    Inherits TextBox

#Region " Constructor "
    Public Sub New()
        MyBase.New()
        MyBase.BorderStyle = BorderStyle.FixedSingle
        Dim myfontstyle As New FontStyle()
        myfontstyle = FontStyle.Bold
        MyBase.Font = New Font("Arial", 9, myfontstyle)
    End Sub
#End Region

End Class
