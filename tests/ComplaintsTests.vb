Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.ImageMap.Controls
Imports UIComponents

Public Class ComplaintsTests

    ''' <summary>
    ''' Pixel on ImageMap1 that these tests treat as Chest: clicking it labels the detail tab
    ''' "Chest", and the saved complaint gets image_areas_id 3.
    ''' </summary>
    Private Shared ReadOnly Chest As New Point(230, 195)
    ''' <summary>
    ''' Pixel inside the Head area, which is image_areas_id 1 here; the first test also samples it
    ''' from a rendering of the map to check the fill colour.
    ''' </summary>
    Private Shared ReadOnly Head As New Point(232, 60)

    ''' <summary>
    ''' Each call inserts a new visits row with case 1 before opening. Tests that insert their own
    ''' visits therefore open them with Open directly, or pass OpenVisit a different visit id.
    ''' </summary>
    Private Shared Function OpenVisit(ByVal patientId As Integer, ByVal visitId As Integer) As Form
        AddVisit(visitId, patientId, 1, #12/10/2026#)
        Return Open("complaints", patientId.ToString(), "1", visitId.ToString())
    End Function

    ''' <summary>
    ''' Goes through ClickAt, which raises MouseDown, Click, MouseClick and MouseUp at the point, so
    ''' the map reacts as it would to a left click.
    ''' </summary>
    Private Shared Sub ClickArea(ByVal screen As Form, ByVal at As Point)
        ClickAt(Find(Of ImageMap)(screen, "ImageMap1"), at.X, at.Y)
    End Sub

    ''' <summary>
    ''' The row top is the sum of the heights of the rows above it, counted from row 0 so header
    ''' rows are included. This only lands on the right row while the grid is not scrolled.
    ''' </summary>
    Private Shared Sub ClickOther(ByVal screen As Form, ByVal areaId As Integer)
        Dim grid As C1FlexGrid = Find(Of C1FlexGrid)(screen, "fgOtherComplaints")
        Dim y As Integer = 0
        For r As Integer = 0 To grid.Rows.Count - 1
            ' The colon puts both the click and the Return inside the single-line If, so the loop
            ' stops at the first matching row.
            If CStr(grid(r, 0)) = areaId.ToString() Then ClickAt(grid, 5, y + 5) : Return
            y += grid.Rows(r).Height
        Next
        ' Reached when no row carries the id, so a missing area fails the test instead of clicking
        ' the wrong row.
        Throw New ArgumentException("no other complaint " & areaId)
    End Sub

    ''' <summary>
    ''' Each complaint of the visit is a visible column of fgComplaints in sequence order, so the
    ''' joined captions, such as "1. Head|2. Arthritis", check both the areas and their order.
    ''' </summary>
    Private Shared Function Captions(ByVal screen As Form) As String
        Dim grid As C1FlexGrid = Find(Of C1FlexGrid)(screen, "fgComplaints")
        Return String.Join("|", grid.Cols.Cast(Of Column).Where(Function(c) c.Visible).Select(Function(c) c.Caption))
    End Function

    ''' <summary>
    ''' TabPage2 holds the detail editor; any other tab means the screen is back on the complaint
    ''' list.
    ''' </summary>
    Private Shared Function OnDetailTab(ByVal screen As Form) As Boolean
        Return Find(Of TabControl)(screen, "SwTabControl1").SelectedTab.Name = "TabPage2"
    End Function

    <Fact>
    Public Sub OpensTheVisitWithItsComplaintsAreasAndLegend()
        ' Two complaints are on this visit: Head at sequence 1 and area 1001 (Arthritis) at
        ' sequence 2. Chest is on visit 10199, so it must neither get a column nor colour the map.
        AddComplaint(101, 10101, 1, 1, "Severe")
        AddComplaint(101, 10101, 1001, 2, "Mild")
        AddComplaint(101, 10199, 3, 1, "Mild")
        Dim screen As Form = OpenVisit(101, 10101)
        Assert.Equal("1. Head|2. Arthritis", Captions(screen))
        ' Row 1, column 0 of a complaint column holds its summary text, which includes the
        ' severity.
        Assert.Contains("Severity: Severe", CStr(Find(Of C1FlexGrid)(screen, "fgComplaints")(1, 0)))

        Dim others As C1FlexGrid = Find(Of C1FlexGrid)(screen, "fgOtherComplaints")
        ' Reads column 0 of every non-fixed row as text, so the ids can be checked in display
        ' order.
        Dim otherIds = Enumerable.Range(others.Rows.Fixed, others.Rows.Count - others.Rows.Fixed).Select(Function(r) CStr(others(r, 0))).ToList()
        Assert.Equal({"1000", "1001", "1002"}, otherIds.Take(3))
        Assert.All(otherIds.Skip(3), Sub(id) Assert.True(CInt(id) <= 0))
        ' Area 1001 has a complaint on this visit, so its column 1 cell is painted gCheckedColor1.
        Assert.Equal(gCheckedColor1, others.GetCellRange(others.Rows.Fixed + otherIds.IndexOf("1001"), 1).StyleNew.BackColor)
        Dim legend As C1FlexGrid = Find(Of C1FlexGrid)(screen, "fgLegend")
        Assert.Equal(4, legend.Rows.Count - legend.Rows.Fixed)

        Dim map As ImageMap = Find(Of ImageMap)(screen, "ImageMap1")
        ' Pixels are compared with ToArgb because Color equality also compares names, and named
        ' White would not equal the same ARGB read from a bitmap. The Severe complaint fills Head
        ' with gCheckedColor3, while Chest stays white.
        Using picture As New Bitmap(map.Width, map.Height)
            map.DrawToBitmap(picture, New Rectangle(Point.Empty, map.Size))
            Assert.Equal(gCheckedColor3.ToArgb(), picture.GetPixel(Head.X, Head.Y).ToArgb())
            Assert.Equal(Color.White.ToArgb(), picture.GetPixel(Chest.X, Chest.Y).ToArgb())
        End Using
        screen.Close()
    End Sub

    <Fact>
    Public Sub ClickingABodyAreaAddsAComplaintWithItsOptions()
        ' Fresh patient and visit, so clicking Chest starts a new complaint with the screen's
        ' defaults.
        Dim screen As Form = OpenVisit(102, 10201)
        ClickArea(screen, Chest)
        Assert.True(OnDetailTab(screen))
        Assert.Equal("Chest", Find(Of Label)(screen, "lblAreaClicked").Text)
        Assert.True(Find(Of RadioButton)(screen, "rbLocCenter").Checked)
        Assert.Equal("Anterior", Find(Of ComboBox)(screen, "cmbBodySide").Text)
        Dim sharp As CheckBox = Find(Of CheckBox)(screen, "cbQua1")
        Assert.Equal("Sharp", sharp.Text)
        ' Chest offers a fourth quality box but not a fifth, so the quality boxes shown depend on
        ' the area.
        Assert.True(Find(Of CheckBox)(screen, "cbQua4").Visible)
        Assert.False(Find(Of CheckBox)(screen, "cbQua5").Visible)
        Assert.Equal("Quality", Find(Of XPPanel)(screen, "XpQuality").Caption)

        ' The Quality caption lists checked boxes in box order, so Sharp (cbQua1) precedes Aching
        ' (cbQua3).
        sharp.Checked = True
        Find(Of CheckBox)(screen, "cbQua3").Checked = True
        Assert.Equal("Quality: Sharp, Aching", Find(Of XPPanel)(screen, "XpQuality").Caption)
        Find(Of RadioButton)(screen, "rbSevModerate").Checked = True
        Find(Of TextBox)(screen, "txtOverallComments").Text = "since Monday"
        ' Saving writes the complaint, its option rows and an audit entry, then returns to the
        ' list.
        Click(screen, "pbSave")

        Dim row As DataRow = Query("select * from patient_complaints where patient_id = @p0", 102).Rows(0)
        Assert.Equal(3, row("image_areas_id"))
        Assert.Equal(1, row("sequence_no"))
        Assert.Equal("Moderate", row("severity"))
        Assert.Equal("Center", row("location"))
        Assert.Equal("Anterior", row("body_side"))
        Assert.Equal("since Monday", row("overall_comments"))
        ' Sorted by option_type_id: 41 is Sharp and 43 is Aching, both with option_id 34.
        ' AddComplaint seeds rows by the same rule: 3 * 10 + 41 \ 10 = 34.
        Dim details = Query("select option_id, option_type_id from patient_complaints_detail where complaint_id = @p0 order by 2", row("complaint_id"))
        Assert.Equal({"34:41", "34:43"}, details.Rows.Cast(Of DataRow).Select(Function(d) d(0) & ":" & d(1)).ToArray())
        Assert.Equal("Add Complaint", Scalar("select action from audit_log where patient_id = @p0", 102))

        Assert.False(OnDetailTab(screen))
        Assert.Equal("1. Chest", Captions(screen))
        Assert.Contains("Quality: Sharp, Aching", CStr(Find(Of C1FlexGrid)(screen, "fgComplaints")(1, 0)))
        screen.Close()
    End Sub

    <Fact>
    Public Sub OtherComplaintsTakeTheirPainTypeFromTheIdParity()
        ' Other complaints take Symptom for an even area id such as 1002, and Condition for an odd
        ' one such as 1001.
        Dim screen As Form = OpenVisit(103, 10301)
        ClickOther(screen, 1002)
        Assert.Equal("Symptom", Find(Of ComboBox)(screen, "cmbPainType").Text)
        ' Yes discards the unsaved Symptom complaint, so the next click starts afresh.
        Answering(Sub() Click(screen, "swButtonClose"), "Yes")
        ClickOther(screen, 1001)
        Assert.True(OnDetailTab(screen))
        Assert.Equal("Arthritis", Find(Of Label)(screen, "lblAreaClicked").Text)
        Assert.Equal("Condition", Find(Of ComboBox)(screen, "cmbPainType").Text)
        Click(screen, "pbSave")
        Assert.Equal("1001 Condition", String.Join(" ", Query("select image_areas_id, pain_type from patient_complaints where patient_id = @p0", 103).Rows(0).ItemArray))
        Assert.Equal("1. Arthritis", Captions(screen))
        screen.Close()
    End Sub

    <Fact>
    Public Sub TypedConditionBecomesANewAreaBelowTheLowestIdAndEmptyTextDoesNothing()
        Dim screen As Form = OpenVisit(104, 10401)
        ' Counted before the click, to show that empty text inserts no area.
        Dim areas As Long = CLng(Scalar("select count(*) from image_areas"))
        ' txtOtherConditions is still empty here, so the click must add nothing and leave the
        ' screen on the list.
        Click(screen, "pbAddOtherConditions")
        Assert.Equal(areas, CLng(Scalar("select count(*) from image_areas")))
        Assert.False(OnDetailTab(screen))

        ' The typed condition gets one below the lowest id of image 1; for example, a minimum of
        ' 1000 gives 999.
        Dim expectedId As Integer = CInt(Scalar("select min(image_areas_id) from image_areas where image_id = 1")) - 1
        Find(Of TextBox)(screen, "txtOtherConditions").Text = "Jaw's clicking"
        Click(screen, "pbAddOtherConditions")
        Assert.Equal("Jaw's clicking", Scalar("select description from image_areas where image_areas_id = @p0", expectedId))
        Assert.True(OnDetailTab(screen))
        Assert.Equal("Jaw's clicking", Find(Of Label)(screen, "lblAreaClicked").Text)
        ' VB's Mod keeps the dividend's sign, so -3 Mod 2 is -1 and counts as odd (Condition),
        ' while -4 Mod 2 is 0 (Symptom).
        Assert.Equal(If(expectedId Mod 2 = 0, "Symptom", "Condition"), Find(Of ComboBox)(screen, "cmbPainType").Text)
        Assert.Equal("Stiffness", Find(Of CheckBox)(screen, "cbSpe1").Text)
        Click(screen, "pbSave")
        Assert.Equal(expectedId, Scalar("select image_areas_id from patient_complaints where patient_id = @p0", 104))
        screen.Close()
    End Sub

    <Fact>
    Public Sub EditBringsTheSavedValuesBackAndSaveUpdatesThem()
        ' Option types 42 and 61 should tick cbQua2 and cbTim1. The stored comments are "Mild 3":
        ' severity plus area id.
        Dim complaintId As Integer = AddComplaint(105, 10501, 3, 1, "Mild", 42, 61)
        Dim screen As Form = OpenVisit(105, 10501)
        ' Column 0 makes the first complaint the one pbEdit opens.
        Find(Of C1FlexGrid)(screen, "fgComplaints").Col = 0
        Click(screen, "pbEdit")
        Assert.True(OnDetailTab(screen))
        Assert.True(Find(Of RadioButton)(screen, "rbSevMild").Checked)
        Assert.True(Find(Of CheckBox)(screen, "cbQua2").Checked)
        Assert.False(Find(Of CheckBox)(screen, "cbQua1").Checked)
        Assert.True(Find(Of CheckBox)(screen, "cbTim1").Checked)
        Assert.Equal("Mild 3", Find(Of TextBox)(screen, "txtOverallComments").Text)

        Find(Of RadioButton)(screen, "rbSevSevere").Checked = True
        ' Unticking cbTim1 must delete its detail row, leaving only option type 42.
        Find(Of CheckBox)(screen, "cbTim1").Checked = False
        Click(screen, "pbSave")
        Assert.Equal("Severe", Scalar("select severity from patient_complaints where complaint_id = @p0", complaintId))
        ' Still one complaint, so Save updated the existing row rather than inserting another.
        Assert.Equal(1L, Scalar("select count(*) from patient_complaints where patient_id = @p0", 105))
        Assert.Equal(42, Scalar("select option_type_id from patient_complaints_detail where complaint_id = @p0", complaintId))
        Assert.Equal(1L, Scalar("select count(*) from patient_complaints_detail where complaint_id = @p0", complaintId))

        ' Clicking an area that already has a complaint on this visit reopens it with the saved
        ' values.
        ClickArea(screen, Chest)
        Assert.True(OnDetailTab(screen))
        Assert.True(Find(Of RadioButton)(screen, "rbSevSevere").Checked)
        screen.Close()
    End Sub

    <Fact>
    Public Sub RemoveAsksTwiceThenDeletesAndClosesUpTheSequence()
        AddComplaint(106, 10601, 1, 1, "Mild")
        ' The middle complaint, Chest at sequence 2, is removed below. Area 8, after it, shows as
        ' Right Knee.
        Dim removed As Integer = AddComplaint(106, 10601, 3, 2, "Mild", 41)
        AddComplaint(106, 10601, 8, 3, "Mild")
        Dim screen As Form = OpenVisit(106, 10601)
        Find(Of C1FlexGrid)(screen, "fgComplaints").Col = 1
        ' Remove asks two questions, and declining the second leaves all three complaints.
        Answering(Sub() Click(screen, "pbRemove"), "Yes", "No")
        Assert.Equal(3L, Scalar("select count(*) from patient_complaints where patient_id = @p0", 106))

        ' The second message names "2. Chest". After two Yes answers, Right Knee moves from
        ' sequence 3 to 2, keeping the numbers contiguous.
        Dim messages As List(Of String) = Answering(Sub() Click(screen, "pbRemove"), "Yes", "Yes")
        Assert.Contains("2. Chest", messages(1))
        Assert.Equal("1:1 8:2", String.Join(" ", Query("select image_areas_id, sequence_no from patient_complaints where patient_id = @p0 order by 2", 106).Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1))))
        Assert.Equal(0L, Scalar("select count(*) from patient_complaints_detail where complaint_id = @p0", removed))
        Assert.Equal("Remove Complaint", Scalar("select action from audit_log where patient_id = @p0", 106))
        Assert.Equal("1. Head|2. Right Knee", Captions(screen))
        screen.Close()
    End Sub

    <Fact>
    Public Sub UpAndDownSwapTheSequenceWithTheNeighbour()
        AddComplaint(107, 10701, 1, 1, "Mild")
        AddComplaint(107, 10701, 3, 2, "Mild")
        Dim screen As Form = OpenVisit(107, 10701)
        Dim grid As C1FlexGrid = Find(Of C1FlexGrid)(screen, "fgComplaints")
        ' Column 1 is Chest, so btnUp swaps it with Head.
        grid.Col = 1
        Click(screen, "btnUp")
        Assert.Equal("1. Chest|2. Head", Captions(screen))
        Assert.Equal(1, Scalar("select sequence_no from patient_complaints where patient_id = @p0 and image_areas_id = 3", 107))
        ' The selection follows the moved complaint to column 0.
        Assert.Equal(0, grid.Col)
        ' The first column has no upper neighbour, so nothing changes.
        Click(screen, "btnUp")
        Assert.Equal("1. Chest|2. Head", Captions(screen))
        Click(screen, "btnDown")
        Assert.Equal("1. Head|2. Chest", Captions(screen))
        Assert.Equal(2, Scalar("select sequence_no from patient_complaints where patient_id = @p0 and image_areas_id = 3", 107))
        screen.Close()
    End Sub

    <Fact>
    Public Sub CopyDetailsTakesTheSameAreaFromTheChosenVisit()
        AddVisit(10801, 108, 1, #11/1/2026#)
        AddVisit(10802, 108, 1, #11/2/2026#)
        AddComplaint(108, 10801, 3, 1, "Moderate", 43, 22)
        AddComplaint(108, 10802, 1, 1, "Mild")
        Dim screen As Form = OpenVisit(108, 10803)
        ClickArea(screen, Chest)
        ' Handler for the visit picker: it selects the row whose text is the visit id and presses
        ' pbSelect. Answering hands each dialog that is not a message box to such an action.
        Dim choose = Function(visitId As Integer) New Action(Of Form)(
            Sub(dialog)
                Dim list As ListView = Find(Of ListView)(dialog, "lvVisits")
                list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = visitId.ToString()).Selected = True
                Click(dialog, "pbSelect")
            End Sub)

        ' Ticked first, to show that a refused copy leaves the form untouched.
        Find(Of CheckBox)(screen, "cbPal1").Checked = True
        ' Visit 10802 only has Head, so the copy is refused with a message.
        Dim messages As List(Of String) = Answering(Sub() Click(screen, "btnCopyDetails"), choose(10802), "OK")
        Assert.Equal({"The visit selected does not contain this area of complaint."}, messages)
        Assert.True(Find(Of CheckBox)(screen, "cbPal1").Checked)

        ' Visit 10801 has Chest with Moderate, option types 43 (cbQua3) and 22 (cbPal2), and
        ' comments "Moderate 3", all of which are copied.
        Answering(Sub() Click(screen, "btnCopyDetails"), choose(10801))
        Assert.True(Find(Of RadioButton)(screen, "rbSevModerate").Checked)
        Assert.True(Find(Of CheckBox)(screen, "cbQua3").Checked)
        Assert.True(Find(Of CheckBox)(screen, "cbPal2").Checked)
        Assert.Equal("Moderate 3", Find(Of TextBox)(screen, "txtOverallComments").Text)
        Click(screen, "pbSave")
        Assert.Equal("Moderate", Scalar("select severity from patient_complaints where visit_id = @p0", 10803))
        screen.Close()
    End Sub

    <Fact>
    Public Sub OpeningOneComplaintFromEncountersShowsOnlyItsDetailsAndSaveCloses()
        AddVisit(10901, 109, 1, #12/10/2026#)
        Dim complaintId As Integer = AddComplaint(109, 10901, 3, 1, "Mild", 41)
        ' With the three extra arguments, the screen opens on that single complaint: one tab
        ' remains, and Save hides the form instead of returning to a list.
        Dim screen As Form = Open("complaints", "109", "1", "10901", "2", "3", complaintId.ToString())
        Assert.Equal(1, Find(Of TabControl)(screen, "SwTabControl1").TabPages.Count)
        Assert.True(Find(Of RadioButton)(screen, "rbSevMild").Checked)
        Assert.True(Find(Of CheckBox)(screen, "cbQua1").Checked)
        Find(Of RadioButton)(screen, "rbSevModerate").Checked = True
        Click(screen, "pbSave")
        Assert.False(screen.Visible)
        Assert.Equal("Moderate", Scalar("select severity from patient_complaints where complaint_id = @p0", complaintId))
    End Sub

    <Fact>
    Public Sub CloseFromTheDetailTabAsksAndGoesBackToTheList()
        Dim screen As Form = OpenVisit(110, 11001)
        ClickArea(screen, Chest)
        ' Closing an unsaved new complaint asks to cancel; No keeps the detail tab.
        Dim messages As List(Of String) = Answering(Sub() Click(screen, "swButtonClose"), "No")
        Assert.Equal({"Are you sure you wish cancel adding this patient complaint?"}, messages)
        Assert.True(OnDetailTab(screen))
        Answering(Sub() Click(screen, "swButtonClose"), "Yes")
        Assert.False(OnDetailTab(screen))
        Assert.True(screen.Visible)
        ' From the list, Close asks nothing and hides the screen, and nothing was saved.
        Assert.Empty(Answering(Sub() Click(screen, "swButtonClose")))
        Assert.False(screen.Visible)
        Assert.Equal(0L, Scalar("select count(*) from patient_complaints where patient_id = @p0", 110))
    End Sub

    <Fact>
    Public Sub TheCapAndReadOnlyModeRefuseNewComplaints()
        For i As Integer = 1 To 25
            ' Mod binds tighter than +, so areas cycle through 1001, 1002 and 1000 for i = 1, 2,
            ' 3, and 25 complaints reach the cap.
            AddComplaint(111, 11101, 1000 + i Mod 3, i, "Mild")
        Next
        Dim screen As Form = OpenVisit(111, 11101)
        ' The next complaint is refused with a message, and the screen stays on the list.
        Dim messages As List(Of String) = Answering(Sub() ClickArea(screen, Chest), "OK")
        Assert.Equal({"You may only only have 25 complaints for a patient at this time."}, messages)
        Assert.False(OnDetailTab(screen))
        screen.Close()

        screen = OpenVisit(111, 11102)
        gSystemReadOnly = True
        Try
            ClickArea(screen, Chest)
            Click(screen, "pbSave")
        Finally
            ' The flag is global, so it is cleared in Finally even if a click throws, keeping
            ' later tests out of read-only mode.
            gSystemReadOnly = False
        End Try
        ' In read-only mode the click still opens the detail tab, but Save writes nothing and
        ' stays there.
        Assert.True(OnDetailTab(screen))
        Assert.Equal(0L, Scalar("select count(*) from patient_complaints where visit_id = @p0", 11102))
        screen.Close()
    End Sub

    <Fact>
    Public Sub DetailTabHelpersScrollExpandShowTipsAndGrowTheNotes()
        AddComplaint(112, 11201, 3, 1, "Mild")
        Dim screen As Form = OpenVisit(112, 11201)
        Click(screen, "pbExpandContract")
        ' pbExpandContract toggles the other-complaints grid between 450 and 152 pixels wide.
        Assert.Equal(450, Find(Of Control)(screen, "fgOtherComplaints").Width)
        Click(screen, "pbExpandContract")
        Assert.Equal(152, Find(Of Control)(screen, "fgOtherComplaints").Width)

        Dim grid As C1FlexGrid = Find(Of C1FlexGrid)(screen, "fgComplaints")
        ' A move at y 40 falls on row 1, and the tooltip shows that cell's summary.
        Raise(grid, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 40, 0))
        ' ToolTip1 is not public, so it is read through reflection.
        Dim tips As ToolTip = DirectCast(screen.GetType().GetProperty("ToolTip1", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(screen), ToolTip)
        Assert.Equal(CStr(grid(1, 0)), tips.GetToolTip(grid))

        ' Head has no complaint here, so this opens a new one on the detail tab, where the scroll
        ' buttons are.
        ClickArea(screen, Head)
        Dim group As ScrollableControl = Find(Of ScrollableControl)(screen, "XpPanelGroup1")
        Click(screen, "btnScrollDown")
        ' Each button scrolls the group 100 pixels, and AutoScrollPosition turns negative when
        ' scrolled down.
        Assert.Equal(-100, group.AutoScrollPosition.Y)
        Click(screen, "btnScrollUp")
        Assert.Equal(0, group.AutoScrollPosition.Y)

        Dim notes As TextBox = Find(Of TextBox)(screen, "txtOverallComments")
        Dim height As Integer = notes.Height
        ' The notes box grows by 100 pixels while focused and returns to its height on losing
        ' focus.
        Raise(notes, "OnGotFocus", EventArgs.Empty)
        Assert.Equal(height + 100, notes.Height)
        Raise(notes, "OnLostFocus", EventArgs.Empty)
        Assert.Equal(height, notes.Height)
        screen.Close()
    End Sub

End Class
