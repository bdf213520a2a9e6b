Imports Xunit

''' <summary>The main menu: every item opens its screen or report, and the item is usable again once it closes.</summary>
Public Class MenuTests

    <Fact>
    Public Sub EveryMenuItemOpensItsWindow_AndIsEnabledAgainWhenItCloses()
        Dim M As JALTETRA.MainMenu = OpenMainWindow()
        Dim Faults As New List(Of String)
        ' Keeps only bar buttons that have a matching "<name>_ItemClick" handler on the main menu
        ' class, public or not, so items with no handler are never clicked.
        Dim Items = M.BarManager1.Items.OfType(Of DevExpress.XtraBars.BarButtonItem)().Where(Function(i) GetType(JALTETRA.MainMenu).GetMethod(i.Name & "_ItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance) IsNot Nothing).ToList()
        ' The lower bound stops the test passing with nothing checked if the name filter ever
        ' matches almost no items.
        Assert.True(Items.Count > 150)
        For Each Item In Items
            Dim Before As Integer = M.MdiChildren.Length
            Try
                AnswerMessages(Sub() Item.PerformClick())
                ' Exactly one new child must appear; any other count is recorded and the item is
                ' skipped.
                If M.MdiChildren.Length <> Before + 1 Then
                    Faults.Add(Item.Name & ": no window")
                    Continue For
                End If
                Dim Child As Form = M.MdiChildren.Last()
                AnswerMessages(Sub() Child.Close())
                If Not Item.Enabled Then Faults.Add(Item.Name & ": still disabled after " & Child.Name & " closed")
            Catch ex As Exception
                Faults.Add(Item.Name & ": " & ex.GetType().Name & " " & ex.Message)
            End Try
        Next
        ' Comparing the joined list with an empty string makes a single failure show every fault,
        ' one per line.
        Assert.Equal("", String.Join(vbLf, Faults))
    End Sub
End Class
