Imports Melralin.Solutions
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmStandard
Imports melralin.solutions.globals

Partial Public Class Complaints
    Inherits swFrmStandard

    'this method is called from Visit Screen (SelectComplaint)
    'it will fill the controls with appropriate values
    Private Sub LoadEditScreen(ByVal onset As Date, ByVal location As String, ByVal severity As String, ByVal painlevel As String, _
      ByVal frequency As String, ByVal newCondition As String, ByVal BodySide As String, ByVal OnsetAtAccident As String, ByVal OnsetAfterAccident As String, _
      ByVal overallComments As String, ByVal PallativeDetail As ArrayList, ByVal ProvocativeDetail As ArrayList, _
      ByVal QualityDetail As ArrayList, ByVal RadiatingDetail As ArrayList, ByVal SiteDetail As ArrayList, ByVal TimingDetail As ArrayList, ByVal SideEffectsDetail As ArrayList, _
      ByVal SpecificsDetail As ArrayList)

        ' invariant data:
        If SpecificsDetail.Count > 0 Then
            ' The Count test reads the parameter list, but the boxes checked come from the form's
            ' own SpecificsDetailId list. The same split holds for every category below.
            SetSelectedItems(ilpSpecifics, SpecificsDetailId)
        End If
        ' A Date compared with Nothing is DateTime.MinValue, so an onset of MinValue is treated as
        ' absent and left unset.
        If onset <> Nothing Then
            SetOnset(onset)
        End If
        If location <> "" Then SetLocation(location)
        If severity <> "" Then SetSeverity(severity)
        If painlevel <> "" Then SetPainLevel(painlevel)
        If frequency <> "" Then SetFrequency(frequency)
        ' Any non-empty string checks the box, whatever its content. An empty string leaves the
        ' box as it was rather than unchecking it.
        If newCondition <> "" Then cbNewCondition.Checked = True
        ' Unlike the fields around it, body side is always passed on, even when empty.
        SetBodySide(BodySide)
        ' Both accident flags follow the same rule as newCondition: non-empty means checked.
        If OnsetAtAccident <> "" Then cbTimeOfAccident.Checked = True
        If OnsetAfterAccident <> "" Then cbAfterAccident.Checked = True

        If PallativeDetail.Count > 0 Then
            SetSelectedItems(ilpPallative, PallativeDetailId)
        End If
        If ProvocativeDetail.Count > 0 Then
            SetSelectedItems(ilpProvocative, ProvocativeDetailId)
        End If
        If QualityDetail.Count > 0 Then
            SetSelectedItems(ilpQuality, QualityDetailId)
        End If
        If RadiatingDetail.Count > 0 Then
            SetSelectedItems(ilpRadiating, RadiatingDetailId)
        End If
        If TimingDetail.Count > 0 Then
            SetSelectedItems(ilpTiming, TimingDetailId)
        End If
        If SideEffectsDetail.Count > 0 Then
            SetSelectedItems(ilpSideEffects, SideEffectsDetailId)
        End If
    End Sub

    'ItemLayoutPanel
    'name of arrayList with values! (SpecificsDetailId)
    'find each check box with tag = value of array
    Private Sub SetSelectedItems(ByVal ItemLayoutPanel As UIComponents.ItemLayoutPanel, ByVal alist As ArrayList)
        Dim ctl As Control
        ' For each wanted value, it takes the first checkbox whose Tag text matches. An empty list
        ' changes nothing. Boxes are only ever checked, never cleared, so anything checked before
        ' the call stays checked.
        For i As Integer = 0 To alist.Count - 1
            For Each ctl In ItemLayoutPanel.Controls 'i.e. XpSpecifics, etc
                If ctl.Tag <> Nothing Then
                    ' Tags and list values are compared as strings. A numeric 5 matches a Tag of
                    ' "5".
                    If ctl.Tag.ToString = alist(i).ToString Then
                        ' A matching control that is not a checkbox is skipped, and the search
                        ' carries on through the rest of the panel.
                        If TypeOf ctl Is swCheckBox Then
                            Dim cb As swCheckBox
                            cb = DirectCast(ctl, swCheckBox)
                            cb.Checked = True
                            ' This leaves only the inner loop, so duplicate Tags within one panel
                            ' get just their first checkbox checked.
                            Exit For
                        End If
                    End If
                End If
            Next
        Next
    End Sub

    Private Sub ImageMap1_RegionClick(ByVal index As Integer, ByVal key As String) Handles ImageMap1.RegionClick
        ' The cap is checked before any state is touched, so a refused click leaves the screen
        ' exactly as it was. A region that already holds a complaint still opens for editing.
        If _VisibleColumns >= MAX_COMPLAINTS AndAlso Not ShouldBeEditNotAdd(CInt(Me.ImageAreaId(index))) Then
            MessageBox.Show("You may only only have " & MAX_COMPLAINTS.ToString & " complaints for a patient at this time.")
            Exit Sub
        End If
        'this sub is executed when an area in imagemap is clicked
        'if the area has already been selected, then get the already entered data and continue
        'else put in some default values for the specific area
        'which will be defined by the business logic

        'NOTE: this use to be calling PendulumImageMap1_Click, which was called
        'after the image clicked... PendulumImageMap1_Click has been removed!
        ' NB... this means that if you want to get the value of the area clicked, get it here,
        'and set a member line may be currentareaid = index !
        CurrentImageAreaId = CInt(Me.ImageAreaId(index))
        ' A region that already has a complaint is routed to the edit button and the method stops.
        ' Nothing below runs, so entered data is not cleared.
        If ShouldBeEditNotAdd(CurrentImageAreaId) Then
            pbEdit.PerformClick()
            Exit Sub
        End If

        ' While the detail page is in use, the region page is disabled, so another region cannot
        ' be clicked mid-entry.
        TabPage2.Enabled = True
        TabPage1.Enabled = False

        pbSave.Visible = True
        btnDown.Visible = False
        btnUp.Visible = False
        btnScrollDown.Visible = True
        btnScrollUp.Visible = True
        btnCopyDetails.Visible = True

        'make tabPage2 active, where we load search/select screen
        Me.SwTabControl1.SelectedTab = Me.TabPage2
        Me.TabPage2.Focus()
        ' The same index drives ImageAreaId, ImageAreaDescription and the location lists, so the
        ' index must be valid for all of them.
        lblAreaClicked.Text = Me.ImageAreaDescription.Item(index).ToString
        Me.LoadAreaOptions()

        ' Defaults are applied after ClearScreen, so whatever ClearScreen resets does not undo
        ' them.
        Me.ClearScreen()

        dtpOnset.Checked = False

        'load the correct body side, anterior, posterior
        SetupLocationDefaults(index)

        ' Marks this as an add. The edit path has already exited above.
        bNew = True
        'Now scroll to the first displayed panel (XPPanel1)

        swglobals.SendMessage(XpPanelGroup1.Handle.ToInt32(), WM_VSCROLL, 6, 0)
        ' wParam 6 is SB_TOP for WM_VSCROLL. The group is scrolled to its top first, then XpOnset
        ' is brought into view.
        XpPanelGroup1.ScrollControlIntoView(XpOnset)

        'When adding from Chief comment, default the new condition to true
        If _Origin = UIComponents.clsVariables.enumComplaintsCallOrigin.po_Encounters Then
            ' This is set after ClearScreen so the default survives the clear. Only an _Origin of
            ' po_Encounters triggers it.
            cbNewCondition.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' This sub will enable the correct location options for the chosen image area,
    ''' then it will default the correct one.
    ''' </summary>
    ''' <param name="index">which index of the array is the one we're interested in</param>
    ''' <remarks></remarks>
    Private Sub SetupLocationDefaults(ByVal index As Integer)
        ' first configure what can be chosen:
        Dim delimiter As Char() = {Convert.ToChar(",")}
        ' Holds comma-separated codes such as "L,R". That example enables Left and Right, leaves
        ' Bilateral disabled and keeps Center hidden.
        Dim possibleLocation As String = ImageAreaLocations(index).ToString
        ' Every location option starts off unavailable. Only the codes listed for the region turn
        ' one back on.
        rbLocBilateral.Enabled = False
        rbLocCenter.Visible = False
        rbLocLeft.Enabled = False
        rbLocRight.Enabled = False

        If (possibleLocation <> "") Then
            ' Pieces are not trimmed, so "L, R" gives " R", which matches no code. Unknown codes
            ' are ignored.
            Dim splitLocation() As String = possibleLocation.Split(delimiter)
            Dim l As Integer
            ' now what configurations are possible?
            For l = 0 To splitLocation.Length - 1

                If splitLocation(l) = "L" Then
                    rbLocLeft.Enabled = True
                ElseIf splitLocation(l) = "R" Then
                    rbLocRight.Enabled = True
                ElseIf splitLocation(l) = "B" Then
                    rbLocBilateral.Enabled = True
                ElseIf splitLocation(l) = "C" Then
                    rbLocCenter.Visible = True
                    rbLocCenter.Enabled = True
                End If
            Next
        End If

        ' The default is trimmed and enables its own option even when it is absent from the
        ' allowed list. An empty or unknown default leaves no option checked by this method.
        If ImageAreaDefaultLocation(index).ToString.Trim = "L" Then
            rbLocLeft.Enabled = True
            rbLocLeft.Checked = True
        ElseIf ImageAreaDefaultLocation(index).ToString.Trim = "R" Then
            rbLocRight.Enabled = True
            rbLocRight.Checked = True
        ElseIf ImageAreaDefaultLocation(index).ToString.Trim = "B" Then
            rbLocBilateral.Enabled = True
            rbLocBilateral.Checked = True
        ElseIf ImageAreaDefaultLocation(index).ToString.Trim = "C" Then
            rbLocCenter.Enabled = True
            rbLocCenter.Checked = True
        End If

        ' The same variable is reused for the body side code. Here "B" maps to Posterior, whereas
        ' among location codes "B" means Bilateral.
        possibleLocation = ImageAreaBodySide(index).ToString
        If possibleLocation <> "" Then

            ' Any other non-empty code leaves cmbBodySide unchanged. Only an empty code clears it.
            If possibleLocation = "B" Then
                cmbBodySide.Text = "Posterior"
            ElseIf possibleLocation = "F" Then
                cmbBodySide.Text = "Anterior"
            End If
        Else
            cmbBodySide.Text = ""
        End If


    End Sub

    Private Sub LoadAreaOptions()
        ' Each call passes the panel, the category name, the comment box and exactly 20 checkboxes
        ' in display order. No category can show more than 20 options.
        LoadOptionTypes(xpSpecifics, "Specifics", txtSpecificsComments, cbSpe1, cbSpe2, cbSpe3, cbSpe4, cbSpe5, cbSpe6, cbSpe7, cbSpe8, cbSpe9, cbSpe10, cbSpe11, cbSpe12, cbSpe13, cbSpe14, cbSpe15, cbSpe16, cbSpe17, cbSpe18, cbSpe19, cbSpe20)

        ' Category names go to LoadOptionTypes exactly as written, including "Pallative" and the
        ' space in "Side Effects". Changing the spelling changes what it receives.
        LoadOptionTypes(XpPallative, "Pallative", txtPallativeComments, cbPal1, cbPal2, cbPal3, cbPal4, cbPal5, cbPal6, cbPal7, cbPal8, cbPal9, cbPal10, cbPal11, cbPal12, cbPal13, cbPal14, cbPal15, cbPal16, cbPal17, cbPal18, cbPal19, cbPal20)
        LoadOptionTypes(XpProvocative, "Provocative", txtProvocativeComments, cbPro1, cbPro2, cbPro3, cbPro4, cbPro5, cbPro6, cbPro7, cbPro8, cbPro9, cbPro10, cbPro11, cbPro12, cbPro13, cbPro14, cbPro15, cbPro16, cbPro17, cbPro18, cbPro19, cbPro20)
        LoadOptionTypes(XpQuality, "Quality", txtQualityComments, cbQua1, cbQua2, cbQua3, cbQua4, cbQua5, cbQua6, cbQua7, cbQua8, cbQua9, cbQua10, cbQua11, cbQua12, cbQua13, cbQua14, cbQua15, cbQua16, cbQua17, cbQua18, cbQua19, cbQua20)
        LoadOptionTypes(XpRadiating, "Radiating", txtRadiatingComments, cbRad1, cbRad2, cbRad3, cbRad4, cbRad5, cbRad6, cbRad7, cbRad8, cbRad9, cbRad10, cbRad11, cbRad12, cbRad13, cbRad14, cbRad15, cbRad16, cbRad17, cbRad18, cbRad19, cbRad20)

        LoadOptionTypes(XpTiming, "Timing", txtTimingComments, cbTim1, cbTim2, cbTim3, cbTim4, cbTim5, cbTim6, cbTim7, cbTim8, cbTim9, cbTim10, cbTim11, cbTim12, cbTim13, cbTim14, cbTim15, cbTim16, cbTim17, cbTim18, cbTim19, cbTim20)
        LoadOptionTypes(XpSideEffects, "Side Effects", txtSideEffectsComments2, cbSid1, cbSid2, cbSid3, cbSid4, cbSid5, cbSid6, cbSid7, cbSid8, cbSid9, cbSid10, cbSid11, cbSid12, cbSid13, cbSid14, cbSid15, cbSid16, cbSid17, cbSid18, cbSid19, cbSid20)
    End Sub

End Class
