' Stand-in for DevExpress.XtraBars (BarManager, Bar, BarDockControl, BarItem, BarButtonItem,
' BarSubItem, BarStaticItem, BarMdiChildrenListItem, LinkPersistInfo, ItemClickEventArgs and the
' enums): at EndInit the manager turns its main menu bar into a MenuStrip and its status bar into a
' StatusStrip on BarManager.Form; each item keeps its menu entries in step (Caption, Enabled, Visibility).
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always = 0
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarItemLinkAlignment
        [Default] = 0
        Right = 2
    End Enum

    Public Enum BarDockStyle
        None = 0
        Top = 2
        Bottom = 4
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Bottom = 16
        All = 63
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>One appearance of an item in a bar or a sub menu, with the strip entry showing it.</summary>
    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public Property StripItem As ToolStripItem

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    ''' <summary>A link as the designer lists it: the item, and whether a separator comes before it.</summary>
    Public Class LinkPersistInfo
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub

        ''' <summary>The designer passes None (the item's own settings) for userDefine.</summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal beginGroup As Boolean, ByVal item As BarItem, ByVal visible As Boolean)
            ' This stub drops the userDefine and visible arguments, so a link that the designer
            ' lists as hidden still shows. The DevExpress class keeps both settings on the link.
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)
        Public Sub AddRange(ByVal links As LinkPersistInfo())
            For Each l In links : Add(l) : Next
        End Sub
    End Class

    Public Class BarAppearances
        Public ReadOnly Property Menu As New AppearanceObject
        Public ReadOnly Property MenuBar As New AppearanceObject
        Public ReadOnly Property MenuCaption As New AppearanceObject
    End Class

    ''' <summary>Base of the bar items: Caption, Enabled, Visibility and ItemClick, shown by every link.</summary>
    <DefaultEvent("ItemClick")>
    Public Class BarItem
        Inherits Component

        Private fCaption As String = ""
        Private fEnabled As Boolean = True
        Private fVisibility As BarItemVisibility = BarItemVisibility.Always
        Private ReadOnly fLinks As New List(Of BarItemLink)
        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Alignment As BarItemLinkAlignment
        Public Property Manager As BarManager
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(ByVal value As String)
                fCaption = If(value, "") : SyncLinks()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(ByVal value As Boolean)
                fEnabled = value : SyncLinks()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return fVisibility
            End Get
            Set(ByVal value As BarItemVisibility)
                fVisibility = value : SyncLinks()
            End Set
        End Property

        ''' <summary>True when the item shows at run time.</summary>
        Public ReadOnly Property IsVisibleAtRuntime As Boolean
            Get
                Return fVisibility = BarItemVisibility.Always OrElse fVisibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Makes the strip entry for a new link of this item.</summary>
        Friend Function CreateLink(ByVal inMenuBar As Boolean) As BarItemLink
            Dim link As New BarItemLink(Me)
            link.StripItem = CreateStripItem(link, inMenuBar)
            fLinks.Add(link)
            SyncLink(link)
            Return link
        End Function

        Protected Overridable Function CreateStripItem(ByVal link As BarItemLink, ByVal inMenuBar As Boolean) As ToolStripItem
            Dim mi As New ToolStripMenuItem(fCaption)
            AddHandler mi.Click, Sub() PerformClick()
            Return mi
        End Function

        Protected Sub SyncLinks()
            For Each l In fLinks : SyncLink(l) : Next
        End Sub

        Protected Overridable Sub SyncLink(ByVal link As BarItemLink)
            Dim si = link.StripItem
            If si Is Nothing Then Return
            si.Text = fCaption.Replace("&", "&&")
            si.Enabled = fEnabled
            si.Visible = IsVisibleAtRuntime
        End Sub

        ''' <summary>Raises ItemClick (as a click on the item's entry does) when the item is enabled.</summary>
        Public Sub PerformClick()
            If Not fEnabled Then Return
            Dim e As New ItemClickEventArgs(Me)
            OnItemClick(e)
        End Sub

        Protected Overridable Sub OnItemClick(ByVal e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
            If Manager IsNot Nothing Then Manager.RaiseItemClick(e)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property OwnFont As Font
        Public Property UseOwnFont As Boolean

        Protected Overrides Sub SyncLink(ByVal link As BarItemLink)
            MyBase.SyncLink(link)
            If UseOwnFont AndAlso OwnFont IsNot Nothing AndAlso link.StripItem IsNot Nothing Then link.StripItem.Font = OwnFont
        End Sub
    End Class

    ''' <summary>A sub menu: its LinksPersistInfo become the drop-down entries.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public ReadOnly Property MenuAppearance As New BarAppearances

        Protected Overrides Function CreateStripItem(ByVal link As BarItemLink, ByVal inMenuBar As Boolean) As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption)
            BarManager.AddLinks(mi.DropDownItems, LinksPersistInfo, False)
            If mi.DropDownItems.Count = 0 Then mi.DropDownItems.Add(New ToolStripMenuItem("(empty)") With {.Enabled = False})
            Return mi
        End Function
    End Class

    ''' <summary>A text in a bar (the status line): Caption is shown as it changes.</summary>
    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property AutoSize As Integer
        Public Property Width As Integer

        Protected Overrides Function CreateStripItem(ByVal link As BarItemLink, ByVal inMenuBar As Boolean) As ToolStripItem
            Dim lbl As New ToolStripStatusLabel(Caption)
            lbl.TextAlign = If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight, If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            lbl.Spring = Not inMenuBar
            AddHandler lbl.Click, Sub() PerformClick()
            Return lbl
        End Function
    End Class

    ''' <summary>A menu listing the MDI children of the manager's form; picking one activates it.</summary>
    Public Class BarMdiChildrenListItem
        Inherits BarItem

        Protected Overrides Function CreateStripItem(ByVal link As BarItemLink, ByVal inMenuBar As Boolean) As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption)
            mi.DropDownItems.Add(New ToolStripMenuItem("(none)") With {.Enabled = False})
            AddHandler mi.DropDownOpening, Sub() FillChildren(mi)
            Return mi
        End Function

        Private Sub FillChildren(ByVal mi As ToolStripMenuItem)
            mi.DropDownItems.Clear()
            Dim f = TryCast(If(Manager IsNot Nothing, Manager.Form, Nothing), Form)
            If f IsNot Nothing AndAlso f.IsMdiContainer Then
                Dim n = 0
                For Each child In f.MdiChildren
                    If Not child.Visible Then Continue For
                    n += 1
                    Dim c = child
                    Dim entry As New ToolStripMenuItem(n.ToString() & " " & c.Text) With {.Checked = c Is f.ActiveMdiChild}
                    AddHandler entry.Click, Sub()
                                                If c.WindowState = FormWindowState.Minimized Then c.WindowState = FormWindowState.Normal
                                                c.Activate()
                                            End Sub
                    mi.DropDownItems.Add(entry)
                Next
            End If
            If mi.DropDownItems.Count = 0 Then mi.DropDownItems.Add(New ToolStripMenuItem("(none)") With {.Enabled = False})
        End Sub
    End Class

    Public Class OptionsBar
        Public Property AllowQuickCustomization As Boolean = True
        Public Property UseWholeRow As Boolean
        Public Property MultiLine As Boolean
        Public Property DrawDragBorder As Boolean = True
    End Class

    ''' <summary>A bar of the manager (main menu, status bar or tool bar) and its links.</summary>
    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        ''' <summary>
        ''' In this stub, DockCol, DockRow, CanDockStyle and OptionsBar are only stored, and
        ''' BuildStrips never reads them. In DevExpress, the row and column place each bar in its
        ''' dock, and the options shape how the bar behaves.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property Visible As Boolean = True
        Public Property Manager As BarManager
        Public ReadOnly Property OptionsBar As New OptionsBar
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    Public Class Bars
        Inherits Collection(Of Bar)
        Public Sub AddRange(ByVal bars As Bar())
            For Each b In bars : Add(b) : Next
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)
        Public Sub AddRange(ByVal items As BarItem())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    ''' <summary>The designer's dock areas; the strips stand in for them, so they take no room.</summary>
    <ToolboxItem(False)>
    Public Class BarDockControl
        Inherits Control

        ''' <summary>
        ''' This stub hides the dock control and gives it no size, because BuildStrips docks its
        ''' strips straight on Form. In DevExpress, the dock controls are the visible areas along
        ''' the form's edges that hold the bars.
        ''' </summary>
        Public Sub New()
            Visible = False
            Size = Size.Empty
        End Sub

    End Class

    Public Class BarDockControls
        Inherits Collection(Of BarDockControl)
    End Class

    ''' <summary>Holds the bars and items; at EndInit it builds a MenuStrip (MainMenu) and a StatusStrip
    ''' (StatusBar), other bars as ToolStrips, on Form.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private fInit As Integer
        Private fBuilt As Boolean
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        Public Property DockWindowTabFont As Font
        Public ReadOnly Property Bars As New Bars
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property DockControls As New BarDockControls
        Public Event ItemClick As ItemClickEventHandler

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Friend Sub RaiseItemClick(ByVal e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            If fInit = 0 Then BuildStrips()
        End Sub

        ''' <summary>Adds the strip entries of links to a strip's item list (separators before groups).</summary>
        Friend Shared Sub AddLinks(ByVal target As ToolStripItemCollection, ByVal links As LinksInfo, ByVal inMenuBar As Boolean)
            For Each lp In links
                If lp.Item Is Nothing Then Continue For
                If lp.BeginGroup AndAlso target.Count > 0 Then
                    target.Add(New ToolStripSeparator)
                End If
                Dim link = lp.Item.CreateLink(inMenuBar)
                If lp.Item.Alignment = BarItemLinkAlignment.Right Then link.StripItem.Alignment = ToolStripItemAlignment.Right
                target.Add(link.StripItem)
            Next
        End Sub

        ''' <summary>Builds the strips once, when both the form and the bars are known.</summary>
        Public Sub BuildStrips()
            If fBuilt OrElse Form Is Nothing Then Return
            fBuilt = True
            For Each it In Items
                it.Manager = Me
            Next
            For Each b In Bars
                b.Manager = Me
                For Each lp In b.LinksPersistInfo
                    If lp.Item IsNot Nothing Then lp.Item.Manager = Me
                Next
            Next
            SetManager(Bars)
            Form.SuspendLayout()
            Try
                For Each b In Bars
                    If Not b.Visible Then Continue For
                    Dim strip As ToolStrip
                    If b Is StatusBar OrElse b.DockStyle = BarDockStyle.Bottom AndAlso b IsNot MainMenu Then
                        strip = New StatusStrip With {.Dock = DockStyle.Bottom, .SizingGrip = False}
                    ElseIf b Is MainMenu Then
                        strip = New MenuStrip With {.Dock = DockStyle.Top}
                    Else
                        strip = New ToolStrip With {.Dock = DockStyle.Top}
                    End If
                    strip.Name = If(b.BarName, "").Replace(" ", "")
                    strip.Text = b.Text
                    If b.Appearance.Font IsNot Nothing Then strip.Font = b.Appearance.Font
                    AddLinks(strip.Items, b.LinksPersistInfo, b IsNot StatusBar)
                    Form.Controls.Add(strip)
                    Dim f = TryCast(Form, Form)
                    If f IsNot Nothing AndAlso TypeOf strip Is MenuStrip Then f.MainMenuStrip = DirectCast(strip, MenuStrip)
                Next
            Finally
                Form.ResumeLayout(True)
            End Try
        End Sub

        Private Sub SetManager(ByVal bars As Bars)
            Dim seen As New HashSet(Of BarItem)
            Dim stack As New Stack(Of BarItem)
            For Each b In bars
                For Each lp In b.LinksPersistInfo
                    If lp.Item IsNot Nothing Then stack.Push(lp.Item)
                Next
            Next
            While stack.Count > 0
                Dim it = stack.Pop()
                If Not seen.Add(it) Then Continue While
                it.Manager = Me
                Dim si = TryCast(it, BarSubItem)
                If si IsNot Nothing Then
                    For Each lp In si.LinksPersistInfo
                        If lp.Item IsNot Nothing Then stack.Push(lp.Item)
                    Next
                End If
            End While
        End Sub
    End Class

End Namespace
