' Stand-in for DevExpress.XtraEditors ComboBoxEdit, LookUpEdit, CheckEdit and RadioGroup: editors
' on a Windows Forms ComboBox, CheckBox and RadioButtons that hold their EditValue and raise their
' events for changes made by the user and by code alike.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A text box with a list (Properties.Items); EditValue is the chosen item or the typed text.</summary>
    <DefaultEvent("SelectedIndexChanged")>
    Public Class ComboBoxEdit
        Inherits BaseEdit

        Protected ReadOnly Combo As ComboBox
        Private fLastIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Combo = New ComboBox With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = True}
            Controls.Add(Combo)
            InnerControl = Combo
            AddHandler Combo.SelectedIndexChanged, AddressOf ComboPicked
            AddHandler Combo.TextChanged, AddressOf ComboTyped
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Private Sub ComboPicked(ByVal sender As Object, ByVal e As EventArgs)
            If fUpdating > 0 OrElse Combo.SelectedIndex < 0 Then Return
            ' A read-only editor here still opens its list, and a pick is undone by
            ' RefreshDisplay. DevExpress does not open the popup of a read-only editor.
            If Properties.ReadOnly Then
                RefreshDisplay()
                Return
            End If
            SetEditValue(Properties.Items(Combo.SelectedIndex), False)
        End Sub

        Private Sub ComboTyped(ByVal sender As Object, ByVal e As EventArgs)
            If fUpdating > 0 Then Return
            OnTextChanged(EventArgs.Empty)
            If Combo.DropDownStyle <> ComboBoxStyle.DropDown OrElse Combo.SelectedIndex >= 0 Then Return
            If Properties.ReadOnly Then
                RefreshDisplay()
                Return
            End If
            Dim i = IndexOfText(Combo.Text)
            SetEditValue(If(i >= 0, Properties.Items(i), CObj(Combo.Text)), False)
        End Sub

        Private Function IndexOfText(ByVal t As String) As Integer
            For i = 0 To Properties.Items.Count - 1
                If String.Equals(Convert.ToString(Properties.Items(i)), t) Then Return i
            Next
            Return -1
        End Function

        Private Function IndexOfValue(ByVal v As Object) As Integer
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return -1
            For i = 0 To Properties.Items.Count - 1
                If RadioGroupItemCollection.ValuesEqual(Properties.Items(i), v) Then Return i
            Next
            Return -1
        End Function

        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(fEditValue)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value)
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If Combo Is Nothing Then Return MyBase.Text
                Return Combo.Text
            End Get
            Set(ByVal value As String)
                If Combo Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                Dim i = IndexOfText(value)
                EditValue = If(i >= 0, Properties.Items(i), If(String.IsNullOrEmpty(value), Nothing, CObj(value)))
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            CheckIndex()
        End Sub

        Private Sub CheckIndex()
            Dim i = SelectedIndex
            If i = fLastIndex Then Return
            fLastIndex = i
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            If Combo Is Nothing Then Return
            fUpdating += 1
            Try
                Combo.DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                Dim same = Combo.Items.Count = Properties.Items.Count
                If same Then
                    For i = 0 To Combo.Items.Count - 1
                        If Not Object.Equals(Combo.Items(i), Properties.Items(i)) Then same = False : Exit For
                    Next
                End If
                If Not same Then
                    Combo.BeginUpdate()
                    Combo.Items.Clear()
                    For Each o In Properties.Items
                        Combo.Items.Add(If(o, ""))
                    Next
                    Combo.EndUpdate()
                End If
            Finally
                fUpdating -= 1
            End Try
            MyBase.OnPropertiesChanged()
            If IsHandleCreated OrElse Properties.Items.Count = 0 Then CheckIndex()
        End Sub

        Protected Overrides Sub RefreshDisplay()
            If Combo Is Nothing Then Return
            fUpdating += 1
            Try
                Dim i = SelectedIndex
                If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
                If i < 0 AndAlso Combo.DropDownStyle = ComboBoxStyle.DropDown Then
                    Dim t = If(fEditValue Is Nothing OrElse TypeOf fEditValue Is DBNull, "", Convert.ToString(fEditValue))
                    If Combo.Text <> t Then Combo.Text = t
                End If
            Finally
                fUpdating -= 1
            End Try
        End Sub

        Public Sub ClosePopup()
            Combo.DroppedDown = False
        End Sub
    End Class

    ''' <summary>A list bound to Properties.DataSource: EditValue is the ValueMember of the chosen row,
    ''' the box shows its DisplayMember; the drop-down shows the visible Properties.Columns.</summary>
    Public Class LookUpEdit
        Inherits BaseEdit

        Protected ReadOnly Combo As ComboBox
        Private fDirty As Boolean = True
        Private fPending As Boolean

        ''' <summary>One list entry: a data source row index, shown by its display text.</summary>
        Private Class Entry
            Public Index As Integer
            Public Text As String
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Public Sub New()
            ' The list is a WinForms ComboBox in DropDownList style, so the box takes no free
            ' text, and the columns drawn in each row have no header. DevExpress's LookUpEdit
            ' opens its own popup with column headers and by default lets the user type to find a
            ' row.
            Combo = New ComboBox With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDownList, .IntegralHeight = True, .MaxDropDownItems = 7}
            Controls.Add(Combo)
            InnerControl = Combo
            Combo.DrawMode = DrawMode.OwnerDrawFixed
            AddHandler Combo.DrawItem, AddressOf DrawEntry
            AddHandler Combo.SelectedIndexChanged, AddressOf ComboPicked
            AddHandler Combo.DropDown, Sub() EnsureItems()
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        ''' <summary>The value of a field of the row EditValue points at (Nothing when no row).</summary>
        Public Function GetColumnValue(ByVal fieldName As String) As Object
            Dim row = Properties.GetDataSourceRowByKeyValue(fEditValue)
            If row Is Nothing Then Return Nothing
            Return RepositoryItemLookUpEdit.GetRowField(row, fieldName)
        End Function

        Public Overrides Property Text As String
            Get
                If Combo Is Nothing Then Return MyBase.Text
                Return Properties.GetDisplayText(fEditValue)
            End Get
            Set(ByVal value As String)
                If Combo Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                If String.IsNullOrEmpty(value) Then
                    EditValue = Nothing
                    Return
                End If
                For i = 0 To Properties.RowCount - 1
                    If String.Equals(Convert.ToString(Properties.GetDisplayValue(i)), value) Then
                        EditValue = Properties.GetKeyValue(i)
                        Return
                    End If
                Next
            End Set
        End Property

        Private Sub ComboPicked(ByVal sender As Object, ByVal e As EventArgs)
            If fUpdating > 0 OrElse Combo.SelectedIndex < 0 Then Return
            If Properties.ReadOnly Then
                RefreshDisplay()
                Return
            End If
            Dim en = TryCast(Combo.SelectedItem, Entry)
            If en Is Nothing Then Return
            SetEditValue(Properties.GetKeyValue(en.Index), False)
        End Sub

        ''' <summary>Rebuilds the list from the data source when it changed.</summary>
        Private Sub EnsureItems()
            If Not fDirty Then Return
            fDirty = False
            fUpdating += 1
            Try
                Combo.BeginUpdate()
                Combo.Items.Clear()
                Dim p = Properties
                For i = 0 To p.RowCount - 1
                    Dim v = p.GetDisplayValue(i)
                    Combo.Items.Add(New Entry With {.Index = i, .Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v, CultureInfo.CurrentCulture))})
                Next
                Combo.DropDownWidth = Math.Max(Width, DropWidth())
                Combo.EndUpdate()
            Finally
                fUpdating -= 1
            End Try
        End Sub

        Private Function VisibleColumns() As List(Of LookUpColumnInfo)
            Dim l As New List(Of LookUpColumnInfo)
            For Each c In Properties.Columns
                If c.Visible Then l.Add(c)
            Next
            Return l
        End Function

        Private Function DropWidth() As Integer
            Dim w = 0
            For Each c In VisibleColumns()
                w += Math.Max(40, c.Width * 4)
            Next
            Return w
        End Function

        Private Sub DrawEntry(ByVal sender As Object, ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 OrElse e.Index >= Combo.Items.Count Then Return
            Dim en = DirectCast(Combo.Items(e.Index), Entry)
            Dim fore = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, SystemColors.HighlightText, Combo.ForeColor)
            Dim cols = VisibleColumns()
            If (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit OrElse cols.Count < 2 Then
                TextRenderer.DrawText(e.Graphics, en.Text, e.Font, e.Bounds, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Else
                ' the drop-down list: one cell per visible column, widths in proportion
                Dim total = 0
                For Each c In cols : total += Math.Max(1, c.Width) : Next
                Dim x = e.Bounds.Left
                For Each c In cols
                    Dim w = CInt(e.Bounds.Width * Math.Max(1, c.Width) / total)
                    Dim v = Properties.GetDataSourceValue(c.FieldName, en.Index)
                    Dim t = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v, CultureInfo.CurrentCulture))
                    TextRenderer.DrawText(e.Graphics, t, e.Font, New Rectangle(x, e.Bounds.Top, w - 2, e.Bounds.Height), fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                    x += w
                Next
            End If
            e.DrawFocusRectangle()
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            If Combo Is Nothing Then Return
            fDirty = True
            Dim ap = Properties.Appearance
            If ap.Font IsNot Nothing AndAlso ap.Options.UseFont Then MyBase.Font = ap.Font
            If Not ap.BackColor.IsEmpty AndAlso ap.Options.UseBackColor Then Combo.BackColor = ap.BackColor
            ' a data source may change row by row; the list is rebuilt once, after the change
            If IsHandleCreated AndAlso Not fPending Then
                fPending = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  fPending = False
                                                  RefreshDisplay()
                                              End Sub))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            RefreshDisplay()
        End Sub

        Protected Overrides Sub RefreshDisplay()
            If Combo Is Nothing Then Return
            EnsureItems()
            fUpdating += 1
            Try
                Dim i = Properties.GetRowIndexByKeyValue(fEditValue)
                If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
            Finally
                fUpdating -= 1
            End Try
        End Sub

        Public Sub ClosePopup()
            Combo.DroppedDown = False
        End Sub
    End Class

    ''' <summary>A check box; EditValue is Properties.ValueChecked / ValueUnchecked.</summary>
    <DefaultEvent("CheckedChanged")>
    Public Class CheckEdit
        Inherits BaseEdit

        Protected ReadOnly Box As CheckBox
        Private fLastState As CheckState = CheckState.Unchecked
        Public Event CheckedChanged As EventHandler

        Public Sub New()
            fEditValue = False
            Box = New CheckBox With {.Dock = DockStyle.Fill, .AutoSize = False, .ThreeState = False}
            Controls.Add(Box)
            InnerControl = Box
            AddHandler Box.CheckStateChanged, AddressOf BoxChanged
            OnPropertiesChanged()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(75, 19)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(ByVal value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return Properties.ValueToCheckState(fEditValue)
            End Get
            Set(ByVal value As CheckState)
                EditValue = Properties.CheckStateToValue(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(ByVal value As String)
                Properties.Caption = value
            End Set
        End Property

        Private Sub BoxChanged(ByVal sender As Object, ByVal e As EventArgs)
            If fUpdating > 0 Then Return
            If Properties.ReadOnly Then
                RefreshDisplay()
                Return
            End If
            SetEditValue(Properties.CheckStateToValue(Box.CheckState), False)
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim st = CheckState
            If st = fLastState Then Return
            Dim wasChecked = fLastState = CheckState.Checked
            fLastState = st
            If wasChecked <> (st = CheckState.Checked) Then RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            If Box Is Nothing Then Return
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides Sub RefreshDisplay()
            If Box Is Nothing Then Return
            fUpdating += 1
            Try
                Dim st = CheckState
                If st = CheckState.Indeterminate AndAlso Properties.NullStyle <> StyleIndeterminate.Grayed Then st = CheckState.Unchecked
                Box.CheckState = st
            Finally
                fUpdating -= 1
            End Try
        End Sub
    End Class

    ''' <summary>Radio buttons for Properties.Items; EditValue is the Value of the chosen item.</summary>
    <DefaultEvent("SelectedIndexChanged")>
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly fPanel As Panel
        Private ReadOnly fButtons As New List(Of RadioButton)
        Private fLastIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            fPanel = New Panel With {.Dock = DockStyle.Fill, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            Controls.Add(fPanel)
            AddHandler fPanel.Resize, Sub() LayoutButtons()
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(fEditValue)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value).Value
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        Protected Overrides Function FocusTarget() As Control
            Dim i = SelectedIndex
            If i >= 0 AndAlso i < fButtons.Count Then Return fButtons(i)
            If fButtons.Count > 0 Then Return fButtons(0)
            Return Nothing
        End Function

        Public Overrides Property Text As String
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, Properties.Items(i).Description, "")
            End Get
            Set(ByVal value As String)
                For i = 0 To Properties.Items.Count - 1
                    If Properties.Items(i).Description = value Then
                        SelectedIndex = i
                        Return
                    End If
                Next
            End Set
        End Property

        Private Sub ButtonChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim rb = DirectCast(sender, RadioButton)
            If fUpdating > 0 OrElse Not rb.Checked Then Return
            If Properties.ReadOnly Then
                RefreshDisplay()
                Return
            End If
            Dim i = fButtons.IndexOf(rb)
            If i >= 0 AndAlso i < Properties.Items.Count Then SetEditValue(Properties.Items(i).Value, False)
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            CheckIndex()
        End Sub

        Private Sub CheckIndex()
            Dim i = SelectedIndex
            If i = fLastIndex Then Return
            fLastIndex = i
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            If fPanel Is Nothing Then Return
            Dim items = Properties.Items
            If fButtons.Count <> items.Count Then
                For Each b In fButtons
                    fPanel.Controls.Remove(b) : b.Dispose()
                Next
                fButtons.Clear()
                For Each it In items
                    Dim rb As New RadioButton With {.AutoSize = False, .TabStop = True}
                    AddHandler rb.CheckedChanged, AddressOf ButtonChanged
                    AddHandler rb.KeyDown, Sub(s, e) OnKeyDown(e)
                    AddHandler rb.KeyPress, Sub(s, e) OnKeyPress(e)
                    fButtons.Add(rb)
                    fPanel.Controls.Add(rb)
                Next
            End If
            For i = 0 To items.Count - 1
                fButtons(i).Text = items(i).Description
                fButtons(i).Enabled = items(i).Enabled
            Next
            LayoutButtons()
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl Then
                e.Handled = True : e.SuppressKeyPress = True : MoveNext()
            End If
        End Sub

        ''' <summary>Items side by side when the group is low, one under the other when it is tall.</summary>
        Private Sub LayoutButtons()
            Dim n = fButtons.Count
            If n = 0 OrElse fPanel Is Nothing Then Return
            Dim r = fPanel.ClientRectangle
            Dim cols = Properties.Columns
            If cols <= 0 Then cols = If(r.Height >= n * 20, 1, n)
            Dim rows = CInt(Math.Ceiling(n / cols))
            Dim w = Math.Max(10, (r.Width - 4) \ cols)
            Dim h = Math.Max(16, (r.Height - 2) \ rows)
            For i = 0 To n - 1
                fButtons(i).SetBounds(r.Left + 4 + (i Mod cols) * w, r.Top + 1 + (i \ cols) * h, w - 2, Math.Min(h, 24))
            Next
        End Sub

        Protected Overrides Sub RefreshDisplay()
            If fPanel Is Nothing Then Return
            fUpdating += 1
            Try
                Dim sel = SelectedIndex
                For i = 0 To fButtons.Count - 1
                    fButtons(i).Checked = (i = sel)
                Next
            Finally
                fUpdating -= 1
            End Try
        End Sub
    End Class

End Namespace
