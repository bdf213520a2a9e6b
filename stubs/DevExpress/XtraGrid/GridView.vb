' Stand-in for DevExpress.XtraGrid.Views.Base (BaseView, CellValueChangedEventArgs,
' FocusedRowChangedEventArgs, RowObjectEventArgs, ShowFilterPanelMode) and
' DevExpress.XtraGrid.Views.Grid (GridView with its options, RowCellStyleEventArgs,
' InitNewRowEventArgs, GroupFooterShowMode, GroupDrawMode): a view drawn by a Windows Forms
' DataGridView bound through a BindingSource. A row handle is the row's position in that
' BindingSource's list (sorted order); an appended row not yet posted is NewItemRowHandle.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>
    ''' Imitates the DevExpress grid view with a DataGridView in a panel, fed by the BindingSource
    ''' that its grid passes to Bind. Typed text is turned into the field's type through
    ''' ParseCellValue and ToFieldValue. An edit marks its row dirty, and RowUpdated comes when the
    ''' row or the grid loses the focus. Grouping here is only a sort by the grouping columns:
    ''' unlike DevExpress, no group rows, group panel or group footers are drawn.
    ''' </summary>
    Public Enum ShowFilterPanelMode
        [Default] = 0
        Never = 2
    End Enum

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle : Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
    End Class

    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
    Public Delegate Sub RowObjectEventHandler(ByVal sender As Object, ByVal e As RowObjectEventArgs)

    ''' <summary>A view of a GridControl: belongs to one grid, is bound by it, shows itself in Host.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Friend GridField As GridControl
        Private fInit As Integer
        Public Property Name As String = ""
        Public Property Tag As Object

        Public Property GridControl As GridControl
            Get
                Return GridField
            End Get
            Set(ByVal value As GridControl)
                If value Is GridField Then Return
                If GridField IsNot Nothing Then GridField.ViewCollection.Remove(Me)
                GridField = value
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
            End Set
        End Property

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return fInit > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            If fInit = 0 AndAlso GridField IsNot Nothing Then GridField.RequestBind()
        End Sub

        Public MustOverride Sub ExportToXls(ByVal filePath As String)
        Friend MustOverride ReadOnly Property Host As Control
        Friend MustOverride ReadOnly Property Grid As DataGridView
        Friend MustOverride ReadOnly Property Source As BindingSource
        Friend MustOverride Sub Bind(ByVal source As BindingSource)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GroupFooterShowMode
        Hidden = 0
        VisibleIfExpanded = 1
        VisibleAlways = 2
    End Enum

    Public Enum GroupDrawMode
        [Default] = 0
        Standard = 1
    End Enum

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer

        Public Sub New(ByVal rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Appearance As AppearanceObject

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue : Me.Appearance = appearance
        End Sub
    End Class

    Public Delegate Sub InitNewRowEventHandler(ByVal sender As Object, ByVal e As InitNewRowEventArgs)
    Public Delegate Sub RowCellStyleEventHandler(ByVal sender As Object, ByVal e As RowCellStyleEventArgs)

    ''' <summary>Base of the option groups: a change that shows on screen is passed to the view.</summary>
    Public MustInherit Class GridOptionsBase
        Friend View As GridView
        Protected Sub Changed()
            If View IsNot Nothing Then View.ApplyOptions()
        End Sub
    End Class

    Public Class GridOptionsView
        Inherits GridOptionsBase
        Private fFooter As Boolean, fIndicator As Boolean = True, fAutoWidth As Boolean = True
        ''' <summary>
        ''' ShowGroupPanel and the three options below it are only stored; DevExpress shows a group
        ''' panel above the column headers when ShowGroupPanel is true.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
        Public Property GroupDrawMode As GroupDrawMode = GroupDrawMode.Default
        Public Property ShowFilterPanelMode As ShowFilterPanelMode = ShowFilterPanelMode.Default

        ''' <summary>Shows the column totals (SummaryItem) in a footer row under the rows.</summary>
        Public Property ShowFooter As Boolean
            Get
                Return fFooter
            End Get
            Set(ByVal value As Boolean)
                fFooter = value : Changed()
            End Set
        End Property

        Public Property ShowIndicator As Boolean
            Get
                Return fIndicator
            End Get
            Set(ByVal value As Boolean)
                fIndicator = value : Changed()
            End Set
        End Property

        Public Property ColumnAutoWidth As Boolean
            Get
                Return fAutoWidth
            End Get
            Set(ByVal value As Boolean)
                fAutoWidth = value : Changed()
            End Set
        End Property
    End Class

    Public Class GridOptionsBehavior
        Inherits GridOptionsBase
        Private fEditable As Boolean = True
        ''' <summary>
        ''' Only stored: no group rows exist here to expand, while DevExpress expands every group
        ''' row on load when this is true.
        ''' </summary>
        Public Property AutoExpandAllGroups As Boolean

        Public Property Editable As Boolean
            Get
                Return fEditable
            End Get
            Set(ByVal value As Boolean)
                fEditable = value : Changed()
            End Set
        End Property
    End Class

    Public Class GridOptionsCustomization
        Inherits GridOptionsBase
        Private fSort As Boolean = True
        ''' <summary>
        ''' These three are only stored. DevExpress lets the user group by dragging headers, filter
        ''' from header buttons and move columns, and none of these is offered here.
        ''' </summary>
        Public Property AllowGroup As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowColumnMoving As Boolean = True

        Public Property AllowSort As Boolean
            Get
                Return fSort
            End Get
            Set(ByVal value As Boolean)
                fSort = value : Changed()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Only stored: no printing is done by this stub, so none of these options has an effect.
    ''' </summary>
    Public Class GridOptionsPrint
        Public Property UsePrintStyles As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property AutoWidth As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        ''' <summary>
        ''' Ignored here; in DevExpress, when true, Enter moves the focus to the next column.
        ''' </summary>
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsSelection
        ''' <summary>
        ''' Both are ignored. The DataGridView always has MultiSelect off, so only one row can be
        ''' selected, where DevExpress allows several when MultiSelect is true.
        ''' </summary>
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
    End Class

    ''' <summary>The view's DataGridView; Leaving is set while the focus goes out of it (the editor is then closed by that), Refused when that refused the row.</summary>
    Friend Class GridGrid
        Inherits DataGridView
        Friend Leaving, Refused As Boolean

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Leaving = True : Refused = False
            Try
                MyBase.OnLeave(e)
            Catch ex As DataException
                InvalidRow(ex)
            Finally
                Leaving = False
            End Try
        End Sub

        ''' <summary>A click on a row's indicator focuses that row; a row that its DataTable refuses when the click ends its edit stays focused.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Try
                MyBase.OnMouseDown(e)
                Dim hit = HitTest(e.X, e.Y)
                If hit.Type = DataGridViewHitTestType.RowHeader AndAlso Not IsCurrentCellInEditMode Then CurrentCell = Me(If(CurrentCell Is Nothing, 0, CurrentCell.ColumnIndex), hit.RowIndex)
            Catch ex As DataException
                BackToEditedRow()
                ' Mono's EndEdit ends the row's edit when an editor's value is refused, even for a click within that row.
                If CurrentCell Is Nothing OrElse HitTest(e.X, e.Y).RowIndex <> CurrentCell.RowIndex Then InvalidRow(ex)
            End Try
        End Sub

        ''' <summary>As DevExpress: the focus cannot leave a refused row: its validation is cancelled, so the control clicked takes neither the focus nor the click, and the grid takes the focus back (from the message) once that focus change is over.</summary>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If Refused Then
                e.Cancel = True
                BeginInvoke(New MethodInvoker(Sub() Focus()))
            End If
            Refused = False
            MyBase.OnValidating(e)
        End Sub

        ''' <summary>Every key that moves or commits the current cell (Tab, Enter, arrows, Page keys, Home/End), with or without an open editor: a row that its DataTable refuses stays focused, as for a click.</summary>
        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            Try
                Return MyBase.ProcessDataGridViewKey(e)
            Catch ex As DataException
                BackToEditedRow()
                InvalidRow(ex)
                Return True
            End Try
        End Function

        ''' <summary>Puts the current cell back on the row being edited (the BindingSource's position), after its DataTable refused it.</summary>
        Private Sub BackToEditedRow()
            Dim at = CType(DataSource, BindingSource).Position
            If CurrentCell IsNot Nothing AndAlso at >= 0 AndAlso CurrentCell.RowIndex <> at Then CurrentCell = Me(CurrentCell.ColumnIndex, at)
        End Sub

        ''' <summary>As DevExpress: a row that its DataTable refuses (a null key, a duplicate) is reported and kept open for correction; Esc drops a new row. The message takes the focus, which goes back to the grid (when the grid was being left, through its validation).</summary>
        Friend Sub InvalidRow(ByVal ex As DataException)
            MessageBox.Show(ex.Message, "Invalid Row", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Leaving Then Refused = True Else Focus()
        End Sub
    End Class

    ''' <summary>A grid cell: the text typed is turned into the field's value by the view (lookup text to key, numbers, dates).</summary>
    Friend Class GridCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>A closing editor that has the focus hands it to the grid first, so the focus stays in the grid (not on the next control of the form).</summary>
        Public Overrides Sub DetachEditingControl()
            Dim g = TryCast(DataGridView, GridGrid)
            Dim ec = If(g Is Nothing, Nothing, g.EditingControl)
            If ec IsNot Nothing AndAlso Not g.Leaving AndAlso ec.ContainsFocus Then g.Focus()
            MyBase.DetachEditingControl()
        End Sub

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Dim c = If(OwningColumn Is Nothing, Nothing, TryCast(OwningColumn.Tag, GridColumn))
            If c Is Nothing OrElse c.View Is Nothing Then Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            Return c.View.ParseCellValue(c, formattedValue)
        End Function
    End Class

    ''' <summary>A lookup column's cell: edited in a drop-down list of the lookup's display texts.</summary>
    Friend Class LookupCell
        Inherits GridCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(DataGridViewComboBoxEditingControl)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal style As DataGridViewCellStyle)
            Dim cb = TryCast(DataGridView.EditingControl, ComboBox)
            Dim c = TryCast(OwningColumn.Tag, GridColumn)
            Dim l = If(c Is Nothing, Nothing, TryCast(c.ColumnEdit, RepositoryItemLookUpEdit))
            If cb Is Nothing OrElse l Is Nothing Then
                MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, style)
                Return
            End If
            DirectCast(cb, IDataGridViewEditingControl).ApplyCellStyleToEditingControl(style)
            cb.DropDownStyle = ComboBoxStyle.DropDown
            cb.Items.Clear()
            For i = 0 To l.RowCount - 1
                cb.Items.Add(Convert.ToString(l.GetDisplayValue(i)))
            Next
            cb.AutoCompleteSource = AutoCompleteSource.ListItems
            cb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cb.Text = Convert.ToString(initialFormattedValue)
        End Sub
    End Class

    ''' <summary>The table view: designer columns, captions, formats, editors, totals and the editing events.</summary>
    Public Class GridView
        Inherits BaseView
        Private ReadOnly dgv As New GridGrid
        Private ReadOnly footer As New Panel
        Private ReadOnly pnl As New Panel
        Private bs As BindingSource
        Private props As PropertyDescriptorCollection
        Private lastFocused As Integer = GridControl.InvalidRowHandle
        Private rowDirty, editing, building, hasOverride, changedValue As Boolean
        Private overrideValue, dirtyRow As Object
        Public ReadOnly Property Columns As New GridColumnCollection
        ''' <summary>
        ''' Only stored: no group footers are drawn. GetGroupSummaryValue computes a group's value
        ''' for any item on request.
        ''' </summary>
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        ''' <summary>
        ''' Conditions here only set cell back and fore colors, in dgv_CellFormatting.
        ''' </summary>
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property Appearance As New GridViewAppearances
        ''' <summary>
        ''' Only stored, as nothing is printed.
        ''' </summary>
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        ''' <summary>
        ''' Only GroupRows and IsGroupRow read GroupCount. Rows stay flat, sorted by SortInfo, where
        ''' DevExpress inserts a group row for each group.
        ''' </summary>
        Public Property GroupCount As Integer
        ''' <summary>
        ''' Only stored, as group footers are never drawn.
        ''' </summary>
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        ''' <summary>
        ''' Only stored: there is no customization form here.
        ''' </summary>
        Public Property CustomizationFormBounds As Rectangle

        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event InitNewRow As InitNewRowEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event CustomSummaryCalculate As CustomSummaryEventHandler
        Public Event Click As EventHandler

        Public Sub New()
            Columns.View = Me : GroupSummary.View = Me : SortInfo.View = Me : FormatConditions.View = Me
            OptionsView.View = Me : OptionsBehavior.View = Me : OptionsCustomization.View = Me
            dgv.Dock = DockStyle.Fill
            dgv.AutoGenerateColumns = False
            dgv.AllowUserToAddRows = False
            dgv.AllowUserToDeleteRows = False
            dgv.MultiSelect = False
            dgv.RowHeadersWidth = 24
            dgv.BackgroundColor = SystemColors.Window
            dgv.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            footer.Dock = DockStyle.Bottom
            footer.Height = 22
            footer.Visible = False
            pnl.Dock = DockStyle.Fill
            pnl.Controls.Add(dgv)
            pnl.Controls.Add(footer)
            AddHandler footer.Paint, AddressOf PaintFooter
            AddHandler dgv.CellFormatting, AddressOf dgv_CellFormatting
            AddHandler dgv.CellBeginEdit, AddressOf dgv_CellBeginEdit
            AddHandler dgv.CellEndEdit, Sub()
                                            editing = False
                                            hasOverride = False
                                        End Sub
            AddHandler dgv.CellValidating, AddressOf dgv_CellValidating
            AddHandler dgv.CellValueChanged, AddressOf dgv_CellValueChanged
            AddHandler dgv.CellPainting, AddressOf dgv_CellPainting
            AddHandler dgv.CellMouseClick, Sub(s, e) If e.Button = MouseButtons.Left Then ToggleCheck(e.RowIndex, e.ColumnIndex)
            AddHandler dgv.KeyDown, Sub(s, e) If e.KeyCode = Keys.Space AndAlso dgv.CurrentCell IsNot Nothing Then ToggleCheck(dgv.CurrentCell.RowIndex, dgv.CurrentCell.ColumnIndex)
            AddHandler dgv.KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape AndAlso bs IsNot Nothing AndAlso IsNewRow(bs.Current) Then DoNavigator(NavigatorButtonType.CancelEdit)
            AddHandler dgv.RowValidated, Sub() PostRow()
            AddHandler dgv.Leave, Sub() CloseEditorAndPost()
            AddHandler dgv.DataError, AddressOf dgv_DataError
            AddHandler dgv.Click, Sub(s, e) RaiseEvent Click(Me, e)
            AddHandler dgv.Scroll, Sub() footer.Invalidate()
            AddHandler dgv.ColumnWidthChanged, Sub() footer.Invalidate()
        End Sub

#Region "Binding and layout"
        Friend Overrides ReadOnly Property Host As Control
            Get
                Return pnl
            End Get
        End Property

        Friend Overrides ReadOnly Property Grid As DataGridView
            Get
                Return dgv
            End Get
        End Property

        Friend Overrides ReadOnly Property Source As BindingSource
            Get
                Return bs
            End Get
        End Property

        ''' <summary>Shows the rows of source (Nothing: no rows) with the view's columns.</summary>
        Friend Overrides Sub Bind(ByVal source As BindingSource)
            If source IsNot bs Then
                If bs IsNot Nothing Then
                    RemoveHandler bs.ListChanged, AddressOf bs_ListChanged
                    RemoveHandler bs.PositionChanged, AddressOf bs_PositionChanged
                    RemoveHandler bs.CurrentChanged, AddressOf bs_PositionChanged
                End If
                dgv.DataSource = Nothing
                bs = source : props = Nothing : rowDirty = False
                If bs IsNot Nothing Then
                    AddHandler bs.ListChanged, AddressOf bs_ListChanged
                    AddHandler bs.PositionChanged, AddressOf bs_PositionChanged
                    AddHandler bs.CurrentChanged, AddressOf bs_PositionChanged
                    If Columns.Count = 0 Then Populate(bs.GetItemProperties(Nothing))
                    ApplySort()
                End If
            End If
            BuildColumns()
            If dgv.DataSource IsNot bs Then dgv.DataSource = bs
            ApplyOptions()
            CheckFocus()
        End Sub

        Private Sub EnsureBound()
            If GridField IsNot Nothing Then GridField.EnsureBound()
        End Sub

        ''' <summary>Rebuilds the DataGridView columns from the shown GridColumns, in VisibleIndex order.</summary>
        Friend Sub BuildColumns()
            If building Then Return
            building = True
            Try
                dgv.Columns.Clear()
                For Each c In VisibleColumns()
                    Dim dc As New DataGridViewTextBoxColumn With {.CellTemplate = If(TypeOf c.ColumnEdit Is RepositoryItemLookUpEdit, New LookupCell, New GridCell)}
                    Dim ce = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
                    dc.DataPropertyName = c.FieldName
                    dc.Name = If(c.Name <> "", c.Name, "col" & c.FieldName)
                    dc.HeaderText = c.ToString()
                    dc.Tag = c
                    dc.Width = Math.Max(c.Width, 20)
                    dc.FillWeight = Math.Min(Math.Max(c.Width, 1), 1000)
                    dc.SortMode = If(OptionsCustomization.AllowSort, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                    Dim pd = Prop(c.FieldName)
                    If ce IsNot Nothing Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    If ce Is Nothing AndAlso pd IsNot Nothing AndAlso IsNumericType(pd.PropertyType) AndAlso Not TypeOf c.ColumnEdit Is RepositoryItemLookUpEdit Then
                        dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    dgv.Columns.Add(dc)
                Next
            Finally
                building = False
            End Try
            ApplyOptions()
        End Sub

        ''' <summary>The shown columns in VisibleIndex order.</summary>
        Public Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible AndAlso c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Friend Sub ColumnsChanged()
            If building OrElse bs Is Nothing Then Return
            If dgv.IsCurrentCellInEditMode AndAlso dgv.IsHandleCreated Then
                dgv.BeginInvoke(New MethodInvoker(AddressOf BuildColumns))
            Else
                BuildColumns()
            End If
        End Sub

        Friend Sub ColumnCaptionChanged(ByVal c As GridColumn)
            Dim dc = DgvColumn(c)
            If dc IsNot Nothing Then dc.HeaderText = c.ToString()
        End Sub

        Friend Sub ColumnWidthChanged(ByVal c As GridColumn)
            Dim dc = DgvColumn(c)
            If dc IsNot Nothing Then dc.Width = Math.Max(c.Width, 20) : dc.FillWeight = Math.Min(Math.Max(c.Width, 1), 1000)
        End Sub

        Private Function DgvColumn(ByVal c As GridColumn) As DataGridViewColumn
            For Each dc As DataGridViewColumn In dgv.Columns
                If dc.Tag Is c Then Return dc
            Next
            Return Nothing
        End Function

        Private Function ColOf(ByVal columnIndex As Integer) As GridColumn
            If columnIndex < 0 OrElse columnIndex >= dgv.Columns.Count Then Return Nothing
            Return TryCast(dgv.Columns(columnIndex).Tag, GridColumn)
        End Function

        ''' <summary>Puts the options and appearance that show on screen onto the DataGridView.</summary>
        Friend Sub ApplyOptions()
            dgv.ReadOnly = Not OptionsBehavior.Editable
            dgv.RowHeadersVisible = OptionsView.ShowIndicator
            dgv.SelectionMode = If(OptionsBehavior.Editable, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
            dgv.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If Appearance.Row.Font IsNot Nothing Then dgv.DefaultCellStyle.Font = Appearance.Row.Font
            If Appearance.HeaderPanel.Font IsNot Nothing Then dgv.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            If Appearance.HeaderPanel.Options.UseTextOptions Then
                dgv.ColumnHeadersDefaultCellStyle.Alignment = CType(CInt(Appearance.HeaderPanel.TextOptions.ToContent()), DataGridViewContentAlignment)
            End If
            For Each dc As DataGridViewColumn In dgv.Columns
                dc.SortMode = If(OptionsCustomization.AllowSort, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            Next
            ' Rows as high as a line of Thai text (higher than a Latin one): a cell lower than its text's line shows no text.
            dgv.RowTemplate.Height = Math.Max(22, TextRenderer.MeasureText("ก", If(dgv.DefaultCellStyle.Font, dgv.Font)).Height + 4)
            footer.Font = If(Appearance.FooterPanel.Font, dgv.Font)
            footer.Height = footer.Font.Height + 8
            footer.Visible = OptionsView.ShowFooter
            footer.Invalidate()
        End Sub

        Friend Sub Invalidate()
            dgv.Invalidate() : footer.Invalidate()
        End Sub

        ''' <summary>Orders the rows by SortInfo (the grouping columns first).</summary>
        Friend Sub ApplySort()
            If bs Is Nothing OrElse Not bs.SupportsSorting OrElse SortInfo.Count = 0 Then Return
            Dim parts = SortInfo.Where(Function(s) s.Column IsNot Nothing AndAlso s.SortOrder <> ColumnSortOrder.None AndAlso Prop(s.Column.FieldName) IsNot Nothing) _
                .Select(Function(s) "[" & s.Column.FieldName & "]" & If(s.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC"))
            Try
                bs.Sort = String.Join(", ", parts)
            Catch ex As ArgumentException
                bs.RemoveSort()
            End Try
        End Sub

        Private Sub bs_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            ' A new row's commit is an ItemAdded too, and the DataGridView adds a second (empty) line for it.
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso dgv.Rows.Count > bs.Count Then dgv.Rows.RemoveAt(dgv.Rows.Count - 1)
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorAdded _
               OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                props = Nothing
                If Columns.Count = 0 AndAlso Not building Then Populate(bs.GetItemProperties(Nothing))
            End If
            footer.Invalidate()
            CheckFocus()
        End Sub

        Private Sub bs_PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
            CheckFocus()
        End Sub

        ''' <summary>Raises FocusedRowChanged when the focused handle is not the one last reported.</summary>
        Private Sub CheckFocus()
            Dim h = FocusedRowHandle
            If h = lastFocused Then Return
            Dim prev = lastFocused
            lastFocused = h
            PostRow()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
        End Sub

        Private Sub MarkDirty(ByVal rowHandle As Integer)
            rowDirty = True
            dirtyRow = RowAt(rowHandle)
        End Sub

        ''' <summary>The focus leaving the grid: the editor's value goes to its row, the row's edit is ended (a new row added) and RowUpdated raised.</summary>
        Friend Sub CloseEditorAndPost()
            Try
                If dgv.IsCurrentCellInEditMode AndAlso Not dgv.EndEdit() Then Return
                If bs Is Nothing OrElse Not rowDirty Then Return
                bs.EndEdit()
            Catch ex As DataException
                dgv.InvalidRow(ex)
                Return
            End Try
            PostRow()
        End Sub

        ''' <summary>RowUpdated for the row changed since the last post (raised when the focus leaves it).</summary>
        Private Sub PostRow()
            If Not rowDirty Then Return
            rowDirty = False
            Dim i = If(bs Is Nothing OrElse dirtyRow Is Nothing, -1, bs.IndexOf(dirtyRow))
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(HandleOf(i), dirtyRow))
            footer.Invalidate()
        End Sub
#End Region

#Region "Rows and cells"
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureBound()
                Return If(bs Is Nothing, 0, bs.Count)
            End Get
        End Property

        Friend Function AllRowHandles() As IEnumerable(Of Integer)
            Return Enumerable.Range(0, RowCount)
        End Function

        Private Function Prop(ByVal field As String) As PropertyDescriptor
            If bs Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            If props Is Nothing Then props = bs.GetItemProperties(Nothing)
            Return props.Find(field, True)
        End Function

        Private Shared Function IsNewRow(ByVal o As Object) As Boolean
            Dim drv = TryCast(o, DataRowView)
            Return drv IsNot Nothing AndAlso drv.IsNew
        End Function

        Private Function HandleOf(ByVal index As Integer) As Integer
            If bs Is Nothing OrElse index < 0 OrElse index >= bs.Count Then Return GridControl.InvalidRowHandle
            Return If(IsNewRow(bs.List(index)), GridControl.NewItemRowHandle, index)
        End Function

        Private Function RowAt(ByVal rowHandle As Integer) As Object
            EnsureBound()
            If bs Is Nothing Then Return Nothing
            If rowHandle = GridControl.NewItemRowHandle Then
                For i = bs.Count - 1 To 0 Step -1
                    If IsNewRow(bs.List(i)) Then Return bs.List(i)
                Next
                Return Nothing
            End If
            If rowHandle < 0 OrElse rowHandle >= bs.Count Then Return Nothing
            Return bs.List(rowHandle)
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                EnsureBound()
                If bs Is Nothing OrElse bs.Count = 0 OrElse bs.Position < 0 Then Return GridControl.InvalidRowHandle
                Return HandleOf(bs.Position)
            End Get
            Set(ByVal value As Integer)
                EnsureBound()
                If bs Is Nothing Then Return
                If value = GridControl.NewItemRowHandle Then value = Enumerable.Range(0, bs.Count).LastOrDefault(Function(i) IsNewRow(bs.List(i)))
                If value >= 0 AndAlso value < bs.Count Then bs.Position = value
                CheckFocus()
            End Set
        End Property

        ''' <summary>The column of the focused cell (the first shown column when no cell is focused).</summary>
        Public Property FocusedColumn As GridColumn
            Get
                If dgv.CurrentCell IsNot Nothing Then Return ColOf(dgv.CurrentCell.ColumnIndex)
                Return VisibleColumns().FirstOrDefault()
            End Get
            Set(ByVal value As GridColumn)
                Dim dc = DgvColumn(value)
                If dc IsNot Nothing AndAlso dgv.CurrentCell IsNot Nothing Then dgv.CurrentCell = dgv(dc.Index, dgv.CurrentCell.RowIndex)
            End Set
        End Property

        Public Function GetRow(ByVal rowHandle As Integer) As Object
            Return RowAt(rowHandle)
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim r = RowAt(rowHandle)
            If TypeOf r Is DataRowView Then Return DirectCast(r, DataRowView).Row
            Return TryCast(r, DataRow)
        End Function

        ''' <summary>The row's index in its DataTable (or in the bound list); -1 for a row not yet added.</summary>
        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            Dim r = RowAt(rowHandle)
            If r Is Nothing Then Return -1
            Dim drv = TryCast(r, DataRowView)
            If drv IsNot Nothing Then Return drv.Row.Table.Rows.IndexOf(drv.Row)
            Return rowHandle
        End Function

        ''' <summary>
        ''' Returns at most the focused row, as MultiSelect is ignored; DevExpress returns every
        ''' selected row when MultiSelect is on.
        ''' </summary>
        Public Function GetSelectedRows() As Integer()
            Dim h = FocusedRowHandle
            If h = GridControl.InvalidRowHandle Then Return New Integer() {}
            Return New Integer() {h}
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim r = RowAt(rowHandle)
            Dim pd = Prop(fieldName)
            If r Is Nothing OrElse pd Is Nothing Then Return Nothing
            Return pd.GetValue(r)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return DisplayText(column, GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, Columns(fieldName))
        End Function

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            SetValue(rowHandle, fieldName, Columns(fieldName), value)
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column IsNot Nothing Then SetValue(rowHandle, column.FieldName, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal column As GridColumn, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        ''' <summary>Writes the value into the row (converted to the field's type) and raises CellValueChanged.</summary>
        Private Sub SetValue(ByVal rowHandle As Integer, ByVal field As String, ByVal column As GridColumn, ByVal value As Object)
            Dim r = RowAt(rowHandle)
            Dim pd = Prop(field)
            If r Is Nothing OrElse pd Is Nothing Then Return
            pd.SetValue(r, ToFieldValue(value, pd.PropertyType))
            MarkDirty(rowHandle)
            dgv.Invalidate()
            footer.Invalidate()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        ''' <summary>value converted to the field type t: empty text and Nothing become DBNull, text is parsed.</summary>
        Friend Shared Function ToFieldValue(ByVal value As Object, ByVal t As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If t Is Nothing OrElse t Is GetType(Object) OrElse t.IsInstanceOfType(value) Then Return value
            t = If(Nullable.GetUnderlyingType(t), t)
            Dim s = TryCast(value, String)
            If s IsNot Nothing Then
                If s.Trim() = "" Then Return If(t Is GetType(String), CObj(s), DBNull.Value)
                If t Is GetType(DateTime) Then
                    Dim d As DateTime
                    If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) _
                       OrElse DateTime.TryParseExact(s.Trim(), {"dd/MM/yyyy", "d/M/yyyy", "dd/MM/yyyy HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
                    Return value
                End If
                If IsNumericType(t) Then
                    Dim n As Decimal
                    If Decimal.TryParse(s.Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, n) Then Return Convert.ChangeType(n, t, CultureInfo.CurrentCulture)
                    Return value
                End If
            End If
            Try
                Return Convert.ChangeType(value, t, CultureInfo.CurrentCulture)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return value
            End Try
        End Function

        Friend Shared Function IsNumericType(ByVal t As Type) As Boolean
            t = If(Nullable.GetUnderlyingType(t), t)
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>The text a cell shows: the column's DisplayFormat, else its editor's (lookup text, mask format).</summary>
        Friend Function DisplayText(ByVal c As GridColumn, ByVal value As Object) As String
            Dim ri = c.ColumnEdit
            If Not c.DisplayFormat.IsEmpty AndAlso Not TypeOf ri Is RepositoryItemLookUpEdit Then Return c.DisplayFormat.GetDisplayText(value)
            If ri IsNot Nothing Then Return ri.GetDisplayText(value)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is DateTime Then Return CDate(value).ToString(If(CDate(value).TimeOfDay = TimeSpan.Zero, "d", "g"), CultureInfo.CurrentCulture)
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Friend Function ParseCellValue(ByVal c As GridColumn, ByVal formatted As Object) As Object
            Dim pd = Prop(c.FieldName)
            Return ParseCell(c, formatted, If(pd Is Nothing, GetType(String), pd.PropertyType))
        End Function

        ''' <summary>The value for a text typed in a cell: a lookup's key for its display text, else text parsed to the field's type.</summary>
        Private Function ParseCell(ByVal c As GridColumn, ByVal formatted As Object, ByVal t As Type) As Object
            Dim s = Convert.ToString(formatted, CultureInfo.CurrentCulture)
            Dim l = TryCast(c.ColumnEdit, RepositoryItemLookUpEdit)
            If l IsNot Nothing Then
                For i = 0 To l.RowCount - 1
                    If String.Equals(Convert.ToString(l.GetDisplayValue(i)).Trim(), s.Trim(), StringComparison.CurrentCultureIgnoreCase) _
                       OrElse String.Equals(Convert.ToString(l.GetKeyValue(i)).Trim(), s.Trim(), StringComparison.CurrentCultureIgnoreCase) Then Return ToFieldValue(l.GetKeyValue(i), t)
                Next
            ElseIf c.ColumnEdit IsNot Nothing AndAlso Not TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                Return ToFieldValue(c.ColumnEdit.ParseEditText(s), t)
            End If
            Return ToFieldValue(s, t)
        End Function
#End Region

#Region "DataGridView events"
        Private Sub dgv_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse bs Is Nothing OrElse e.RowIndex >= bs.Count Then Return
            Dim c = ColOf(e.ColumnIndex)
            If c Is Nothing Then Return
            e.Value = If(TypeOf c.ColumnEdit Is RepositoryItemCheckEdit, "", DisplayText(c, e.Value))
            e.FormattingApplied = True
            Dim h = HandleOf(e.RowIndex)
            Dim back = c.AppearanceCell.BackColor, fore = c.AppearanceCell.ForeColor
            For Each fc In FormatConditions
                If fc.Column IsNot Nothing AndAlso (fc.ApplyToRow OrElse fc.Column Is c) AndAlso fc.Matches(GetRowCellValue(h, fc.Column)) Then
                    If Not fc.Appearance.BackColor.IsEmpty Then back = fc.Appearance.BackColor
                    If Not fc.Appearance.ForeColor.IsEmpty Then fore = fc.Appearance.ForeColor
                End If
            Next
            If RowCellStyleEvent IsNot Nothing Then
                Dim ap As New AppearanceObject With {.BackColor = back, .ForeColor = fore}
                RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(h, c, GetRowCellValue(h, c), ap))
                back = ap.BackColor : fore = ap.ForeColor
            End If
            If Not back.IsEmpty Then e.CellStyle.BackColor = back
            If Not fore.IsEmpty Then e.CellStyle.ForeColor = fore
        End Sub

        Private Function CanEdit(ByVal c As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso c IsNot Nothing AndAlso c.OptionsColumn.AllowEdit AndAlso c.OptionsColumn.AllowFocus _
                AndAlso Not c.OptionsColumn.ReadOnly AndAlso (c.ColumnEdit Is Nothing OrElse Not c.ColumnEdit.ReadOnly)
        End Function

        ''' <summary>A check box column: the box drawn from the value (ValueChecked / ValueUnchecked).</summary>
        Private Sub dgv_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex = -1 AndAlso e.ColumnIndex >= 0 AndAlso Appearance.HeaderPanel.Options.UseTextOptions Then
                ' Column headers aligned as the view's HeaderPanel says.
                e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine
                Select Case Appearance.HeaderPanel.TextOptions.HAlignment
                    Case HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                    Case HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
                End Select
                TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), e.CellStyle.Font, Rectangle.Inflate(e.CellBounds, -3, 0), e.CellStyle.ForeColor, flags)
                e.Handled = True
                Return
            End If
            If e.RowIndex < 0 Then Return
            Dim c = ColOf(e.ColumnIndex)
            Dim ce = If(c Is Nothing, Nothing, TryCast(c.ColumnEdit, RepositoryItemCheckEdit))
            If ce Is Nothing Then Return
            e.PaintBackground(e.ClipBounds, True)
            Dim box As New Rectangle(e.CellBounds.X + (e.CellBounds.Width - 13) \ 2, e.CellBounds.Y + (e.CellBounds.Height - 13) \ 2, 13, 13)
            Dim state = ce.ValueToCheckState(e.Value)
            ControlPaint.DrawCheckBox(e.Graphics, box, If(state = CheckState.Checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
            e.Handled = True
        End Sub

        ''' <summary>A click (or Space) on a check box cell turns the value between ValueChecked and ValueUnchecked.</summary>
        Private Sub ToggleCheck(ByVal rowIndex As Integer, ByVal columnIndex As Integer)
            Dim c = ColOf(columnIndex)
            Dim ce = If(c Is Nothing, Nothing, TryCast(c.ColumnEdit, RepositoryItemCheckEdit))
            If ce Is Nothing OrElse rowIndex < 0 OrElse Not CanEdit(c) Then Return
            Dim a As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, a)
            If a.Cancel Then Return
            Dim h = HandleOf(rowIndex)
            Dim checkedNow = ce.ValueToCheckState(GetRowCellValue(h, c)) = CheckState.Checked
            Dim va As New BaseContainerValidateEditorEventArgs(ce.CheckStateToValue(If(checkedNow, CheckState.Unchecked, CheckState.Checked)))
            RaiseEvent ValidatingEditor(Me, va)
            If va.Valid Then SetRowCellValue(h, c, va.Value)
        End Sub

        Private Sub dgv_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            Dim bc = ColOf(e.ColumnIndex)
            If bc IsNot Nothing AndAlso TypeOf bc.ColumnEdit Is RepositoryItemCheckEdit Then e.Cancel = True : Return
            If Not CanEdit(bc) Then e.Cancel = True : Return
            Dim a As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, a)
            e.Cancel = a.Cancel
            editing = Not a.Cancel
        End Sub

        ''' <summary>ValidatingEditor for a changed cell: Valid = False keeps the editor open with ErrorText on the cell.</summary>
        Private Sub dgv_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
            If Not editing Then Return
            Dim c = ColOf(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim h = HandleOf(e.RowIndex)
            Dim v = ParseCellValue(c, e.FormattedValue)
            changedValue = Not SameValue(v, GetRowCellValue(h, c))
            If Not changedValue Then Return
            Dim a As New BaseContainerValidateEditorEventArgs(v)
            RaiseEvent ValidatingEditor(Me, a)
            If Not a.Valid Then
                e.Cancel = True
                changedValue = False
                dgv(e.ColumnIndex, e.RowIndex).ErrorText = If(a.ErrorText = "", "Invalid value", a.ErrorText)
            Else
                dgv(e.ColumnIndex, e.RowIndex).ErrorText = ""
                hasOverride = a.Value IsNot v
                overrideValue = a.Value
            End If
        End Sub

        Private Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            Dim an = a Is Nothing OrElse TypeOf a Is DBNull, bn = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return an AndAlso bn
            Return a.Equals(b) OrElse String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        ''' <summary>A cell edited by the user: the row is marked changed and CellValueChanged raised.</summary>
        Private Sub dgv_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If building OrElse Not editing OrElse Not changedValue OrElse e.RowIndex < 0 Then Return
            Dim c = ColOf(e.ColumnIndex)
            If c Is Nothing Then Return
            changedValue = False
            Dim h = HandleOf(e.RowIndex)
            If hasOverride Then
                hasOverride = False
                Dim pd = Prop(c.FieldName)
                If pd IsNot Nothing Then pd.SetValue(RowAt(h), ToFieldValue(overrideValue, pd.PropertyType))
            End If
            MarkDirty(h)
            footer.Invalidate()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(h, c, GetRowCellValue(h, c)))
        End Sub

        Private Sub dgv_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
                dgv(e.ColumnIndex, e.RowIndex).ErrorText = e.Exception.Message
                e.Cancel = True
            End If
        End Sub
