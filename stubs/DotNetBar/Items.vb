' Stand-in for the commercial DevComponents.DotNetBar library, which no registry serves: its
' items, each shown by a plain Windows Forms control that the ItemPanel or Bar holding it lays out.
Imports System.Collections.ObjectModel

''' <summary>
''' An entry of an ItemPanel or Bar, shown by the control View.
''' </summary>
Public MustInherit Class BaseItem
    Inherits Component

    Friend ReadOnly View As Control
    Private itemVisible As Boolean = True

    Protected Sub New(ByVal view As Control)
        Me.View = view
    End Sub

    Public Property Name As String
    ''' <summary>
    ''' Starts a new group: the item stands a little apart from the one before it.
    ''' </summary>
    Public Property BeginGroup As Boolean
    Public Property ItemAlignment As eItemAlignment
    ''' <summary>
    ''' The item's length along a Bar; 0 takes the length that its content needs.
    ''' </summary>
    Public Property Width As Integer

    Public Property Text As String
        Get
            Return View.Text
        End Get
        Set(ByVal value As String)
            View.Text = value
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return itemVisible
        End Get
        Set(ByVal value As Boolean)
            itemVisible = value
            View.Visible = value
        End Set
    End Property
End Class

''' <summary>
''' A clickable entry with an image and text.
''' </summary>
Public Class ButtonItem
    Inherits BaseItem

    Public Event Click As EventHandler

    Public Sub New()
        MyBase.New(New Button With {.FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft,
                                    .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText})
        CType(View, Button).FlatAppearance.BorderSize = 0
        AddHandler View.Click, Sub(sender, e) RaiseEvent Click(Me, e)
    End Sub

    Public Property ButtonStyle As eButtonStyle
    Public Property HotFontUnderline As Boolean
    Public Property HotForeColor As Color
    Public Property HotTrackingStyle As eHotTrackingStyle

    Public Property Cursor As Cursor
        Get
            Return View.Cursor
        End Get
        Set(ByVal value As Cursor)
            View.Cursor = value
        End Set
    End Property

    Public Property ForeColor As Color
        Get
            Return View.ForeColor
        End Get
        Set(ByVal value As Color)
            View.ForeColor = value
        End Set
    End Property

    Public Property Image As Image
        Get
            Return CType(View, Button).Image
        End Get
        Set(ByVal value As Image)
            CType(View, Button).Image = value
        End Set
    End Property
End Class

''' <summary>
''' A check box entry that keeps its Checked state.
''' </summary>
Public Class CheckBoxItem
    Inherits BaseItem

    Public Sub New()
        MyBase.New(New CheckBox)
    End Sub

    Public Property Tooltip As String

    Public Property Checked As Boolean
        Get
            Return CType(View, CheckBox).Checked
        End Get
        Set(ByVal value As Boolean)
            CType(View, CheckBox).Checked = value
        End Set
    End Property

    Public Property CheckState As CheckState
        Get
            Return CType(View, CheckBox).CheckState
        End Get
        Set(ByVal value As CheckState)
            CType(View, CheckBox).CheckState = value
        End Set
    End Property

    Public Property TextColor As Color
        Get
            Return View.ForeColor
        End Get
        Set(ByVal value As Color)
            View.ForeColor = value
        End Set
    End Property
End Class

''' <summary>
''' A line of text.
''' </summary>
Public Class LabelItem
    Inherits BaseItem

    Public Sub New()
        MyBase.New(New Label With {.TextAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True})
    End Sub
End Class

''' <summary>
''' A progress bar, shown while Visible.
''' </summary>
Public Class ProgressBarItem
    Inherits BaseItem

    Public Sub New()
        MyBase.New(New ProgressBar)
    End Sub

    Public ReadOnly Property BackStyle As New ElementStyle
    Public Property ChunkGradientAngle As Single
    Public Property MenuVisibility As eMenuVisibility
    Public Property RecentlyUsed As Boolean
End Class

''' <summary>
''' The items of an ItemPanel or Bar: adding one puts its View into the owner.
''' </summary>
Public Class SubItemsCollection
    Inherits Collection(Of BaseItem)

    Private ReadOnly owner As ItemPanel

    Friend Sub New(ByVal owner As ItemPanel)
        Me.owner = owner
    End Sub

    Public Sub AddRange(ByVal items As BaseItem())
        For Each item As BaseItem In items
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
        MyBase.InsertItem(index, item)
        owner.Controls.Add(item.View)
        owner.PerformLayout()
    End Sub
End Class

''' <summary>
''' Shows its Items one after another along LayoutOrientation, ItemSpacing apart.
''' </summary>
Public Class ItemPanel
    Inherits Control

    Public Sub New()
        Items = New SubItemsCollection(Me)
        BackColor = SystemColors.Window
    End Sub

    Public ReadOnly Property Items As SubItemsCollection
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public Property ContainerControlProcessDialogKey As Boolean
    Public Property ItemSpacing As Integer
    Public Property LayoutOrientation As eOrientation

    ''' <summary>
    ''' Vertically each item takes the panel's width; horizontally items aligned Far are placed
    ''' from the right end.
    ''' </summary>
    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        Dim area As Rectangle = DisplayRectangle
        area.Inflate(-4, -2)
        Dim vertical As Boolean = (LayoutOrientation = eOrientation.Vertical)
        Dim nearEnd As Integer = If(vertical, area.Top, area.Left)
        Dim farEnd As Integer = area.Right
        For Each item As BaseItem In Items
            If Not item.Visible Then Continue For
            If item.BeginGroup Then nearEnd += 8
            ' Room for a line of text or a 16-pixel image.
            Dim height As Integer = Math.Max(item.View.Font.Height, 16) + 8
            If vertical Then
                item.View.SetBounds(area.Left, nearEnd, area.Width, height)
                nearEnd += height + ItemSpacing
            Else
                Dim length As Integer = If(item.Width > 0, item.Width, TextRenderer.MeasureText(item.Text, item.View.Font).Width + 8)
                If item.ItemAlignment = eItemAlignment.Far Then
                    farEnd -= length
                    item.View.SetBounds(farEnd, area.Top, length, area.Height)
                Else
                    item.View.SetBounds(nearEnd, area.Top, length, area.Height)
                    nearEnd += length + ItemSpacing
                End If
            End If
        Next
    End Sub
End Class

''' <summary>
''' A status bar: its items in a row.
''' </summary>
Public Class Bar
    Inherits ItemPanel
    Implements ISupportInitialize

    Public Sub New()
        BackColor = SystemColors.Control
    End Sub

    Public Property AntiAlias As Boolean
    Public Property BarType As eBarType
    Public Property Stretch As Boolean
    Public Property Style As eDotNetBarStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        SuspendLayout()
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        ResumeLayout()
    End Sub
End Class
