' Stand-in for DevExpress.Data (SummaryItemType, ColumnSortOrder, CustomSummaryProcess,
' CustomSummaryEventArgs): the enums and event data the grid's summaries use.
Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum CustomSummaryProcess
        Start = 0
        Calculate = 1
        Finalize = 2
    End Enum

    ''' <summary>Passed to CustomSummaryCalculate: once with Start, once per row with Calculate, once with Finalize.</summary>
    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property Item As Object
        Public Property FieldValue As Object
        Public Property TotalValue As Object
        Public Property RowHandle As Integer
        Public Property Row As Object

        Public Sub New()
            Me.New(CustomSummaryProcess.Start, Nothing, Nothing, Nothing, 0)
        End Sub

        Public Sub New(ByVal process As CustomSummaryProcess, ByVal item As Object, ByVal fieldValue As Object, ByVal totalValue As Object, ByVal rowHandle As Integer)
            SummaryProcess = process : Me.Item = item : Me.FieldValue = fieldValue : Me.TotalValue = totalValue : Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Delegate Sub CustomSummaryEventHandler(ByVal sender As Object, ByVal e As CustomSummaryEventArgs)

End Namespace
