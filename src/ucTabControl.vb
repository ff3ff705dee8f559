' Owner-painted tab strip that draws each tab, its caption and the page border itself, using a
' fixed light and dark bevel palette and three public colours. OnPaint fills the control, then
' makes three passes over the unselected tabs: left edges, then right edges, then bodies with
' captions. The selected tab is painted last so it lies over its neighbours. The passes share
' three ByRef running maxima that decide where the bottom highlights and the page's top border go.
Option Strict On
Option Explicit On 
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class ucTabControl

#Region " Constructor "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region " Member Variables "
    ' Background color
    Private m_objBackColor As Color = Color.FromArgb(168, 168, 158)
    ' Bright Border color
    Private m_objLightColor As Color = Color.FromArgb(225, 225, 215)
    'Bright Border color 2
    Private m_objLightColor2 As Color = Color.FromArgb(195, 195, 185)
    ' Dark Border color
    Private m_objDarkColor As Color = Color.FromArgb(100, 100, 92)
    'Dark Border color 2
    Private m_objDarkColor2 As Color = Color.FromArgb(135, 135, 126)
    ' Text color - Selected Tab
    Private m_objTextSelectedColor As Color = Color.White
    ' Text color - Unselected Tab
    Private m_objTextUnselectedColor As Color = Color.Black
#End Region

#Region " Public Properties "
    ''' <summary>
    ''' Sets the fill colour for the whole control. As with both text colour setters, Invalidate
    ''' makes the new colour show on the next paint.
    ''' </summary>
    Public Property TabColor() As Color
        Get
            Return m_objBackColor
        End Get
        Set(ByVal Value As Color)
            m_objBackColor = Value
            Invalidate()
        End Set
    End Property

    Public Property TextSelectedColor() As Color
        Get
            Return m_objTextSelectedColor
        End Get
        Set(ByVal Value As Color)
            m_objTextSelectedColor = Value
            Invalidate()
        End Set
    End Property

    Public Property TextUnselectedColor() As Color
        Get
            Return m_objTextUnselectedColor
        End Get
        Set(ByVal Value As Color)
            m_objTextUnselectedColor = Value
            Invalidate()
        End Set
    End Property
#End Region

