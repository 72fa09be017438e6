Imports Melralin.Solutions.globals

Public Class XrayAssistTests

    <Fact>
    Public Sub SavedFindingsComeBackWhenTheVisitIsReopened()
        ' Answering runs the click and collects every message box it raises, so an empty list
        ' means the save gave no warning.
        Dim screen As Form = Open("xray", "8101")
        Find(Of RadioButton)(screen, "rbCervLordosis").Checked = True
        Find(Of RadioButton)(screen, "rbCervCurveIncrease").Checked = True
        Find(Of ComboBox)(screen, "cmbCervCurvIntensity").Text = "Moderate"
        Find(Of CheckBox)(screen, "SwCheckBox1").Checked = True
        Find(Of TextBox)(screen, "SwTextBox23").Text = "C5 stable"
        Dim messages As List(Of String) = Answering(Sub() Click(screen, "swButtonSave"))
        Assert.Empty(messages)
        Click(screen, "swButtonClose")
        Assert.False(screen.Visible)

        ' The test expects the lordosis radio to be stored as "Lordosis" and the checked
        ' SwCheckBox1 as "Flexion", while the listing column stays null because no listing choice
        ' was made.
        Dim row As DataRow = Query("select * from phys_exam_xray where visit_id = @p0", 8101).Rows(0)
        Assert.Equal("Lordosis", row("cerv_curv_state"))
        Assert.Equal("Moderate", row("cerv_curv_intensity"))
        Assert.Equal("Flexion", row("cerv_view_flexion"))
        Assert.Equal(DBNull.Value, row("cerv_list_state"))

        ' Reopening the same visit must load the saved row back into each control, and
        ' SwRadioButton4 stays unchecked to match the null listing.
        screen = Open("xray", "8101")
        Assert.True(Find(Of RadioButton)(screen, "rbCervLordosis").Checked)
        Assert.True(Find(Of RadioButton)(screen, "rbCervCurveIncrease").Checked)
        Assert.Equal("Moderate", Find(Of ComboBox)(screen, "cmbCervCurvIntensity").Text)
        Assert.True(Find(Of CheckBox)(screen, "SwCheckBox1").Checked)
        Assert.Equal("C5 stable", Find(Of TextBox)(screen, "SwTextBox23").Text)
        Assert.False(Find(Of RadioButton)(screen, "SwRadioButton4").Checked)

        ' A second save for a visit that already has a row must replace the stored comment with
        ' the new text.
        Find(Of TextBox)(screen, "SwTextBox23").Text = "C5 fused"
        Answering(Sub() Click(screen, "swButtonSave"))
        Assert.Equal("C5 fused", Scalar("select cerv_comments from phys_exam_xray where visit_id = @p0", 8101))
        screen.Close()
    End Sub

    <Fact>
    Public Sub SaveWarnsOfIncompleteFindingsButStillSaves()
        Dim screen As Form = Open("xray", "8102")
        ' Picking a listing without its intensity, and a scoliosis intensity without a direction
        ' or apex, leaves both findings incomplete.
        Find(Of RadioButton)(screen, "SwRadioButton4").Checked = True
        Find(Of ComboBox)(screen, "cmbCervScolIntensity").Text = "Mild"
        ' All gaps are reported together in a single message, answered with "OK", and it names
        ' only the regions that were touched, so no thoracic entry appears; the row is saved
        ' anyway, with the listing stored as "List Left".
        Dim messages As List(Of String) = Answering(Sub() Click(screen, "swButtonSave"), "OK")
        Assert.Single(messages)
        Assert.Contains("Cervical Listing ['Intensity']", messages(0))
        Assert.Contains("Cervical Scoliosis ['Right Convex' or 'Left Convex']", messages(0))
        Assert.Contains("Cervical Scoliosis ['Apex']", messages(0))
        Assert.DoesNotContain("Thoracic", messages(0))
        Assert.Equal("List Left", Scalar("select cerv_list_state from phys_exam_xray where visit_id = @p0", 8102))
        screen.Close()
    End Sub

    <Fact>
    Public Sub CurveChoicesEnableOrDisableDirectionAndIntensity()
        Dim screen As Form = Open("xray", "8103")
        ' state reports the enabled flags of increase, decrease and intensity for a region prefix,
        ' so "False,False,True" means only the intensity box can be used.
        Dim state = Function(region As String) String.Join(",", {"CurveIncrease", "CurveDecrease"}.Select(Function(n) Find(Of Control)(screen, "rb" & region & n).Enabled).Concat({Find(Of Control)(screen, "cmb" & region & "CurvIntensity").Enabled}))

        Find(Of RadioButton)(screen, "rbCervLordosis").Checked = True
        Assert.Equal("True,True,True", state("Cerv"))
        ' Kyphosis in the cervical region turns off both direction buttons but keeps intensity,
        ' and the military choice turns off all three.
        Find(Of RadioButton)(screen, "rbCervKyphosis").Checked = True
        Assert.Equal("False,False,True", state("Cerv"))
        Find(Of RadioButton)(screen, "rbMilitary").Checked = True
        Assert.Equal("False,False,False", state("Cerv"))

        ' The thoracic and lumbar groups follow the same pattern, except that normal thoracic
        ' kyphosis disables everything, as the military choice does.
        Find(Of RadioButton)(screen, "rbThorKyphosis").Checked = True
        Assert.Equal("True,True,True", state("Thor"))
        Find(Of RadioButton)(screen, "rbNormalKyphosis").Checked = True
        Assert.Equal("False,False,False", state("Thor"))

        Find(Of RadioButton)(screen, "rbLumbCurveLordosis").Checked = True
        Assert.Equal("True,True,True", state("Lumb"))
        Find(Of RadioButton)(screen, "rbLumbCurveKyphosis").Checked = True
        Assert.Equal("False,False,True", state("Lumb"))
        Find(Of RadioButton)(screen, "rbLumbNormalLordosis").Checked = True
        Assert.Equal("False,False,False", state("Lumb"))
        screen.Close()
    End Sub

    <Fact>
    Public Sub EraseNeedsBothConfirmationsThenClearsTheVisitAndShowsFirstPages()
        ' The erase button is visible here because gEraseScreenAllowed is true, and the end of
        ' this test puts it back to true.
        Dim screen As Form = Open("xray", "8104")
        Assert.True(Find(Of Control)(screen, "pbEraseScreen").Visible)
        Find(Of TextBox)(screen, "SwTextBox23").Text = "to erase"
        Answering(Sub() Click(screen, "swButtonSave"))
        ' Every tab is moved off its first page so the test can show that erasing returns each one
        ' to page 0.
        Dim tabs() As TabControl = {"SwTabControl1", "SwTabControl2", "SwTabControl3", "SwTabControl4"}.Select(Function(n) Find(Of TabControl)(screen, n)).ToArray()
        For Each tab As TabControl In tabs
            tab.SelectedIndex = 1
        Next

        ' The first confirmation is answered "Yes" and the second "No", which must leave the saved
        ' row in place.
        Answering(Sub() Click(screen, "pbEraseScreen"), "Yes", "No")
        Assert.Equal(1L, Scalar("select count(*) from phys_exam_xray where visit_id = @p0", 8104))

        ' With both confirmations answered "Yes", two messages appear, the row is deleted, the
        ' comment box is cleared and every tab returns to its first page.
        Dim messages As List(Of String) = Answering(Sub() Click(screen, "pbEraseScreen"), "Yes", "Yes")
        Assert.Equal(2, messages.Count)
        Assert.Equal(0L, Scalar("select count(*) from phys_exam_xray where visit_id = @p0", 8104))
        Assert.Equal("", Find(Of TextBox)(screen, "SwTextBox23").Text)
        Assert.All(tabs, Sub(tab) Assert.Equal(0, tab.SelectedIndex))
        screen.Close()

        ' With the flag off, a screen built through CreateScreen hides the erase button; the flag
        ' is then restored for later tests.
        gEraseScreenAllowed = False
        screen = ExampleHost.Host.CreateScreen({"xray", "8104"})
        screen.Show()
        Assert.False(Find(Of Control)(screen, "pbEraseScreen").Visible)
        screen.Close()
        gEraseScreenAllowed = True
    End Sub

End Class
