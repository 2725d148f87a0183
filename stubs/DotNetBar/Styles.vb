' Stand-in for the commercial DevComponents.DotNetBar library, which no registry serves: the
' enums and styles that FileSecurity's forms set, painted with plain GDI+.
Imports System.Drawing.Drawing2D

Public Enum eBorderType
    None
    SingleLine
End Enum

<Flags()> Public Enum eBorderSide
    None = 0
    Left = 1
    Right = 2
    Top = 4
    Bottom = 8
    All = Left Or Right Or Top Or Bottom
End Enum

''' <summary>
''' A named colour of this stand-in's one fixed colour scheme.
''' </summary>
Public Enum eColorSchemePart
    None
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
    BarDockedBorder
    ItemText
End Enum

Public Enum eDotNetBarStyle
    StyleManagerControlled
End Enum

Public Enum eBarType
    StatusBar
End Enum

Public Enum eCornerType
    Square
End Enum

Public Enum eItemAlignment
    Near
    Far
End Enum

Public Enum eMenuVisibility
    VisibleAlways
End Enum

Public Enum eButtonStyle
    ImageAndText
End Enum

Public Enum eHotTrackingStyle
    Glow
End Enum

Public Enum eTabStripStyle
    VS2010
End Enum

Public Enum eTabLayoutType
    FixedWithNavigationBox
End Enum

Public Enum eOrientation
    Horizontal
    Vertical
End Enum

Public Enum eStyle
    Office2007Blue
End Enum

''' <summary>
''' A colour given either directly or as a part of the colour scheme.
''' </summary>
Public Class StyleColor
    Public Property Color As Color = Color.Empty
    Public Property ColorSchemePart As eColorSchemePart

    ''' <summary>
    ''' The colour set directly, else the scheme's colour for ColorSchemePart, else Empty.
    ''' </summary>
    Public Function Resolve() As Color
        If Not Color.IsEmpty Then Return Color
        Select Case ColorSchemePart
            Case eColorSchemePart.PanelBackground
                Return Color.FromArgb(45, 95, 160)
            Case eColorSchemePart.PanelBackground2
                Return Color.FromArgb(20, 60, 120)
            Case eColorSchemePart.PanelBorder, eColorSchemePart.BarDockedBorder
                Return Color.FromArgb(15, 45, 90)
            Case eColorSchemePart.PanelText, eColorSchemePart.ItemText
                Return Color.White
        End Select
        Return Color.Empty
    End Function
End Class

''' <summary>
''' How a panel or item paints its background and border.
''' </summary>
Public Class ElementStyle
    Public Property Alignment As StringAlignment
    Public ReadOnly Property BackColor1 As New StyleColor
    Public ReadOnly Property BackColor2 As New StyleColor
    Public ReadOnly Property BorderColor As New StyleColor
    Public ReadOnly Property ForeColor As New StyleColor
    Public Property Border As eBorderType
    Public Property BorderSide As eBorderSide = eBorderSide.All
    Public Property GradientAngle As Integer
    Public Property [Class] As String = ""
    Public Property CornerType As eCornerType

    ''' <summary>
    ''' Fills bounds from BackColor1 to BackColor2 at GradientAngle, then draws the border on
    ''' the sides that BorderSide names.
    ''' </summary>
    Friend Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle)
        If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Exit Sub
        Dim color1 As Color = BackColor1.Resolve()
        Dim color2 As Color = BackColor2.Resolve()
        If Not color1.IsEmpty Then
            If color2.IsEmpty Then color2 = color1
            Using brush As New LinearGradientBrush(bounds, color1, color2, GradientAngle)
                g.FillRectangle(brush, bounds)
            End Using
        End If
        If Border = eBorderType.None Then Exit Sub
        Dim lineColor As Color = BorderColor.Resolve()
        If lineColor.IsEmpty Then lineColor = SystemColors.ControlDark
        Dim right As Integer = bounds.Right - 1, bottom As Integer = bounds.Bottom - 1
        Using pen As New Pen(lineColor)
            If (BorderSide And eBorderSide.Left) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Top, bounds.Left, bottom)
            If (BorderSide And eBorderSide.Right) <> 0 Then g.DrawLine(pen, right, bounds.Top, right, bottom)
            If (BorderSide And eBorderSide.Top) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Top, right, bounds.Top)
            If (BorderSide And eBorderSide.Bottom) <> 0 Then g.DrawLine(pen, bounds.Left, bottom, right, bottom)
        End Using
    End Sub
End Class
