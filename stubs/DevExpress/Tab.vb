' Stand-in for DevExpress.XtraTab (XtraTabControl, XtraTabPage, XtraTabPageCollection)
' on a Windows Forms TabControl; a page with PageVisible = False is taken
' off the tabs and put back at its place when shown again.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    ''' <summary>
    ''' Every page lives in the control's own XtraTabPageCollection, and the base TabPages hold only
    ''' the shown ones. SyncPages rebuilds that base list whenever a page is inserted, a page's
    ''' PageVisible changes or EndInit closes the last BeginInit; removing or clearing a page takes
    ''' it off the base tabs directly. SyncPages also restores the selected page, and a page named
    ''' in SelectedTabPage before it was added is held and selected by the first sync that finds it
    ''' shown.
    ''' </summary>
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private fVisible As Boolean = True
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

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly fPages As XtraTabPageCollection
        Private fSyncing As Integer
        Private fInit As Integer
        Private fPendingSelect As XtraTabPage
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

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
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            If fInit = 0 Then SyncPages()
        End Sub
    End Class

End Namespace
