' Stand-in for DevExpress.XtraGrid.GridControl (with its ViewCollection, RepositoryItems,
' LevelTree/GridLevelNode and EmbeddedNavigator): a panel that binds its views to
' DataSource/DataMember, shows the MainView, each detail level (rows of the focused master row
' through the level's relation) below it, and a navigator bar. Also a part of
' DevExpress.XtraEditors.SimpleButton: its click first posts the pending edit of a focused grid.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Imitates the DevExpress grid control as a Windows Forms panel that binds its views through
    ''' BindingSources and docks the main view, the detail views and a navigator bar. Its
    ''' InvalidRowHandle is -999999, while DevExpress uses Int32.MinValue. NewItemRowHandle has the
    ''' same value as in DevExpress.
    ''' </summary>
    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class GridLevelNodeCollection
        Inherits List(Of GridLevelNode)
        Friend Owner As GridControl

        Public Overloads Sub AddRange(ByVal nodes As GridLevelNode())
            MyBase.AddRange(nodes)
            If Owner IsNot Nothing Then Owner.RequestBind()
        End Sub
    End Class

    Public Class GridLevelTree
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    ''' <summary>The views of a grid; adding one makes the grid its owner.</summary>
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Friend Owner As GridControl

        Public Sub AddRange(ByVal views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseView)
            MyBase.InsertItem(index, item)
            item.GridField = Owner
        End Sub
    End Class

    Public Class GridRepositoryItemCollection
        Inherits List(Of RepositoryItem)
    End Class

    Public Class GridNavigatorButtons
        Public ReadOnly Property First As New NavigatorButton(NavigatorButtonType.First)
        Public ReadOnly Property PrevPage As New NavigatorButton(NavigatorButtonType.PrevPage)
        Public ReadOnly Property Prev As New NavigatorButton(NavigatorButtonType.Prev)
        Public ReadOnly Property [Next] As New NavigatorButton(NavigatorButtonType.Next)
        Public ReadOnly Property NextPage As New NavigatorButton(NavigatorButtonType.NextPage)
        Public ReadOnly Property Last As New NavigatorButton(NavigatorButtonType.Last)
        Public ReadOnly Property Append As New NavigatorButton(NavigatorButtonType.Append)
        Public ReadOnly Property Remove As New NavigatorButton(NavigatorButtonType.Remove)
        Public ReadOnly Property Edit As New NavigatorButton(NavigatorButtonType.Edit)
        Public ReadOnly Property EndEdit As New NavigatorButton(NavigatorButtonType.EndEdit)
        Public ReadOnly Property CancelEdit As New NavigatorButton(NavigatorButtonType.CancelEdit)

        Friend Function All() As NavigatorButton()
            Return {First, PrevPage, Prev, [Next], NextPage, Last, Append, Remove, Edit, EndEdit, CancelEdit}
        End Function
    End Class

    ''' <summary>The grid's navigator: its buttons and the ButtonClick they raise.</summary>
    Public Class GridControlNavigator
        Public Property Name As String = ""
        Public ReadOnly Property Buttons As New GridNavigatorButtons
        Public Event ButtonClick As NavigatorButtonClickEventHandler

        Friend Sub OnButtonClick(ByVal e As NavigatorButtonClickEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub
    End Class

    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize
        ''' <summary>The handle a view reports when no row is focused.</summary>
        Public Const InvalidRowHandle As Integer = -999999
        ''' <summary>The handle of an appended row not yet posted to the data source.</summary>
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Private fSource As Object, fMember As String = "", fMain As BaseView, fFocused As BaseView
        Private fInit As Integer, fNav, detailsCollapsed, isBound, binding As Boolean
        Private boundSource As Object, boundMember As String, bs As BindingSource
        Private ReadOnly navBar As New FlowLayoutPanel
        Private ReadOnly navButtons As New Dictionary(Of NavigatorButton, Button)
        Private ReadOnly hooked As New HashSet(Of BaseView)
        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection
        Public ReadOnly Property RepositoryItems As New GridRepositoryItemCollection
        Public ReadOnly Property LevelTree As New GridLevelTree
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator
        Public Event ButtonClick As NavigatorButtonClickEventHandler

        Public Sub New()
            ViewCollection.Owner = Me : LevelTree.Nodes.Owner = Me
            Size = New Size(400, 200)
            navBar.Dock = DockStyle.Bottom
            navBar.Height = 26
            navBar.Visible = False
            ' The navigator buttons show short text here, where DevExpress's embedded navigator
            ' draws image buttons.
            Dim glyphs = {"|<", "<<", "<", ">", ">>", ">|", "+", "-", "Edit", "OK", "X"}
            Dim all = EmbeddedNavigator.Buttons.All()
            For i = 0 To all.Length - 1
                Dim nb = all(i)
                Dim b As New NavButton With {.Text = glyphs(i), .Width = If(glyphs(i).Length > 2, 40, 26), .Height = 22, .Margin = New Padding(1), .TabStop = False}
                AddHandler b.Click, Sub() NavigatorClick(nb)
                navButtons(nb) = b
                navBar.Controls.Add(b)
            Next
        End Sub

        Public Property DataSource As Object
            Get
                Return fSource
            End Get
            Set(ByVal value As Object)
                fSource = value : RequestBind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return fMember
            End Get
            Set(ByVal value As String)
                fMember = If(value, "") : RequestBind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return fMain
            End Get
            Set(ByVal value As BaseView)
                fMain = value
                If value IsNot Nothing AndAlso Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                RequestBind()
            End Set
        End Property

        Public Property UseEmbeddedNavigator As Boolean
            Get
                Return fNav
            End Get
            Set(ByVal value As Boolean)
                fNav = value : LayoutViews()
            End Set
        End Property

        ''' <summary>The view last focused by the user (a detail view or the MainView).</summary>
        Public Property FocusedView As BaseView
            Get
                Return If(fFocused, fMain)
            End Get
            Set(ByVal value As BaseView)
                fFocused = value
                If value IsNot Nothing AndAlso value.Grid.CanFocus Then value.Grid.Focus()
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return fMain
            End Get
        End Property

        Public ReadOnly Property IsFocused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            RequestBind()
        End Sub

        ''' <summary>Binds now unless the grid or one of its views is still being set up by the designer.</summary>
        Friend Sub RequestBind()
            isBound = False
            If fInit > 0 OrElse ViewCollection.Any(Function(v) v.IsInitializing) Then Return
            BindNow()
        End Sub

        ''' <summary>Binds the MainView to DataSource/DataMember and each detail level to its relation.</summary>
        Friend Sub EnsureBound()
            If Not isBound Then BindNow()
        End Sub

        Friend Sub BindNow()
            If binding Then Return
            If fMain Is Nothing AndAlso ViewCollection.Count > 0 Then fMain = ViewCollection(0)
            If fMain Is Nothing Then Return
            binding = True
            Try
                isBound = BindViews()
            Finally
                binding = False
            End Try
            LayoutViews()
        End Sub

        ''' <summary>False while DataMember names a table the DataSet does not hold yet (tables added at its EndInit): bound again later.</summary>
        Private Function BindViews() As Boolean
            Dim ls = TryCast(fSource, IListSource)
            Dim pending = fMember <> "" AndAlso ls IsNot Nothing AndAlso ls.ContainsListCollection _
                AndAlso ListBindingHelper.GetListItemProperties(fSource).Find(fMember.Split("."c)(0), True) Is Nothing
            If fSource Is Nothing OrElse pending Then
                bs = Nothing
            ElseIf bs Is Nothing OrElse boundSource IsNot fSource OrElse boundMember <> fMember Then
                Try
                    bs = New BindingSource(fSource, fMember)
                Catch ex As ArgumentException
                    bs = New BindingSource(fSource, "")
                End Try
            End If
            boundSource = fSource : boundMember = fMember
            fMain.Bind(bs)
            For Each node In LevelTree.Nodes
                If node.LevelTemplate Is Nothing OrElse node.LevelTemplate Is fMain Then Continue For
                Dim detail As BindingSource = Nothing
                If bs IsNot Nothing AndAlso node.RelationName <> "" Then
                    Try
                        If node.LevelTemplate.Source IsNot Nothing AndAlso node.LevelTemplate.Source.DataSource Is bs Then
                            detail = node.LevelTemplate.Source
                        Else
                            detail = New BindingSource(bs, node.RelationName)
                        End If
                    Catch ex As ArgumentException
                        detail = Nothing
                    End Try
                End If
                node.LevelTemplate.Bind(detail)
            Next
            Return Not pending
        End Function

        ''' <summary>Places the MainView (filling), detail levels and navigator (bottom) in the panel.</summary>
        Private Sub LayoutViews()
            Dim wanted As New List(Of Control)
            If fMain IsNot Nothing Then wanted.Add(fMain.Host) : Hook(fMain)
            ' Each detail level is docked as one pane below the main view, two fifths of the
            ' grid's height. It shows the rows of the focused master row. DevExpress instead opens
            ' a detail inside its own master row, expanded by that row's plus button.
            For Each node In LevelTree.Nodes
                Dim v = node.LevelTemplate
                If v Is Nothing OrElse v Is fMain OrElse v.Source Is Nothing Then Continue For
                Hook(v)
                v.Host.Dock = DockStyle.Bottom
                v.Host.Height = Math.Max(60, Height * 2 \ 5)
                v.Host.Visible = Not detailsCollapsed
                wanted.Add(v.Host)
            Next
            For Each kv In navButtons
                kv.Value.Visible = kv.Key.Visible
                kv.Value.Enabled = kv.Key.Enabled
            Next
            navBar.Visible = fNav
            wanted.Add(navBar)
            If wanted.SequenceEqual(Controls.Cast(Of Control)()) Then Return
            SuspendLayout()
            Controls.Clear()
            If fMain IsNot Nothing Then fMain.Host.Dock = DockStyle.Fill
            For Each c In wanted : Controls.Add(c) : Next
            ResumeLayout()
        End Sub

        ''' <summary>Passes the view's grid events on as this control's (DoubleClick, KeyDown) and tracks the focused view.</summary>
        Private Sub Hook(ByVal v As BaseView)
            If Not hooked.Add(v) Then Return
            AddHandler v.Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler v.Grid.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler v.Grid.Enter, Sub() fFocused = v
            If v Is fMain AndAlso TypeOf v Is GridView Then
                AddHandler DirectCast(v, GridView).FocusedRowChanged, Sub() ExpandDetails()
            End If
        End Sub

        Private Sub ExpandDetails()
            If Not detailsCollapsed Then Return
            detailsCollapsed = False
            LayoutViews()
        End Sub

        ''' <summary>
        ''' Hides the whole detail pane until the main view's focused row changes. DevExpress's
        ''' CollapseAllDetails collapses the open detail of each master row instead.
        ''' </summary>
        Friend Sub CollapseDetails()
            detailsCollapsed = True
            For Each node In LevelTree.Nodes
                If node.LevelTemplate IsNot Nothing AndAlso node.LevelTemplate IsNot fMain Then node.LevelTemplate.Host.Visible = False
            Next
        End Sub

        ''' <summary>A navigator button: the focus goes (back) to the view, as DevExpress's navigator keeps it in the grid; ButtonClick (both events), then unless Handled the action on the view.</summary>
        Private Sub NavigatorClick(ByVal button As NavigatorButton)
            Dim v = TryCast(FocusedView, GridView)
            If v Is Nothing OrElse v.Source Is Nothing Then v = TryCast(fMain, GridView)
            If v IsNot Nothing AndAlso Not v.Grid.ContainsFocus Then v.Grid.Focus()
            Dim e As New NavigatorButtonClickEventArgs(button)
            EmbeddedNavigator.OnButtonClick(e)
            RaiseEvent ButtonClick(Me, e)
            If e.Handled Then Return
            If v IsNot Nothing Then v.DoNavigator(button.ButtonType)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim unbound = LevelTree.Nodes.Any(Function(n) n.LevelTemplate IsNot Nothing AndAlso n.LevelTemplate.Source Is Nothing)
            If fSource IsNot Nothing AndAlso (unbound OrElse fMain Is Nothing OrElse fMain.Source Is Nothing) Then BindNow() Else LayoutViews()
        End Sub

        ''' <summary>A navigator button: a mouse press on it leaves the focus in the grid, as DevExpress's navigator does.</summary>
        Private Class NavButton
            Inherits Button
            Protected Overrides Sub WndProc(ByRef m As Message)
                If m.Msg = &H201 Then SetStyle(ControlStyles.Selectable, False)
                MyBase.WndProc(m)
                SetStyle(ControlStyles.Selectable, True)
            End Sub
        End Class

        ''' <summary>The grid that holds the focus on the form (if any) posts its editor and current row, as when the focus leaves it.</summary>
        Friend Shared Sub PostFocusedGrid(ByVal f As Form)
            Dim c = If(f Is Nothing, Nothing, f.ActiveControl)
            While c IsNot Nothing AndAlso Not TypeOf c Is GridControl
                c = c.Parent
            End While
            If c Is Nothing Then Return
            For Each v In DirectCast(c, GridControl).ViewCollection.OfType(Of GridView)()
                v.CloseEditorAndPost()
            Next
        End Sub

        ''' <summary>Writes the MainView's shown columns and rows to an Excel .xls file.</summary>
        Public Sub ExportToXls(ByVal filePath As String)
            If fMain Is Nothing Then BindNow()
            If fMain IsNot Nothing Then fMain.ExportToXls(filePath)
        End Sub
    End Class

End Namespace
