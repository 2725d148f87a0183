' Stand-in for the commercial DevComponents.DotNetBar library, which no registry serves: its
' panels, tab control and components, made of plain Windows Forms controls.

''' <summary>
''' A panel that paints its Style's gradient and border and draws its Text on them.
''' </summary>
Public Class PanelEx
    Inherits Panel

    Public ReadOnly Property Style As New ElementStyle
    Public Property AntiAlias As Boolean
    Public Property CanvasColor As Color
    Public Property ColorSchemeStyle As eDotNetBarStyle

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
    End Sub

    ' The gradient is background, so that transparent child controls show it too.
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        Style.Paint(e.Graphics, ClientRectangle)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If String.IsNullOrEmpty(Text) Then Exit Sub
        If AntiAlias Then e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
        Dim textColor As Color = Style.ForeColor.Resolve()
        If textColor.IsEmpty Then textColor = ForeColor
        Using format As New StringFormat With {.Alignment = Style.Alignment, .LineAlignment = StringAlignment.Center}
            Using brush As New SolidBrush(textColor)
                e.Graphics.DrawString(Text, Font, brush, ClientRectangle, format)
            End Using
        End Using
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub
End Class

''' <summary>
''' The page of a TabControl that a TabItem shows.
''' </summary>
Public Class TabControlPanel
    Inherits PanelEx

    Public Property TabItem As TabItem
End Class

''' <summary>
''' A tab of a TabControl: its header shows Image and Text, and selecting it shows AttachedControl.
''' </summary>
Public Class TabItem
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property AttachedControl As Control
    Public Property Image As Image
    Public Property Name As String
    Public Property Text As String
End Class

''' <summary>
''' A row of tab headers above the pages; only the selected tab's AttachedControl is visible.
''' </summary>
Public Class TabControl
    Inherits Control
    Implements ISupportInitialize

    Private Const HeaderHeight As Integer = 28
    Private selectedIndex As Integer

    Public ReadOnly Property Tabs As New List(Of TabItem)
    Public Property CanReorderTabs As Boolean
    Public Property SelectedTabFont As Font
    Public Property Style As eTabStripStyle
    Public Property TabLayoutType As eTabLayoutType

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
    End Sub

    Public Property SelectedTabIndex As Integer
        Get
            Return selectedIndex
        End Get
        Set(ByVal value As Integer)
            selectedIndex = value
            ShowSelectedTab()
        End Set
    End Property

    ' The pages are docked below the header row.
    Public Overrides ReadOnly Property DisplayRectangle As Rectangle
        Get
            Return New Rectangle(0, HeaderHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - HeaderHeight))
        End Get
    End Property

    Private Sub ShowSelectedTab()
        For i As Integer = 0 To Tabs.Count - 1
            If Tabs(i).AttachedControl IsNot Nothing Then Tabs(i).AttachedControl.Visible = (i = selectedIndex)
        Next
        Invalidate()
    End Sub

    Private Function HeaderFont(ByVal index As Integer) As Font
        If index = selectedIndex AndAlso SelectedTabFont IsNot Nothing Then Return SelectedTabFont
        Return Font
    End Function

    ''' <summary>
    ''' The header of each tab, left to right, each as wide as its image and text.
    ''' </summary>
    Private Function HeaderBounds() As Rectangle()
        Dim bounds(Tabs.Count - 1) As Rectangle
        Dim x As Integer = 2
        For i As Integer = 0 To Tabs.Count - 1
            Dim width As Integer = TextRenderer.MeasureText(Tabs(i).Text, HeaderFont(i)).Width + 16
            If Tabs(i).Image IsNot Nothing Then width += 20
            bounds(i) = New Rectangle(x, 2, width, HeaderHeight - 2)
            x += width + 2
        Next
        Return bounds
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim bounds As Rectangle() = HeaderBounds()
        For i As Integer = 0 To Tabs.Count - 1
            Dim header As Rectangle = bounds(i)
            Using fill As New SolidBrush(If(i = selectedIndex, SystemColors.Window, Color.FromArgb(214, 225, 240)))
                e.Graphics.FillRectangle(fill, header)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, header)
            Dim textBounds As Rectangle = header
            If Tabs(i).Image IsNot Nothing Then
                e.Graphics.DrawImage(Tabs(i).Image, header.Left + 6, header.Top + (header.Height - 16) \ 2, 16, 16)
                textBounds = New Rectangle(header.Left + 20, header.Top, header.Width - 20, header.Height)
            End If
            TextRenderer.DrawText(e.Graphics, Tabs(i).Text, HeaderFont(i), textBounds, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dim bounds As Rectangle() = HeaderBounds()
        For i As Integer = 0 To bounds.Length - 1
            If bounds(i).Contains(e.Location) Then SelectedTabIndex = i
        Next
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        SuspendLayout()
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        ResumeLayout()
        ShowSelectedTab()
    End Sub
End Class

''' <summary>
''' Keeps its settings; this stand-in shows no balloons.
''' </summary>
Public Class BalloonTip
    Inherits Component
End Class

''' <summary>
''' Keeps its settings; this stand-in has one fixed colour scheme.
''' </summary>
Public Class StyleManager
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property ManagerStyle As eStyle
End Class
