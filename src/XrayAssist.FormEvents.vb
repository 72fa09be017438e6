' Drives an X-ray findings form that records listing, curvature and scoliosis entries for the
' cervical, thoracic and lumbar regions, and overrides lifecycle hooks of the inherited base form.
' The load and erase hooks set up the tab controls. Three CheckedChanged handlers switch each
' region's curve direction buttons and intensity combo on or off, depending on which curve type is
' chosen. ErrorCheckForm, reached through ValidateForm, walks the regions in a fixed order,
' gathers one message per missing or orphaned entry, and shows them together in a single message
' box. The erase button asks for confirmation twice before calling FormDataErase.
Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave


    ''' <summary>
    ''' Runs once the base form finishes loading, and does the same for new and existing records
    ''' because bnew is never read; PassOverTabPages is called before True is returned.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        PassOverTabPages()
        Return True
    End Function

    ''' <summary>
    ''' ErrorCheckForm only displays what it finds and returns nothing, so this hook returns True
    ''' whether or not any requirement was missed.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean
        ErrorCheckForm()
        Return True
    End Function

    ''' <summary>
    ''' Returns every tab control to its first page so the cleared form opens at the start; no field
    ''' values are cleared here.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean
        SwTabControl1.SelectedIndex = 0
        SwTabControl2.SelectedIndex = 0
        SwTabControl3.SelectedIndex = 0
        SwTabControl4.SelectedIndex = 0
        Return True
    End Function


    ''' <summary>
    ''' Wired to all seven cervical curve buttons, so it fires for the button being unchecked as
    ''' well as the one being checked; the If chain reads the current Checked states rather than
    ''' sender, and with none checked it leaves the controls as they were.
    ''' </summary>
    Private Sub rbNormalLordosis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMilitary.CheckedChanged, rbTripleHarmonic.CheckedChanged, rbKyphoticS.CheckedChanged, rbLordoticS.CheckedChanged, rbNormalLordosis.CheckedChanged, rbCervKyphosis.CheckedChanged, rbCervLordosis.CheckedChanged
        If rbNormalLordosis.Checked = True _
        Or rbMilitary.Checked = True _
        Or rbKyphoticS.Checked = True _
        Or rbLordoticS.Checked = True _
        Or rbTripleHarmonic.Checked = True Then
            'Radio buttons
            rbCervCurveDecrease.Enabled = False
            ' These curve shapes take no direction or intensity, so all three follow-up controls
            ' are switched off; disabling a WinForms control keeps whatever Checked or Text value
            ' it already had.
            rbCervCurveIncrease.Enabled = False
            'Combo boxes
            cmbCervCurvIntensity.Enabled = False

        ElseIf rbCervKyphosis.Checked = True Then
            'Radio buttons
            rbCervCurveDecrease.Enabled = False
            ' Kyphosis takes an intensity but no direction, so only the combo is enabled.
            rbCervCurveIncrease.Enabled = False
            'Combo boxes
            cmbCervCurvIntensity.Enabled = True

        ElseIf rbCervLordosis.Checked = True Then
            'Radio buttons
            rbCervCurveDecrease.Enabled = True
            ' Lordosis takes both an increase/decrease choice and an intensity, which is what
            ' ErrorCheckForm demands for this case.
            rbCervCurveIncrease.Enabled = True
            'Combo boxes
            cmbCervCurvIntensity.Enabled = True

        End If
    End Sub


    ''' <summary>
    ''' Same pattern for the thoracic group, except that kyphosis and lordosis both enable the
    ''' direction buttons and the intensity combo; only the normal choice turns them off.
    ''' </summary>
    Private Sub rbNormalKyphosis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbThorKyphosis.CheckedChanged, rbThorLordosis.CheckedChanged, rbNormalKyphosis.CheckedChanged
        If rbNormalKyphosis.Checked = True Then
            'Radio buttons
            rbThorCurveDecrease.Enabled = False
            rbThorCurveIncrease.Enabled = False
            'Combo boxes
            cmbThorCurvIntensity.Enabled = False

        ElseIf rbThorKyphosis.Checked = True Then
            'Radio buttons
            rbThorCurveDecrease.Enabled = True
            rbThorCurveIncrease.Enabled = True
            'Combo boxes
            cmbThorCurvIntensity.Enabled = True

        ElseIf rbThorLordosis.Checked = True Then
            'Radio buttons
            rbThorCurveDecrease.Enabled = True
            rbThorCurveIncrease.Enabled = True
            'Combo boxes
            cmbThorCurvIntensity.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Lumbar follows the cervical rules: lordosis enables direction and intensity, kyphosis
    ''' enables only intensity, and normal disables all three.
    ''' </summary>
    Private Sub rbLumbNormalLordosis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLumbCurveLordosis.CheckedChanged, rbLumbNormalLordosis.CheckedChanged, rbLumbCurveKyphosis.CheckedChanged
        If rbLumbNormalLordosis.Checked = True Then
            'Radio buttons
            rbLumbCurveDecrease.Enabled = False
            rbLumbCurveIncrease.Enabled = False
            'Combo boxes
            cmbLumbCurvIntensity.Enabled = False

        ElseIf rbLumbCurveLordosis.Checked = True Then
            'Radio buttons
            rbLumbCurveDecrease.Enabled = True
            rbLumbCurveIncrease.Enabled = True
            'Combo boxes
            cmbLumbCurvIntensity.Enabled = True

        ElseIf rbLumbCurveKyphosis.Checked = True Then
            'Radio buttons
            rbLumbCurveDecrease.Enabled = False
            rbLumbCurveIncrease.Enabled = False
            'Combo boxes
            cmbLumbCurvIntensity.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Both confirmation dialogs must be answered Yes before FormDataErase runs; answering No to
    ''' either one leaves the screen untouched.
    ''' </summary>
    Private Sub pbEraseScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEraseScreen.Click
        If MessageBox.Show("Are you sure you wish to erase all information from this screen?", "Erase Screen Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            If MessageBox.Show("You are about to erase all data from this screen including any other tabs on the screen.  Do you wish to continue?", "Erase Screen Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                If Me.FormDataErase = False Then Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks each region in a fixed order (cervical, thoracic, lumbar, then roundback) and
    ''' collects readable names of the missing entries, so the final message lists problems in that
    ''' order.
    ''' </summary>
    Private Sub ErrorCheckForm()
        ' aryValidation holds one string per problem; errmsg is built from it only when at least
        ' one problem was found.
        Dim aryValidation As New System.Collections.ArrayList, errmsg As String
        'Cervical
        If (SwRadioButton4.Checked = True Or SwRadioButton8.Checked = True) And cmbCervListIntensity.Text = "" Then
            ' A listing direction needs an intensity, and an intensity without a direction is
            ' flagged the other way round; when both or neither are filled, nothing is added.
            aryValidation.Add("Cervical Listing ['Intensity']")
        ElseIf SwRadioButton4.Checked = False And SwRadioButton8.Checked = False And cmbCervListIntensity.Text <> "" Then
            aryValidation.Add("Cervical Listing ['List Left' or 'List Right']")
        End If

        If rbCervLordosis.Checked = True Then
            ' For lordosis, both direction and intensity are required; the outer test skips the
            ' block when both are present, and each inner test adds its own message, so missing
            ' both gives two lines.
            If (rbCervCurveIncrease.Checked = False And rbCervCurveDecrease.Checked = False) Or cmbCervCurvIntensity.Text = "" Then
                If rbCervCurveIncrease.Checked = False And rbCervCurveDecrease.Checked = False Then
                    aryValidation.Add("Cervical Curvature ['Lordosis Increase' or 'Lordosis Decrease']")
                End If
                If cmbCervCurvIntensity.Text = "" Then
                    aryValidation.Add("Cervical Curvature ['Lordosis Intensity']")
                End If
            End If
        ElseIf rbCervKyphosis.Checked = True Then
            ' Kyphosis requires only the intensity, since the cervical handler leaves its
            ' direction buttons disabled.
            If cmbCervCurvIntensity.Text = "" Then
                aryValidation.Add("Cervical Curvature ['Kyphosis Intensity']")
            End If
        ElseIf cmbCervCurvIntensity.Enabled = True And rbCervCurveDecrease.Enabled = True And rbCervCurveIncrease.Enabled = True Then
            ' Reached when neither curve type is checked but all three follow-up controls are
            ' still enabled, because the handlers change these controls only while a curve button
            ' is checked. Any direction or intensity entry then flags the missing curve type, plus
            ' whichever of the other two is absent. For example, Increase checked with an empty
            ' intensity yields the curve-type and intensity messages.
            If rbCervCurveIncrease.Checked = True Or rbCervCurveDecrease.Checked = True Or cmbCervCurvIntensity.Text <> "" Then
                aryValidation.Add("Cervical Curvature ['Kyphosis' or 'Lordosis']")

                If rbCervCurveIncrease.Checked = False And rbCervCurveDecrease.Checked = False Then
                    aryValidation.Add("Cervical Curvature [Curve 'Increase' or 'Decrease']")
                End If

                If cmbCervCurvIntensity.Text = "" Then
                    aryValidation.Add("Cervical Curvature [Curve 'Intensity']")
                End If
            End If
        End If

        ' With a convex side chosen, intensity and apex are each required and reported separately.
        If (SwRadioButton25.Checked = True Or SwRadioButton26.Checked = True) And (cmbCervScolIntensity.Text = "" Or cmbCervScolApex.Text = "") Then
            If cmbCervScolIntensity.Text = "" Then
                aryValidation.Add("Cervical Scoliosis ['Intensity']")
            End If
            If cmbCervScolApex.Text = "" Then
                aryValidation.Add("Cervical Scoliosis ['Apex']")
            End If
        ElseIf SwRadioButton25.Checked = False And SwRadioButton26.Checked = False And (cmbCervScolIntensity.Text <> "" Or cmbCervScolApex.Text <> "") Then
            ' Apex or intensity filled without a convex side adds the side message first, then any
            ' still-empty combo; for example, apex set and intensity empty gives two lines.
            aryValidation.Add("Cervical Scoliosis ['Right Convex' or 'Left Convex']")

            If cmbCervScolIntensity.Text = "" Then
                aryValidation.Add("Cervical Scoliosis ['Intensity']")
            End If
            If cmbCervScolApex.Text = "" Then
                aryValidation.Add("Cervical Scoliosis ['Apex']")
            End If

        End If

        'Thoracic
        If (SwRadioButton14.Checked = True Or SwRadioButton15.Checked = True) And cmbThorListIntensity.Text = "" Then
            ' Thoracic listing uses the same direction/intensity pairing as the cervical listing.
            aryValidation.Add("Thoracic Listing ['Intensity']")
        ElseIf SwRadioButton14.Checked = False And SwRadioButton15.Checked = False And cmbThorListIntensity.Text <> "" Then
            aryValidation.Add("Thoracic Listing ['List Left' or 'List Right']")
        End If

        If rbThorLordosis.Checked = True Then
            ' Unlike cervical and lumbar, thoracic lordosis needs only an intensity, while
            ' thoracic kyphosis below needs both intensity and direction.
            If cmbThorCurvIntensity.Text = "" Then
                If cmbThorCurvIntensity.Text = "" Then
                    aryValidation.Add("Thoracic Curvature ['Lordosis Intensity']")
                End If
            End If
        ElseIf rbThorKyphosis.Checked = True Then
            If cmbThorCurvIntensity.Text = "" Then
                aryValidation.Add("Thoracic Curvature ['Kyphosis Intensity']")
            End If
            If rbThorCurveIncrease.Checked = False And rbThorCurveDecrease.Checked = False Then
                aryValidation.Add("Thoracic Curvature ['Kyphosis Increase' or 'Kyphosis Decrease']")
            End If
        ElseIf cmbThorCurvIntensity.Enabled = True And rbThorCurveDecrease.Enabled = True And rbThorCurveIncrease.Enabled = True Then
            ' Same orphaned-entry check as the cervical block, using the thoracic controls.
            If rbThorCurveIncrease.Checked = True Or rbThorCurveDecrease.Checked = True Or cmbThorCurvIntensity.Text <> "" Then
                aryValidation.Add("Thoracic Curvature ['Kyphosis' or 'Lordosis']")

                If rbThorCurveIncrease.Checked = False And rbThorCurveDecrease.Checked = False Then
                    aryValidation.Add("Thoracic Curvature [Curve 'Increase' or 'Decrease']")
                End If

                If cmbThorCurvIntensity.Text = "" Then
                    aryValidation.Add("Thoracic Curvature [Curve 'Intensity']")
                End If
            End If
        End If

        ' Thoracic scoliosis repeats the cervical rule: a chosen side requires intensity and apex,
        ' and either combo filled without a side flags the side as well.
        If (SwRadioButton33.Checked = True Or SwRadioButton34.Checked = True) And (cmbThorScolIntensity.Text = "" Or cmbThorScolApex.Text = "") Then
            If cmbThorScolIntensity.Text = "" Then
                aryValidation.Add("Thoracic Scoliosis ['Intensity']")
            End If
            If cmbThorScolApex.Text = "" Then
                aryValidation.Add("Thoracic Scoliosis ['Apex']")
            End If
        ElseIf SwRadioButton33.Checked = False And SwRadioButton34.Checked = False And (cmbThorScolIntensity.Text <> "" Or cmbThorScolApex.Text <> "") Then
            aryValidation.Add("Thoracic Scoliosis ['Right Convex' or 'Left Convex']")

            If cmbThorScolIntensity.Text = "" Then
                aryValidation.Add("Thoracic Scoliosis ['Intensity']")
            End If
            If cmbThorScolApex.Text = "" Then
                aryValidation.Add("Thoracic Scoliosis ['Apex']")
            End If
        End If

        'Lumber
        If (SwRadioButton35.Checked = True Or SwRadioButton36.Checked = True) And cmbLumbListIntensity.Text = "" Then
            aryValidation.Add("Lumbar Listing ['Intensity']")
        ElseIf SwRadioButton35.Checked = False And SwRadioButton36.Checked = False And cmbLumbListIntensity.Text <> "" Then
            aryValidation.Add("Lumbar Listing ['List Left' or 'List Right']")
        End If

        ' Lumbar curvature uses the cervical rules: lordosis needs direction and intensity, and
        ' kyphosis needs only intensity.
        If rbLumbCurveLordosis.Checked = True Then
            If (rbLumbCurveIncrease.Checked = False And rbLumbCurveDecrease.Checked = False) Or cmbLumbCurvIntensity.Text = "" Then
                If rbLumbCurveIncrease.Checked = False And rbLumbCurveDecrease.Checked = False Then
                    aryValidation.Add("Lumbar Curvature ['Lordosis Increase' or 'Lordosis Decrease']")
                End If
                If cmbLumbCurvIntensity.Text = "" Then
                    aryValidation.Add("Lumbar Curvature ['Lordosis Intensity']")
                End If
            End If
        ElseIf rbLumbCurveKyphosis.Checked = True Then
            If cmbLumbCurvIntensity.Text = "" Then
                aryValidation.Add("Lumbar Curvature ['Kyphosis Intensity']")
            End If
        ElseIf cmbLumbCurvIntensity.Enabled = True And rbLumbCurveDecrease.Enabled = True And rbLumbCurveIncrease.Enabled = True Then
            ' Same orphaned-entry check as the cervical and thoracic blocks, using the lumbar
            ' controls.
            If rbLumbCurveIncrease.Checked = True Or rbLumbCurveDecrease.Checked = True Or cmbLumbCurvIntensity.Text <> "" Then
                aryValidation.Add("Lumbar Curvature ['Kyphosis' or 'Lordosis']")

                If rbLumbCurveIncrease.Checked = False And rbLumbCurveDecrease.Checked = False Then
                    aryValidation.Add("Lumbar Curvature [Curve 'Increase' or 'Decrease']")
                End If

                If cmbLumbCurvIntensity.Text = "" Then
                    aryValidation.Add("Lumbar Curvature [Curve 'Intensity']")
                End If
            End If
        End If

        ' Lumbar scoliosis repeats the cervical side/intensity/apex rule with the lumbar controls.
        If (SwRadioButton46.Checked = True Or SwRadioButton47.Checked = True) And (cmbLumbScolIntensity.Text = "" Or cmbLumbScolApex.Text = "") Then
            If cmbLumbScolIntensity.Text = "" Then
                aryValidation.Add("Lumbar Scoliosis ['Intensity']")
            End If
            If cmbLumbScolApex.Text = "" Then
                aryValidation.Add("Lumbar Scoliosis ['Apex']")
            End If
        ElseIf SwRadioButton46.Checked = False And SwRadioButton47.Checked = False And (cmbLumbScolIntensity.Text <> "" Or cmbLumbScolApex.Text <> "") Then
            aryValidation.Add("Lumbar Scoliosis ['Right Convex' or 'Left Convex']")

            If cmbLumbScolIntensity.Text = "" Then
                aryValidation.Add("Lumbar Scoliosis ['Intensity']")
            End If
            If cmbLumbScolApex.Text = "" Then
                aryValidation.Add("Lumbar Scoliosis ['Apex']")
            End If
        End If

        ' Only the checked roundback button triggers this test; an intensity entered without it is
        ' not reported.
        If SwRadioButton9.Checked = True And cmbLumbRoundIntensity.Text = "" Then
            aryValidation.Add("Type II Roundback ['Intensity']")
        End If

        If aryValidation.Count > 0 Then
            ' Each message is followed by a line break, so two problems produce the heading, a
            ' blank line, and then one problem per line.
            errmsg = ""
            For Each item As String In aryValidation
                errmsg = errmsg + item + vbNewLine
            Next
            MessageBox.Show("The minimum requirements needed were not met for the following:" + vbNewLine + vbNewLine + errmsg)
            Exit Sub
        End If


    End Sub

End Class