#Region " Paint Event "

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        ' Running maxima: PaintTab fills intLastTabX and intLastTabY, and PaintBottomLine fills
        ' intBottomRow.
        Dim intLastTabY As Integer = 0
        Dim intLastTabX As Integer = 0
        Dim intBottomRow As Integer = 0

        ' Call parent methods for basic painting
        MyBase.OnPaint(e)

        ' Create graphic objects
        Dim objGraphics As Graphics = e.Graphics
        Dim x As Integer

        ' Create background for entire control button 
        Dim objBackBrush As Brush
        objBackBrush = New SolidBrush(Me.m_objBackColor)
        Dim TabBounds As Rectangle
        ' The whole client area is filled first, so every tab and border below is drawn over a
        ' uniform background.
        TabBounds = New Rectangle(0, 0, Width, Height)
        objGraphics.FillRectangle(objBackBrush, TabBounds)

        ' This pass must finish before the next one, because PaintRightLine compares each tab's
        ' Top with intBottomRow, which is final only after every unselected tab has been seen.
        For x = 0 To Me.TabCount - 1
            TabBounds = Me.GetTabRect(x)
            If Not SelectedIndex = x Then
                Me.PaintBottomLine(x, objGraphics, TabBounds, objBackBrush, intLastTabX, intLastTabY, intBottomRow)
            End If
        Next x

        For x = 0 To Me.TabCount - 1
            TabBounds = Me.GetTabRect(x)
            If Not SelectedIndex = x Then
                Me.PaintRightLine(x, objGraphics, TabBounds, objBackBrush, intLastTabX, intLastTabY, intBottomRow)
            End If
        Next x

        ' The selected tab is skipped here and painted last, so its raised, fully framed outline
        ' is not covered by a neighbour.
        For x = 0 To Me.TabCount - 1
            TabBounds = Me.GetTabRect(x)
            If Not SelectedIndex = x Then
                Me.PaintTab(x, objGraphics, TabBounds, objBackBrush, intLastTabX, intLastTabY)
            End If
        Next x

        ' SelectedIndex is -1 when there is no selected tab, and GetTabRect cannot take that
        ' index.
        If SelectedIndex >= 0 Then
            TabBounds = Me.GetTabRect(SelectedIndex)
            Me.PaintTab(SelectedIndex, objGraphics, TabBounds, objBackBrush, intLastTabX, intLastTabY)
        End If


        'this is used for the light reflection above the body
        Dim display_rect As Rectangle = MyBase.DisplayRectangle
        ' The frame is widened by 2 pixels on each side and heightened by 1 pixel top and bottom.
        ' For example, a display area at (4, 24) sized 192×100 gives a frame from x 2 to 198 and y
        ' 23 to 125.
        Dim page_rect As New Rectangle(display_rect.Left - 2, display_rect.Top - 1, display_rect.Width + 4, display_rect.Height + 2)

        ' Draw border around display Area
        TabBounds = page_rect

        ' Light tones go on the left edge and dark tones on the right and bottom edges, giving a
        ' raised bevel. Each second line sits one pixel inside the first.
        objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), TabBounds.Left, TabBounds.Top, TabBounds.Left, TabBounds.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), TabBounds.Left + 1, TabBounds.Top, TabBounds.Left + 1, TabBounds.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor, 1), TabBounds.Right, TabBounds.Top, TabBounds.Right, TabBounds.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor2, 1), TabBounds.Right - 1, TabBounds.Top, TabBounds.Right - 1, TabBounds.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor, 1), TabBounds.Left, TabBounds.Bottom, TabBounds.Right, TabBounds.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor2, 1), TabBounds.Left + 1, TabBounds.Bottom - 1, TabBounds.Right, TabBounds.Bottom - 1)
        ' The top border starts at the rightmost tab's right edge, so it runs only beside the
        ' tabs. With that edge at x 200 and the lowest tab bottom at y 21, intLastTabY is 22 and
        ' the lines lie at y 21 and 22. With no tabs, both values stay 0.
        objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), intLastTabX, intLastTabY - 1, TabBounds.Right, intLastTabY - 1)
        objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), intLastTabX, intLastTabY, TabBounds.Right, intLastTabY)
        objBackBrush.Dispose()
    End Sub

    ''' <summary>
    ''' Draws an unselected tab's light left edge one and two pixels inside its left side, plus a
    ''' diagonal pixel at the top-left corner. It then records the greatest tab Top seen so far.
    ''' </summary>
    Private Sub PaintBottomLine(ByVal intIndex As Integer, ByVal objGraphics As Graphics, ByVal objRect As Rectangle, ByVal objBackBrush As Brush, ByRef intLastTabX As Integer, ByRef intLastTabY As Integer, ByRef intBottomRow As Integer)

        'Paint bottom line of tab, these will be painted under anyother tabs
        ' This does something with build order of the tabs.  If the tabs aren't painted 
        ' in the right order, the bottom line on some screens could paint over the edge
        ' of another tab above.
        objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left + 1, objRect.Top + 2, objRect.Left + 1, objRect.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), objRect.Left + 2, objRect.Top + 2, objRect.Left + 2, objRect.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left + 1, objRect.Top + 2, objRect.Left + 2, objRect.Top + 1)

        ' The greatest Top belongs to the lowest row; for example, rows at Top 2 and 22 leave
        ' intBottomRow at 22.
        If objRect.Top > intBottomRow Then
            intBottomRow = objRect.Top
        End If

    End Sub

    ''' <summary>
    ''' Draws an unselected tab's dark right edge one and two pixels inside its right side, with a
    ''' corner diagonal. Tabs on the lowest row also get a two-line highlight along and just under
    ''' their bottom.
    ''' </summary>
    Private Sub PaintRightLine(ByVal intIndex As Integer, ByVal objGraphics As Graphics, ByVal objRect As Rectangle, ByVal objBackBrush As Brush, ByRef intLastTabX As Integer, ByRef intLastTabY As Integer, ByRef intBottomRow As Integer)

        'Paint outter part of the right line, shadow tabs will cut into these a little at the bottom
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor, 1), objRect.Right - 1, objRect.Top + 2, objRect.Right - 1, objRect.Bottom)
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor, 1), objRect.Right - 1, objRect.Top + 2, objRect.Right - 2, objRect.Top + 1)
        objGraphics.DrawLine(New Pen(Me.m_objDarkColor2, 1), objRect.Right - 2, objRect.Top + 2, objRect.Right - 2, objRect.Bottom)

        ' With rows at Top 2 and 22, only the row at 22 is underlined. The selected tab never
        ' reaches this method, so no highlight is drawn beneath it.
        If objRect.Top = intBottomRow Then
            objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left, objRect.Bottom, objRect.Right, objRect.Bottom)
            objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), objRect.Left, objRect.Bottom + 1, objRect.Right, objRect.Bottom + 1)
        End If

    End Sub

    ''' <summary>
    ''' Draws a tab's edges and centred caption. The selected tab is raised one pixel, framed on
    ''' both sides and captioned in 9-point text. Unselected tabs get only a top edge inset three
    ''' pixels and 8-point text. The method then updates the maxima used for the page border.
    ''' </summary>
    Private Sub PaintTab(ByVal intIndex As Integer, ByVal objGraphics As Graphics, ByVal objRect As Rectangle, ByVal objBackBrush As Brush, ByRef intLastTabX As Integer, ByRef intLastTabY As Integer)

        'Set tab colors and paints borders
        Dim intTopRow As Integer
        Dim fntTab As Font
        Dim sctCapt As RectangleF
        Dim stfTemp As StringFormat
        Dim objCurrentPage As TabPage
        Dim objTextBrush As Brush

        objCurrentPage = MyBase.TabPages(intIndex)

        If MyBase.SelectedIndex = intIndex Then
            fntTab = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
            objTextBrush = New SolidBrush(Me.m_objTextSelectedColor)
            ' The selected tab's top edge sits one pixel above its rectangle, higher than the
            ' unselected tabs, whose top edge is at objRect.Top.
            intTopRow = objRect.Top - 1

            objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left, objRect.Top + 1, objRect.Left, objRect.Bottom)
            objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), objRect.Left + 1, objRect.Top + 1, objRect.Left + 1, objRect.Bottom)
            objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left, objRect.Top + 1, objRect.Left + 1, objRect.Top)
            objGraphics.DrawLine(New Pen(Me.m_objDarkColor, 1), objRect.Right, objRect.Top + 1, objRect.Right, objRect.Bottom)
            objGraphics.DrawLine(New Pen(Me.m_objDarkColor, 1), objRect.Right, objRect.Top + 1, objRect.Right - 1, objRect.Top)
            objGraphics.DrawLine(New Pen(Me.m_objDarkColor2, 1), objRect.Right - 1, objRect.Top + 1, objRect.Right - 1, objRect.Bottom)
            objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left + 2, intTopRow, objRect.Right - 2, intTopRow)
            objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), objRect.Left + 2, intTopRow + 1, objRect.Right - 2, intTopRow + 1)

        Else
            fntTab = New Font("Arial", 8, FontStyle.Bold, GraphicsUnit.Point)
            objTextBrush = New SolidBrush(Me.m_objTextUnselectedColor)
            intTopRow = objRect.Top

            objGraphics.DrawLine(New Pen(Me.m_objLightColor, 1), objRect.Left + 3, intTopRow, objRect.Right - 3, intTopRow)
            objGraphics.DrawLine(New Pen(Me.m_objLightColor2, 1), objRect.Left + 3, intTopRow + 1, objRect.Right - 3, intTopRow + 1)
        End If

        ' The caption box is the tab shrunk by 2 pixels on every side. For example, a 100×20 tab
        ' at (10, 2) gives a 96×16 box at (12, 4), with the text centred both ways.
        sctCapt = New RectangleF(New PointF(objRect.X + 2, objRect.Y + 2), New SizeF(objRect.Width - 4, objRect.Height - 4))
        stfTemp = New StringFormat
        stfTemp.Alignment = StringAlignment.Center
        stfTemp.LineAlignment = StringAlignment.Center

        objGraphics.DrawString(objCurrentPage.Text, fntTab, objTextBrush, sctCapt, stfTemp)
        fntTab.Dispose()
        objTextBrush.Dispose()
        stfTemp.Dispose()

        ' This also runs for the selected tab, so it counts toward where the page's top border
        ' begins.
        If objRect.Right > intLastTabX Then
            intLastTabX = objRect.Right
        End If

        ' Kept one pixel below the lowest tab bottom; OnPaint draws the top border on this row and
        ' on the row above it.
        If objRect.Bottom + 1 > intLastTabY Then
            intLastTabY = objRect.Bottom + 1
        End If


    End Sub
#End Region

End Class
