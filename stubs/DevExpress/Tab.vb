' Stand-in for DevExpress.XtraTab (XtraTabControl, XtraTabPage, XtraTabPageCollection,
' TabPageChangedEventArgs) on a Windows Forms TabControl; a page with PageVisible = False is taken
' off the tabs and put back at its place when shown again.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private fVisible As Boolean = True
        Private fEnabled As Boolean = True
        Public ReadOnly Property Appearance As New PageAppearance
        Public Property Image As Image
        Public Property TabControl As XtraTabControl

        Public Property PageVisible As Boolean
            Get
                Return fVisible
            End Get
            Set(ByVal value As Boolean)
                If fVisible = value Then Return
                fVisible = value
                If TabControl IsNot Nothing Then TabControl.SyncPages()
            End Set
        End Property

        Public Property PageEnabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(ByVal value As Boolean)
                fEnabled = value
                For Each c As Control In Controls : c.Enabled = value : Next
            End Set
        End Property
    End Class

    ''' <summary>All pages of a tab control in their order, shown or not.</summary>
    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)
        Private ReadOnly fOwner As XtraTabControl

        Public Sub New(ByVal owner As XtraTabControl)
            fOwner = owner
        End Sub

        Public Sub AddRange(ByVal pages As XtraTabPage())
            For Each p In pages : MyBase.Add(p) : Next
        End Sub

        Public Overloads Function Add(ByVal text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            MyBase.Add(p)
            Return p
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.TabControl = fOwner
            fOwner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            p.TabControl = Nothing
            fOwner.RemoveShown(p)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each p In Me
                p.TabControl = Nothing
                fOwner.RemoveShown(p)
            Next
            MyBase.ClearItems()
        End Sub
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage

        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class

    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly fPages As XtraTabPageCollection
        Private fSyncing As Integer
        Private fInit As Integer
        Private fLast As XtraTabPage
        Private fPendingSelect As XtraTabPage
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowTabHeader As DefaultBoolean = DefaultBoolean.Default
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Sub New()
            fPages = New XtraTabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return fPages
            End Get
        End Property

        ''' <summary>Puts the visible pages on the tabs, in collection order.</summary>
        Friend Sub SyncPages()
            If fPages Is Nothing Then Return
            fSyncing += 1
            Try
                Dim keep = SelectedTabPage
                Dim pos = 0
                For Each p In fPages
                    Dim shown = MyBase.TabPages.Contains(p)
                    If p.PageVisible Then
                        If Not shown Then
                            MyBase.TabPages.Insert(pos, p)
                        ElseIf MyBase.TabPages.IndexOf(p) <> pos Then
                            MyBase.TabPages.Remove(p)
                            MyBase.TabPages.Insert(pos, p)
                        End If
                        pos += 1
                    ElseIf shown Then
                        MyBase.TabPages.Remove(p)
                    End If
                Next
                If fPendingSelect IsNot Nothing AndAlso MyBase.TabPages.Contains(fPendingSelect) Then
                    keep = fPendingSelect
                    fPendingSelect = Nothing
                End If
                If keep IsNot Nothing AndAlso keep.PageVisible AndAlso MyBase.TabPages.Contains(keep) Then MyBase.SelectedTab = keep
            Finally
                fSyncing -= 1
            End Try
            CheckSelection()
        End Sub

        Friend Sub RemoveShown(ByVal p As XtraTabPage)
            If MyBase.TabPages.Contains(p) Then MyBase.TabPages.Remove(p)
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(MyBase.SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                If value Is Nothing Then Return
                If Not fPages.Contains(value) Then
                    ' the designer names the selected page before it adds the pages
                    fPendingSelect = value
                    Return
                End If
                If Not value.PageVisible Then Return
                If Not MyBase.TabPages.Contains(value) Then SyncPages()
                If MyBase.TabPages.Contains(value) Then MyBase.SelectedTab = value
                CheckSelection()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return fPages.IndexOf(SelectedTabPage)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < fPages.Count Then SelectedTabPage = fPages(value)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckSelection()
        End Sub

        Private Sub CheckSelection()
            If fSyncing > 0 Then Return
            Dim cur = SelectedTabPage
            If cur Is fLast Then Return
            Dim prev = fLast
            fLast = cur
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, cur))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            If fInit = 0 Then SyncPages()
        End Sub
    End Class

End Namespace