#End Region

#Region "Summaries"
        ''' <summary>The summary of item over the given rows (Custom: raised through CustomSummaryCalculate).</summary>
        Friend Function CalcSummary(ByVal item As GridSummaryItem, ByVal rowHandles As IEnumerable(Of Integer)) As Object
            EnsureBound()
            Dim pd = Prop(item.FieldName)
            If item.SummaryType = SummaryItemType.Custom Then
                Dim a As New CustomSummaryEventArgs(CustomSummaryProcess.Start, item, Nothing, Nothing, GridControl.InvalidRowHandle)
                RaiseEvent CustomSummaryCalculate(Me, a)
                For Each h In rowHandles
                    a.SummaryProcess = CustomSummaryProcess.Calculate : a.RowHandle = h : a.Row = RowAt(h)
                    a.FieldValue = If(pd Is Nothing, Nothing, pd.GetValue(a.Row))
                    RaiseEvent CustomSummaryCalculate(Me, a)
                Next
                a.SummaryProcess = CustomSummaryProcess.Finalize : a.FieldValue = Nothing : a.Row = Nothing
                RaiseEvent CustomSummaryCalculate(Me, a)
                Return a.TotalValue
            End If
            Dim rows = 0, numbers = 0, sum = 0D
            Dim mn As Object = Nothing, mx As Object = Nothing
            For Each h In rowHandles
                rows += 1
                Dim v = If(pd Is Nothing, Nothing, pd.GetValue(RowAt(h)))
                If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                Dim d As Decimal
                If IsNumericType(v.GetType()) Then
                    sum += Convert.ToDecimal(v) : numbers += 1
                ElseIf TypeOf v Is String AndAlso Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                    sum += d : numbers += 1
                End If
                If mn Is Nothing OrElse StyleFormatCondition.Compare(v, mn) < 0 Then mn = v
                If mx Is Nothing OrElse StyleFormatCondition.Compare(v, mx) > 0 Then mx = v
            Next
            Select Case item.SummaryType
                Case SummaryItemType.Sum : Return sum
                Case SummaryItemType.Count : Return rows
                Case SummaryItemType.Average : Return If(numbers = 0, Nothing, CObj(sum / numbers))
                Case SummaryItemType.Min : Return mn
                Case SummaryItemType.Max : Return mx
            End Select
            Return Nothing
        End Function

        ''' <summary>Row handles by group: consecutive rows equal in the first GroupCount sort columns.</summary>
        Private Function GroupRows() As List(Of List(Of Integer))
            Dim keys = SortInfo.Take(Math.Max(GroupCount, 0)).Where(Function(s) s.Column IsNot Nothing).Select(Function(s) s.Column.FieldName).ToList()
            Dim groups As New List(Of List(Of Integer))
            Dim prev As String = Nothing
            For Each h In AllRowHandles()
                Dim k = String.Join(ChrW(1), keys.Select(Function(f) Convert.ToString(GetRowCellValue(h, f))))
                If groups.Count = 0 OrElse k <> prev Then groups.Add(New List(Of Integer))
                groups(groups.Count - 1).Add(h)
                prev = k
            Next
            Return groups
        End Function

        ''' <summary>Whether rowHandle is a group handle (-1 first group, -2 second...) of an existing group.</summary>
        Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
            Return GroupCount > 0 AndAlso rowHandle < 0 AndAlso -rowHandle <= GroupRows().Count
        End Function

        ''' <summary>A group summary: rowHandle is a group handle (-1 first group, -2 second...) or a row within the group.</summary>
        Public Function GetGroupSummaryValue(ByVal rowHandle As Integer, ByVal item As GridSummaryItem) As Object
            If item Is Nothing Then Return Nothing
            Dim groups = GroupRows()
            Dim k = If(rowHandle < 0, -rowHandle - 1, groups.FindIndex(Function(g) g.Contains(rowHandle)))
            If k < 0 OrElse k >= groups.Count Then Return Nothing
            Return CalcSummary(item, groups(k))
        End Function

        ''' <summary>Recomputes and redraws the footer totals (SummaryValue is read from the current rows).</summary>
        Public Sub UpdateTotalSummary()
            EnsureBound()
            footer.Invalidate()
        End Sub

        Private Sub PaintFooter(ByVal sender As Object, ByVal e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.Control)
            Dim fore = If(Appearance.FooterPanel.ForeColor.IsEmpty, SystemColors.ControlText, Appearance.FooterPanel.ForeColor)
            For Each dc As DataGridViewColumn In dgv.Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c Is Nothing OrElse c.SummaryItem.SummaryType = SummaryItemType.None Then Continue For
                Dim r = dgv.GetColumnDisplayRectangle(dc.Index, False)
                If r.Width <= 0 Then Continue For
                Dim cell As New Rectangle(r.X, 2, r.Width - 1, footer.Height - 5)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, cell)
                TextRenderer.DrawText(e.Graphics, c.SummaryItem.GetDisplayText(c.SummaryItem.SummaryValue), footer.Font, Rectangle.Inflate(cell, -2, 0), fore,
                                      TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
#End Region

#Region "Commands"
        ''' <summary>Builds the columns from the bound data's fields; designed columns for those fields are kept.</summary>
        Public Sub PopulateColumns()
            EnsureBound()
            If bs Is Nothing Then Return
            props = Nothing
            Populate(bs.GetItemProperties(Nothing))
        End Sub

        Public Sub PopulateColumns(ByVal dataSource As Object)
            Populate(ListBindingHelper.GetListItemProperties(dataSource))
        End Sub

        Private Sub Populate(ByVal fields As PropertyDescriptorCollection)
            Dim keep = Columns.ToList()
            building = True
            Try
                Columns.Clear()
                Dim i = 0
                For Each pd As PropertyDescriptor In fields
                    If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                    Dim c = keep.FirstOrDefault(Function(x) String.Equals(x.FieldName, pd.Name, StringComparison.OrdinalIgnoreCase))
                    If c Is Nothing Then c = New GridColumn With {.Name = "col" & pd.Name, .FieldName = pd.Name, .Caption = pd.DisplayName}
                    Columns.Add(c)
                    c.VisibleIndex = i : i += 1
                Next
            Finally
                building = False
            End Try
            ColumnsChanged()
        End Sub

        ''' <summary>Groups are shown as runs of rows in group order: sorts the rows by the grouping columns.</summary>
        Public Sub ExpandAllGroups()
            EnsureBound()
            ApplySort()
            Invalidate()
        End Sub

        ''' <summary>Hides the detail levels of this view's grid until a master row is focused again.</summary>
        Public Sub CollapseAllDetails()
            If GridField IsNot Nothing Then GridField.CollapseDetails()
        End Sub

        ''' <summary>Widens each column to fit its header and cells.</summary>
        Public Sub BestFitColumns()
            EnsureBound()
            If dgv.Columns.Count = 0 Then Return
            If OptionsView.ColumnAutoWidth Then dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        Public Sub RefreshData()
            EnsureBound()
            If bs IsNot Nothing Then bs.ResetBindings(False)
            Invalidate()
        End Sub

        ''' <summary>Adds a row (not yet posted: NewItemRowHandle), focuses its cell of the focused (or first focusable) column and raises InitNewRow for it.</summary>
        Public Sub AddNewRow()
            EnsureBound()
            If bs Is Nothing OrElse Not bs.AllowNew Then Return
            Dim added As Object
            Try
                dgv.EndEdit()
                added = bs.AddNew()
            Catch ex As DataException
                dgv.InvalidRow(ex)
                Return
            End Try
            Dim at = bs.IndexOf(added)
            If at >= 0 AndAlso bs.Position <> at Then bs.Position = at
            Dim c = If(dgv.CurrentCell Is Nothing, Nothing, ColOf(dgv.CurrentCell.ColumnIndex))
            If c Is Nothing OrElse Not c.OptionsColumn.AllowFocus Then c = VisibleColumns().FirstOrDefault(Function(x) x.OptionsColumn.AllowFocus)
            If c IsNot Nothing AndAlso at >= 0 AndAlso at < dgv.Rows.Count Then dgv.CurrentCell = dgv(DgvColumn(c).Index, at)
            rowDirty = True
            dirtyRow = added
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(GridControl.NewItemRowHandle))
            CheckFocus()
            Invalidate()
        End Sub

        ''' <summary>The embedded navigator's action on this view.</summary>
        Friend Sub DoNavigator(ByVal type As NavigatorButtonType)
            EnsureBound()
            If bs Is Nothing Then Return
            Dim page = Math.Max(1, dgv.DisplayedRowCount(False))
            Select Case type
                Case NavigatorButtonType.First : bs.MoveFirst()
                Case NavigatorButtonType.Prev : bs.MovePrevious()
                Case NavigatorButtonType.Next : bs.MoveNext()
                Case NavigatorButtonType.Last : bs.MoveLast()
                Case NavigatorButtonType.PrevPage : bs.Position = Math.Max(0, bs.Position - page)
                Case NavigatorButtonType.NextPage : bs.Position = Math.Min(bs.Count - 1, bs.Position + page)
                Case NavigatorButtonType.Append : AddNewRow()
                Case NavigatorButtonType.Remove
                    dgv.CancelEdit()
                    If bs.Count > 0 AndAlso bs.Position >= 0 Then bs.RemoveCurrent()
                    rowDirty = False
                Case NavigatorButtonType.Edit
                    If dgv.CurrentCell IsNot Nothing Then dgv.BeginEdit(True)
                Case NavigatorButtonType.EndEdit
                    Try
                        dgv.EndEdit()
                        bs.EndEdit()
                        PostRow()
                    Catch ex As DataException
                        dgv.InvalidRow(ex)
                    End Try
                Case NavigatorButtonType.CancelEdit
                    dgv.CancelEdit()
                    bs.CancelEdit()
                    rowDirty = False
            End Select
            CheckFocus()
            Invalidate()
        End Sub

        Public Overrides Sub ExportToXls(ByVal filePath As String)
            EnsureBound()
            XlsExport.Write(filePath, Me)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then pnl.Dispose()
            MyBase.Dispose(disposing)
        End Sub
#End Region
    End Class

End Namespace
