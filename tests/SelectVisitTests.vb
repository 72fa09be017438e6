Imports Melralin.Solutions.globals

Public Class SelectVisitTests

    <Fact>
    Public Sub ListsTheCaseVisitsNewestFirstAndHandsBackTheChosenOne()
        ' The third argument of 7104 differs from the one passed to Open, so 7104 must not appear
        ' in the list; 7102 and 7103 share a date, and the expected order still puts 7103 ahead of
        ' 7102.
        AddVisit(7101, 71, 1, #12/1/2026#)
        AddVisit(7102, 71, 1, #12/8/2026#)
        AddVisit(7103, 71, 1, #12/8/2026#)
        AddVisit(7104, 71, 2, #12/9/2026#)
        Dim screen As Form = Open("visits", "71", "1")
        Dim list As ListView = Find(Of ListView)(screen, "lvVisits")
        Assert.Equal({"7103", "7102", "7101"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
        Assert.Equal("Initial Exam", list.Items(0).SubItems(2).Text)

        ' The sentinel -1 shows that clicking select with no row chosen neither sets the chosen
        ' visit nor closes the screen.
        gLastCopyVisitId = -1
        Click(screen, "pbSelect")
        Assert.True(screen.Visible)
        Assert.Equal(-1, gLastCopyVisitId)

        list.Items(1).Selected = True
        Click(screen, "pbSelect")
        Assert.Equal(7102, gLastCopyVisitId)
        Assert.False(screen.Visible)

        ' The screen is opened again because the earlier select hid it, and double-clicking a row
        ' must pick it just as the select button does.
        screen = Open("visits", "71", "1")
        list = Find(Of ListView)(screen, "lvVisits")
        list.Items(2).Selected = True
        Raise(list, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(7101, gLastCopyVisitId)
        Assert.False(screen.Visible)
    End Sub

End Class
