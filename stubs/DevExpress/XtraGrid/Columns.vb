' Stand-in for DevExpress.XtraGrid.Columns (GridColumn, GridColumnCollection, OptionsColumn,
' GridColumnSummaryItem, GridColumnSortInfo) and DevExpress.XtraGrid (GridSummaryItem,
' GridGroupSummaryItem, StyleFormatCondition, FormatConditionEnum, ColumnSortMode): the column
' settings a GridView shows; summary values are computed from the view's rows when read.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Columns, summaries and format conditions reach their owning GridView through Friend View
    ''' fields that their collections set. A column's setters call back into that view:
    ''' ColumnsChanged when the field, visibility, index or editor kind changes, and Invalidate for
    ''' changes that only need a repaint. A summary item reads its rows from its own view or its
    ''' column's view when SummaryValue is read. DevExpress's ColumnSortMode also has DisplayText
    ''' and Custom, which this stub lacks.
    ''' </summary>
    Public Enum ColumnSortMode
        [Default] = 0
        Value = 1
    End Enum

    ''' <summary>
    ''' DevExpress also has NotBetween = 4; here it is unnamed, though a 4 cast to this enum reaches
    ''' Case Else in Matches and counts as outside Value1 to Value2.
    ''' </summary>
    Public Enum FormatConditionEnum
        None = 0
        Equal = 1
        NotEqual = 2
        Between = 3
        Less = 5
        Greater = 6
        GreaterOrEqual = 7
        LessOrEqual = 8
        Expression = 9
    End Enum

    ''' <summary>A total (footer) or group summary: type, field, format; SummaryValue is computed from the rows.</summary>
    Public Class GridSummaryItem
        Private fField As String = ""
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Friend Column As GridColumn
        Friend View As GridView

        Public Sub New()
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType : fField = If(fieldName, "") : Me.DisplayFormat = If(displayFormat, "")
        End Sub

        ''' <summary>The field summed; a column's summary defaults to the column's field.</summary>
        Public Property FieldName As String
            Get
                If fField = "" AndAlso Column IsNot Nothing Then Return Column.FieldName
                Return fField
            End Get
            Set(ByVal value As String)
                fField = If(value, "")
            End Set
        End Property

        ''' <summary>The summary over all rows of the view (Nothing when the type is None or there is no view).</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim v = If(View, If(Column IsNot Nothing, Column.View, Nothing))
                If v Is Nothing OrElse SummaryType = SummaryItemType.None Then Return Nothing
                Return v.CalcSummary(Me, v.AllRowHandles())
            End Get
        End Property

        ''' <summary>The value as shown in a footer: DisplayFormat applied.</summary>
        Public Function GetDisplayText(ByVal value As Object) As String
            If SummaryType = SummaryItemType.None Then Return ""
            If String.IsNullOrEmpty(DisplayFormat) Then Return If(value Is Nothing, "", Convert.ToString(value))
            Try
                Return String.Format(DisplayFormat, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    ''' <summary>A summary computed per group of rows (groups from the view's first GroupCount sort columns).</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Property ShowInGroupColumnFooter As GridColumn

        Public Sub New()
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInGroupColumnFooter As GridColumn, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInGroupColumnFooter As GridColumn, ByVal displayFormat As String, ByVal tag As Object)
            Me.New(summaryType, fieldName, showInGroupColumnFooter, displayFormat)
            Me.Tag = tag
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits List(Of GridSummaryItem)
        Friend View As GridView

        Public Overloads Sub AddRange(ByVal items As GridSummaryItem())
            For Each i In items : i.View = View : Add(i) : Next
        End Sub

        ''' <summary>The item whose Tag or FieldName is key (Nothing when none).</summary>
        Default Public Overloads ReadOnly Property Item(ByVal key As String) As GridSummaryItem
            Get
                Return Find(Function(i) String.Equals(Convert.ToString(i.Tag), key) OrElse String.Equals(i.FieldName, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>Colours a cell (or its whole row) when a column's value meets the condition.</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum = FormatConditionEnum.None
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Enabled As Boolean = True
        Public Property Tag As Object

        ''' <summary>True when value meets Condition against Value1 (and Value2 for ranges).</summary>
        Public Function Matches(ByVal value As Object) As Boolean
            ' DevExpress evaluates the condition's Expression text for Expression; this stub has
            ' no Expression property and returns False, so such a condition never matches.
            If Not Enabled OrElse Condition = FormatConditionEnum.None OrElse Condition = FormatConditionEnum.Expression Then Return False
            Dim c1 = Compare(value, Value1)
            Select Case Condition
                Case FormatConditionEnum.Equal : Return c1 = 0
                Case FormatConditionEnum.NotEqual : Return c1 <> 0
                Case FormatConditionEnum.Less : Return c1 < 0 AndAlso c1 <> Integer.MinValue
                Case FormatConditionEnum.Greater : Return c1 > 0 AndAlso c1 <> Integer.MaxValue
                Case FormatConditionEnum.LessOrEqual : Return c1 <= 0 AndAlso c1 <> Integer.MinValue
                Case FormatConditionEnum.GreaterOrEqual : Return c1 >= 0 AndAlso c1 <> Integer.MaxValue
                Case Else
                    Dim inside = c1 >= 0 AndAlso c1 <> Integer.MaxValue AndAlso Compare(value, Value2) <= 0
                    Return If(Condition = FormatConditionEnum.Between, inside, Not inside)
            End Select
        End Function

        ''' <summary>Compares as numbers when both are numbers, else as text; a null is unequal to all.</summary>
        Friend Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer
            Dim an = a Is Nothing OrElse TypeOf a Is DBNull, bn = b Is Nothing OrElse TypeOf b Is DBNull
            If an AndAlso bn Then Return 0
            If an OrElse bn Then Return Integer.MaxValue
            Dim da, db As Decimal
            If Decimal.TryParse(Convert.ToString(a), da) AndAlso Decimal.TryParse(Convert.ToString(b), db) Then Return da.CompareTo(db)
            If TypeOf a Is DateTime AndAlso TypeOf b Is DateTime Then Return CDate(a).CompareTo(CDate(b))
            Return String.Compare(Convert.ToString(a).TrimEnd(), Convert.ToString(b).TrimEnd(), StringComparison.CurrentCulture)
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits List(Of StyleFormatCondition)
        Friend View As GridView

        Public Overloads Sub AddRange(ByVal items As StyleFormatCondition())
            MyBase.AddRange(items)
            If View IsNot Nothing Then View.Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Private fEdit As Boolean = True, fFocus As Boolean = True
        Friend Column As GridColumn
        Public Property [ReadOnly] As Boolean
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default

        Public Property AllowEdit As Boolean
            Get
                Return fEdit
            End Get
            Set(ByVal value As Boolean)
                fEdit = value : If Column IsNot Nothing Then Column.Refresh()
            End Set
        End Property

        ''' <summary>False: the cell is passed over when focusing (and so cannot be edited).</summary>
        Public Property AllowFocus As Boolean
            Get
                Return fFocus
            End Get
            Set(ByVal value As Boolean)
                fFocus = value : If Column IsNot Nothing Then Column.Refresh()
            End Set
        End Property
    End Class

    ''' <summary>A grid column: which field, its caption, place, width, format, editor and footer summary.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridColumn
        Inherits Component
        Private fCaption As String = "", fField As String = "", fVisible As Boolean, fIndex As Integer = -1, fWidth As Integer = 75
        Private fEdit As RepositoryItem
        Friend View As GridView
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property SortMode As ColumnSortMode = ColumnSortMode.Default
        Public Property SortOrder As ColumnSortOrder = ColumnSortOrder.None
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property SummaryItem As New GridColumnSummaryItem

        Public Sub New()
            OptionsColumn.Column = Me : SummaryItem.Column = Me
            AddHandler AppearanceCell.Changed, Sub() Refresh()
        End Sub

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(ByVal value As String)
                fCaption = If(value, "") : If View IsNot Nothing Then View.ColumnCaptionChanged(Me)
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return fField
            End Get
            Set(ByVal value As String)
                fField = If(value, "") : Layout()
            End Set
        End Property

        ''' <summary>Shown or not; showing a hidden column puts it after the others.</summary>
        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(ByVal value As Boolean)
                If value = fVisible Then Return
                fVisible = value
                If value AndAlso fIndex < 0 Then fIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c.fVisible).Count)
                If Not value Then fIndex = -1
                Layout()
            End Set
        End Property

        ''' <summary>Position among the shown columns; a negative index hides the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return fIndex
            End Get
            Set(ByVal value As Integer)
                fIndex = value : fVisible = value >= 0 : Layout()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return fWidth
            End Get
            Set(ByVal value As Integer)
                fWidth = value : If View IsNot Nothing Then View.ColumnWidthChanged(Me)
            End Set
        End Property

        ''' <summary>The editor settings used to show and edit the cells (lookup, check box, formatted text).</summary>
        Public Property ColumnEdit As RepositoryItem
            Get
                Return fEdit
            End Get
            Set(ByVal value As RepositoryItem)
                Dim kindChanged = EditKind(fEdit) <> EditKind(value)
                fEdit = value
                If kindChanged Then Layout() Else Refresh()
            End Set
        End Property

        Friend Shared Function EditKind(ByVal ri As RepositoryItem) As Integer
            If TypeOf ri Is RepositoryItemCheckEdit Then Return 1
            If TypeOf ri Is RepositoryItemLookUpEdit Then Return 2
            Return 0
        End Function

        Private Sub Layout()
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub

        Friend Sub Refresh()
            If View IsNot Nothing Then View.Invalidate()
        End Sub

        Public Overrides Function ToString() As String
            Return If(fCaption <> "", fCaption, fField)
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    ''' <summary>The columns of a view: Item by field name or index, ColumnByName by the column's Name.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Friend View As GridView

        ''' <summary>The column bound to fieldName, else the column named so.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return If(ColumnByFieldName(fieldName), ColumnByName(fieldName))
            End Get
        End Property

        Public Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(ByVal name As String) As GridColumn
            For Each c In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each c In columns : Add(c) : Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = View
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me : c.View = Nothing : Next
            MyBase.ClearItems()
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder = ColumnSortOrder.Ascending

        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
    End Class

    ''' <summary>Sort columns in order; the first GroupCount of them are also the grouping columns.</summary>
    Public Class GridColumnSortInfoCollection
        Inherits List(Of GridColumnSortInfo)
        Friend View As GridView

        Public Overloads Sub AddRange(ByVal items As GridColumnSortInfo())
            MyBase.AddRange(items)
            If View IsNot Nothing Then View.ApplySort()
        End Sub
    End Class

End Namespace
