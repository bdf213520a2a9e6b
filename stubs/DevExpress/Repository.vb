' Stand-in for DevExpress.XtraEditors.Repository (RepositoryItem and RepositoryItemTextEdit,
' ButtonEdit, MemoEdit, ComboBox, LookUpEdit, PopupContainerEdit, CheckEdit, RadioGroup) and
' DevExpress.XtraEditors.Controls.ComboBoxItemCollection: the settings ("Properties") an editor
' works by, shared by an editor on a form and by grid cells.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>The list of a ComboBoxEdit; CollectionChanged tells the editor to refresh.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)
        Public Event CollectionChanged As EventHandler
        Private fBatch As Integer

        Public Overloads Function Add(ByVal item As Object) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function

        Public Sub AddRange(ByVal items As Object())
            fBatch += 1
            Try
                For Each i In items : MyBase.Add(i) : Next
            Finally
                fBatch -= 1
            End Try
            Changed()
        End Sub

        Public Sub BeginUpdate()
            fBatch += 1
        End Sub

        Public Sub EndUpdate()
            fBatch -= 1 : Changed()
        End Sub

        Private Sub Changed()
            If fBatch = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Object)
            MyBase.InsertItem(index, item) : Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index) : Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : Changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Object)
            MyBase.SetItem(index, item) : Changed()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Base of all editor settings. PropertiesChanged tells the owning editor to refresh.</summary>
    <ToolboxItem(False)>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private fReadOnly As Boolean
        Private fNullText As String = ""
        Private fInit As Integer
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        ''' <summary>The editor these settings belong to (Nothing for a grid's repository item).</summary>
        Public Property OwnerEdit As BaseEdit
        Public Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler Appearance.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return fReadOnly
            End Get
            Set(ByVal value As Boolean)
                fReadOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return fNullText
            End Get
            Set(ByVal value As String)
                fNullText = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Protected Sub OnPropertiesChanged()
            If fInit = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            OnPropertiesChanged()
        End Sub

        Public Overridable Sub Assign(ByVal item As RepositoryItem)
            If item Is Nothing Then Return
            Name = item.Name : fReadOnly = item.fReadOnly : fNullText = item.fNullText
            AutoHeight = item.AutoHeight : AllowNullInput = item.AllowNullInput : Tag = item.Tag
            Appearance.Assign(item.Appearance)
            DisplayFormat.Assign(item.DisplayFormat) : EditFormat.Assign(item.EditFormat)
            OnPropertiesChanged()
        End Sub

        ''' <summary>The text shown for a value when not editing (DisplayFormat applied).</summary>
        Public Overridable Function GetDisplayText(ByVal editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return fNullText
            If Not DisplayFormat.IsEmpty Then Return DisplayFormat.GetDisplayText(editValue)
            Return Convert.ToString(editValue, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The text put in the editing box for a value.</summary>
        Public Overridable Function GetEditText(ByVal editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return ""
            If Not EditFormat.IsEmpty Then Return EditFormat.GetDisplayText(editValue)
            Return Convert.ToString(editValue, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The value for a text typed by the user.</summary>
        Public Overridable Function ParseEditText(ByVal text As String) As Object
            Return text
        End Function

        ''' <summary>True when the typed text is acceptable.</summary>
        Public Overridable Function IsValidText(ByVal text As String) As Boolean
            Return True
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private fPassword As Char = ChrW(0)
        Private fMaxLength As Integer
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
        Public Property CharacterCasing As CharacterCasing = CharacterCasing.Normal

        Public Sub New()
            AddHandler Mask.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public Property PasswordChar As Char
            Get
                Return fPassword
            End Get
            Set(ByVal value As Char)
                fPassword = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return fMaxLength
            End Get
            Set(ByVal value As Integer)
                fMaxLength = value : OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim t = TryCast(item, RepositoryItemTextEdit)
            If t IsNot Nothing Then
                Mask.Assign(t.Mask) : fPassword = t.fPassword : fMaxLength = t.fMaxLength : CharacterCasing = t.CharacterCasing
            End If
            MyBase.Assign(item)
        End Sub

        Private Function MaskFormat(ByVal v As Object) As String
            Dim d As Decimal
            If TypeOf v Is String Then
                If Not Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return CStr(v)
            Else
                Try
                    d = Convert.ToDecimal(v, CultureInfo.CurrentCulture)
                Catch ex As Exception
                    Return Convert.ToString(v, CultureInfo.CurrentCulture)
                End Try
            End If
            Dim f = Mask.NumericFormat()
            Try
                Return d.ToString(f, CultureInfo.CurrentCulture)
            Catch ex As FormatException
                Return d.ToString(CultureInfo.CurrentCulture)
            End Try
        End Function

        Public Overrides Function GetDisplayText(ByVal editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return NullText
            If Mask.IsNumeric AndAlso TypeOf editValue Is String Then
                ' a numeric editor shows a number given as text as that number
                Dim d As Decimal
                If Decimal.TryParse(CStr(editValue), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then editValue = d
            End If
            If Not DisplayFormat.IsEmpty Then Return DisplayFormat.GetDisplayText(editValue)
            ' With no DisplayFormat, a numeric mask always formats the shown text here. In
            ' DevExpress the mask shapes the display text only when Mask.UseMaskAsDisplayFormat is
            ' true, and otherwise it governs only the editing box.
            If Mask.IsNumeric Then Return MaskFormat(editValue)
            Return MyBase.GetDisplayText(editValue)
        End Function

        Public Overrides Function GetEditText(ByVal editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return ""
            If Mask.IsNumeric Then Return MaskFormat(editValue)
            Return MyBase.GetEditText(editValue)
        End Function

        ''' <summary>Numeric masks give a Decimal (Nothing for empty text), others the text itself.</summary>
        Public Overrides Function ParseEditText(ByVal text As String) As Object
            If Mask.IsNumeric Then
                If String.IsNullOrWhiteSpace(text) Then Return Nothing
                Dim d As Decimal
                If Decimal.TryParse(text.Trim, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return Nothing
            End If
            If Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime AndAlso Not String.IsNullOrWhiteSpace(text) Then
                Dim dt As DateTime
                If Not String.IsNullOrEmpty(Mask.EditMask) AndAlso DateTime.TryParseExact(text, Mask.EditMask, CultureInfo.CurrentCulture, DateTimeStyles.None, dt) Then Return dt
                If DateTime.TryParse(text, dt) Then Return dt
            End If
            Return text
        End Function

        Public Overrides Function IsValidText(ByVal text As String) As Boolean
            Return Mask.IsMatch(text)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private fStyle As TextEditStyles = TextEditStyles.Standard
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Event ButtonClick As ButtonPressedEventHandler

        ''' <summary>
        ''' This constructor adds no default button, while a new DevExpress ButtonEdit starts with
        ''' one ellipsis button and a ComboBox with one drop-down button.
        ''' </summary>
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Public Property TextEditStyle As TextEditStyles
            Get
                Return fStyle
            End Get
            Set(ByVal value As TextEditStyles)
                fStyle = value : OnPropertiesChanged()
            End Set
        End Property

        Friend Sub RaiseButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim b = TryCast(item, RepositoryItemButtonEdit)
            If b IsNot Nothing Then
                fStyle = b.fStyle
                Buttons.Clear()
                For Each x In b.Buttons : Buttons.Add(x) : Next
            End If
            MyBase.Assign(item)
        End Sub
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True

    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As New ComboBoxItemCollection

        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim c = TryCast(item, RepositoryItemComboBox)
            If c IsNot Nothing Then
                Items.BeginUpdate()
                Items.Clear()
                For Each x In c.Items : Items.Add(x) : Next
                Items.EndUpdate()
            End If
            MyBase.Assign(item)
        End Sub
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemButtonEdit
        Public Property PopupControl As PopupContainerControl

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim p = TryCast(item, RepositoryItemPopupContainerEdit)
            If p IsNot Nothing Then PopupControl = p.PopupControl
            MyBase.Assign(item)
        End Sub
    End Class

    ''' <summary>Lookup settings: the rows of DataSource, the key field (ValueMember) and the shown field (DisplayMember).</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Private fSource As Object
        Private fValueMember As String = ""
        Private fDisplayMember As String = ""
        Private fList As IList
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowFooter As Boolean = True
        Public Property ShowHeader As Boolean = True
        Public Property ShowLines As Boolean = True

        Public Property DataSource As Object
            Get
                Return fSource
            End Get
            Set(ByVal value As Object)
                If fList IsNot Nothing AndAlso TypeOf fList Is IBindingList Then RemoveHandler DirectCast(fList, IBindingList).ListChanged, AddressOf SourceListChanged
                fSource = value
                fList = ResolveList(value)
                If fList IsNot Nothing AndAlso TypeOf fList Is IBindingList Then AddHandler DirectCast(fList, IBindingList).ListChanged, AddressOf SourceListChanged
                DataChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return fValueMember
            End Get
            Set(ByVal value As String)
                fValueMember = If(value, "") : DataChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return fDisplayMember
            End Get
            Set(ByVal value As String)
                fDisplayMember = If(value, "") : DataChanged()
            End Set
        End Property

        Private Sub SourceListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            DataChanged()
        End Sub

        Private Sub DataChanged()
            OnPropertiesChanged()
        End Sub

        Private Shared Function ResolveList(ByVal source As Object) As IList
            If source Is Nothing Then Return Nothing
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable).DefaultView
            If TypeOf source Is DataSet Then
                Dim ds = DirectCast(source, DataSet)
                If ds.Tables.Count > 0 Then Return ds.Tables(0).DefaultView
                Return Nothing
            End If
            If TypeOf source Is IListSource Then Return DirectCast(source, IListSource).GetList()
            If TypeOf source Is IList Then Return DirectCast(source, IList)
            If TypeOf source Is IEnumerable Then
                Dim l As New ArrayList
                For Each o In DirectCast(source, IEnumerable) : l.Add(o) : Next
                Return l
            End If
            Return Nothing
        End Function

        ''' <summary>The rows of the data source (DataRowView for tables), in their order.</summary>
        Public ReadOnly Property Rows As IList
            Get
                If fList Is Nothing Then Return New ArrayList
                Return fList
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(fList Is Nothing, 0, fList.Count)
            End Get
        End Property

        ''' <summary>A field of a data source row (a DataRowView, a DataRow or any object with that property).</summary>
        Public Shared Function GetRowField(ByVal row As Object, ByVal fieldName As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            If TypeOf row Is DataRowView Then
                Dim drv = DirectCast(row, DataRowView)
                If drv.Row.Table.Columns.Contains(fieldName) Then Return drv(fieldName)
                Return Nothing
            End If
            If TypeOf row Is DataRow Then
                Dim dr = DirectCast(row, DataRow)
                If dr.Table.Columns.Contains(fieldName) Then Return dr(fieldName)
                Return Nothing
            End If
            Dim pd = TypeDescriptor.GetProperties(row).Find(fieldName, True)
            If pd IsNot Nothing Then Return pd.GetValue(row)
            Return Nothing
        End Function

        Public Function GetKeyValue(ByVal rowIndex As Integer) As Object
            If fList Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= fList.Count Then Return Nothing
            Dim row = fList(rowIndex)
            If fValueMember = "" Then Return row
            Return GetRowField(row, fValueMember)
        End Function

        Public Function GetDisplayValue(ByVal rowIndex As Integer) As Object
            If fList Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= fList.Count Then Return Nothing
            Dim row = fList(rowIndex)
            Dim member = If(fDisplayMember <> "", fDisplayMember, fValueMember)
            If member = "" Then Return row
            Return GetRowField(row, member)
        End Function

        ''' <summary>The index of the row whose ValueMember equals keyValue, -1 when none.</summary>
        Public Function GetRowIndexByKeyValue(ByVal keyValue As Object) As Integer
            If fList Is Nothing OrElse keyValue Is Nothing OrElse TypeOf keyValue Is DBNull Then Return -1
            For i = 0 To fList.Count - 1
                If KeysEqual(GetKeyValue(i), keyValue) Then Return i
            Next
            Return -1
        End Function

        Friend Shared Function KeysEqual(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull OrElse b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            If TypeOf a Is String OrElse TypeOf b Is String Then Return String.Equals(Convert.ToString(a).TrimEnd(), Convert.ToString(b).TrimEnd())
            Try
                Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Catch ex As Exception
                Return String.Equals(Convert.ToString(a), Convert.ToString(b))
            End Try
        End Function

        ''' <summary>The data source row (DataRowView for tables) whose key is keyValue, Nothing when none.</summary>
        Public Function GetDataSourceRowByKeyValue(ByVal keyValue As Object) As Object
            Dim i = GetRowIndexByKeyValue(keyValue)
            If i < 0 Then Return Nothing
            Return fList(i)
        End Function

        Public Function GetDataSourceValue(ByVal fieldName As String, ByVal rowIndex As Integer) As Object
            If fList Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= fList.Count Then Return Nothing
            Return GetRowField(fList(rowIndex), fieldName)
        End Function

        ''' <summary>One column per field of the data source.</summary>
        Public Sub PopulateColumns()
            Columns.Clear()
            If fList Is Nothing Then Return
            Dim props As PropertyDescriptorCollection
            If TypeOf fList Is ITypedList Then
                props = DirectCast(fList, ITypedList).GetItemProperties(Nothing)
            ElseIf fList.Count > 0 Then
                props = TypeDescriptor.GetProperties(fList(0))
            Else
                Return
            End If
            For Each pd As PropertyDescriptor In props
                Columns.Add(New LookUpColumnInfo(pd.Name, pd.DisplayName))
            Next
            OnPropertiesChanged()
        End Sub

        Public Overrides Function GetDisplayText(ByVal editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return NullText
            Dim i = GetRowIndexByKeyValue(editValue)
            If i < 0 Then Return NullText
            Dim v = GetDisplayValue(i)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Public Overrides Function GetEditText(ByVal editValue As Object) As String
            Return GetDisplayText(editValue)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' lets go of the data source's change notices
            If disposing AndAlso TypeOf fList Is IBindingList Then RemoveHandler DirectCast(fList, IBindingList).ListChanged, AddressOf SourceListChanged
            fList = Nothing
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim l = TryCast(item, RepositoryItemLookUpEdit)
            If l IsNot Nothing Then
                fValueMember = l.fValueMember : fDisplayMember = l.fDisplayMember
                Columns.Clear()
                For Each c In l.Columns : Columns.Add(c) : Next
                ShowHeader = l.ShowHeader : ShowFooter = l.ShowFooter : ShowLines = l.ShowLines
                DataSource = l.DataSource
            End If
            MyBase.Assign(item)
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private fCaption As String = ""
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property NullStyle As StyleIndeterminate = StyleIndeterminate.Grayed

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(ByVal value As String)
                fCaption = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The check state a value stands for (ValueChecked / ValueUnchecked / other).</summary>
        Public Function ValueToCheckState(ByVal value As Object) As CheckState
            ' There is no ValueGrayed here, unlike DevExpress's RepositoryItemCheckEdit. A value
            ' that matches neither ValueChecked nor ValueUnchecked and is not a Boolean counts as
            ' Indeterminate when NullStyle is Grayed, and as Unchecked otherwise. For example, the
            ' string "yes" gives Indeterminate with the default NullStyle.
            If RadioGroupItemCollection.ValuesEqual(value, ValueChecked) Then Return CheckState.Checked
            If RadioGroupItemCollection.ValuesEqual(value, ValueUnchecked) Then Return CheckState.Unchecked
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            If NullStyle = StyleIndeterminate.Grayed Then Return CheckState.Indeterminate
            Return CheckState.Unchecked
        End Function

        Public Function CheckStateToValue(ByVal state As CheckState) As Object
            Select Case state
                Case CheckState.Checked : Return ValueChecked
                Case CheckState.Unchecked : Return ValueUnchecked
            End Select
            Return Nothing
        End Function

        Public Overrides Function GetDisplayText(ByVal editValue As Object) As String
            ' An indeterminate value also reads "Unchecked" here, while DevExpress gives the
            ' grayed state display text of its own.
            Return If(ValueToCheckState(editValue) = CheckState.Checked, "Checked", "Unchecked")
        End Function

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim c = TryCast(item, RepositoryItemCheckEdit)
            If c IsNot Nothing Then
                fCaption = c.fCaption : ValueChecked = c.ValueChecked : ValueUnchecked = c.ValueUnchecked
                NullStyle = c.NullStyle
            End If
            MyBase.Assign(item)
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property Columns As Integer

        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Public Overrides Function GetDisplayText(ByVal editValue As Object) As String
            Dim i = Items.GetItemIndexByValue(editValue)
            If i >= 0 Then Return Items(i).Description
            Return MyBase.GetDisplayText(editValue)
        End Function

        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            Dim r = TryCast(item, RepositoryItemRadioGroup)
            If r IsNot Nothing Then
                Items.Clear()
                For Each x In r.Items : Items.Add(x) : Next
                Columns = r.Columns
            End If
            MyBase.Assign(item)
        End Sub
    End Class

End Namespace
