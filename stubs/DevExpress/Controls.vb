' Stand-in for DevExpress.XtraEditors.Controls and DevExpress.XtraEditors.Mask (EditorButton,
' ButtonPredefines, LookUpColumnInfo(+Collection), RadioGroupItem(+Collection), TextEditStyles,
' BorderStyles, StyleIndeterminate, ChangingEventArgs, ButtonPressedEventArgs,
' BaseContainerValidateEditorEventArgs, MaskType, AutoCompleteType, MaskProperties).
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Down = 5
        Ellipsis = 6
        Combo = 7
        Minus = 8
        Plus = 9
        Delete = 11
        Clear = 15
        DropDown = 16
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
    End Enum

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
    End Enum

    Public Enum StyleIndeterminate
        Unchecked = 0
        Inactive = 1
        Grayed = 2
    End Enum

    ''' <summary>A button beside an editor's text (combo arrow, "Browse" glyph ...).</summary>
    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property Image As Image

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' The alignment argument is ignored and not stored, unlike DevExpress, where this
        ''' constructor's alignment sets where the button's image is placed.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment, ByVal image As Image)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled
            Me.Visible = visible : Me.IsLeft = isLeft : Me.Image = image
        End Sub

        ''' <summary>What the button shows: its caption, else a sign for its kind.</summary>
        Public Function DisplayText() As String
            If Not String.IsNullOrEmpty(Caption) Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down : Return "v"
                Case ButtonPredefines.Ellipsis : Return "..."
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus, ButtonPredefines.Delete : Return "-"
                Case ButtonPredefines.Close, ButtonPredefines.Clear : Return "x"
            End Select
            Return "..."
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(ByVal buttons As EditorButton())
            For Each b In buttons : MyBase.Add(b) : Next
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As EditorButton)
            MyBase.InsertItem(index, item) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A column of a lookup's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As DevExpress.Utils.FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As DevExpress.Utils.HorzAlignment

        Public Sub New()
            Me.New("")
        End Sub

        Public Sub New(ByVal fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width
        End Sub

        ''' <summary>
        ''' The sortOrder argument is ignored and this class has no SortOrder property, whereas
        ''' DevExpress's LookUpColumnInfo keeps the sort order given here.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As DevExpress.Utils.FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment, ByVal sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible
            Me.Alignment = alignment
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)
        Public Sub AddRange(ByVal cols As LookUpColumnInfo())
            For Each c In cols : Add(c) : Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As LookUpColumnInfo
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>One choice of a RadioGroup: the value it stands for and the text shown.</summary>
    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True

        Public Sub New()
            Me.New(Nothing, "")
        End Sub

        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value : Me.Description = description
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)
        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(ByVal items As RadioGroupItem())
            For Each i In items : MyBase.Add(i) : Next
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RadioGroupItem)
            MyBase.InsertItem(index, item) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As RadioGroupItem)
            MyBase.SetItem(index, item) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Public Function GetItemIndexByValue(ByVal value As Object) As Integer
            For i = 0 To Count - 1
                If ValuesEqual(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function

        Friend Shared Function ValuesEqual(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function
    End Class

    ''' <summary>EditValueChanging data: the value coming, and Cancel to refuse it.</summary>
    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Property NewValue As Object

        Public Sub New(ByVal newValue As Object)
            Me.NewValue = newValue
        End Sub
    End Class

    Public Delegate Sub ChangingEventHandler(ByVal sender As Object, ByVal e As ChangingEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    ''' <summary>ValidatingEditor data: the value typed; set Valid = False and ErrorText to refuse it.</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""

        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Delegate Sub BaseContainerValidateEditorEventHandler(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
    End Enum

    ''' <summary>An editor's input mask: the kind (MaskType) and the mask itself (EditMask).</summary>
    Public Class MaskProperties
        Private fType As MaskType = MaskType.None
        Private fMask As String = ""
        Public Property ShowPlaceHolders As Boolean = True
        Public Property AutoComplete As AutoCompleteType = AutoCompleteType.Default
        Public Event Changed As EventHandler

        Public Property MaskType As MaskType
            Get
                Return fType
            End Get
            Set(ByVal value As MaskType)
                fType = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditMask As String
            Get
                Return fMask
            End Get
            Set(ByVal value As String)
                fMask = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub Assign(ByVal source As MaskProperties)
            If source Is Nothing Then Return
            fType = source.fType : fMask = source.fMask : ShowPlaceHolders = source.ShowPlaceHolders
            AutoComplete = source.AutoComplete
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>True when the mask turns the text into a number.</summary>
        Public ReadOnly Property IsNumeric As Boolean
            Get
                Return fType = MaskType.Numeric
            End Get
        End Property

        ''' <summary>The .NET format string of a numeric mask ("n3", "d", "f3" ...), Nothing when not numeric.</summary>
        Public Function NumericFormat() As String
            If fType <> MaskType.Numeric Then Return Nothing
            If String.IsNullOrEmpty(fMask) Then Return "G"
            Return fMask
        End Function

        ''' <summary>True when the text fits the mask (empty text always fits).</summary>
        Public Function IsMatch(ByVal text As String) As Boolean
            If String.IsNullOrEmpty(text) Then Return True
            Select Case fType
                ' Regular masks are matched here as .NET regular expressions, the same as RegEx
                ' ones, though DevExpress gives Regular masks a simplified syntax of its own; a
                ' pattern that fails to parse lets any text through.
                Case MaskType.RegEx, MaskType.Regular
                    If String.IsNullOrEmpty(fMask) Then Return True
                    Try
                        Return System.Text.RegularExpressions.Regex.IsMatch(text, "^(?:" & fMask & ")$")
                    Catch ex As ArgumentException
                        Return True
                    End Try
                Case MaskType.Numeric
                    Dim d As Decimal
                    ' Any number the current culture can parse fits, whatever the mask says about
                    ' digits or decimal places, while a DevExpress numeric mask also limits those.
                    Return Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d)
                Case MaskType.DateTime, MaskType.DateTimeAdvancingCaret
                    Dim dt As DateTime
                    If Not String.IsNullOrEmpty(fMask) AndAlso DateTime.TryParseExact(text, fMask, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, dt) Then Return True
                    Return DateTime.TryParse(text, dt)
            End Select
            Return True
        End Function
    End Class

End Namespace
