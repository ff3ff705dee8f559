' Panel that draws a 2-pixel black frame around its display rectangle after the base painting.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic

Imports System.Drawing
Imports System.Drawing.Text
Imports System.Windows.Forms

Public Class drmPanel

#Region " Constructor "
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
#End Region

#Region " On Paint "
    Protected Overloads Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' Base painting runs first, so the frame is drawn on top of the background.
        MyBase.OnPaint(e)
        Dim objGraphics As Graphics = e.Graphics
        Using objPen As New Pen(Color.Black, 2)
            objGraphics.DrawRectangle(objPen, Me.DisplayRectangle)
        End Using
    End Sub
#End Region

End Class
