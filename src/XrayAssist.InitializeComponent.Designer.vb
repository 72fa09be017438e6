Partial Public Class XrayAssist
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        SwTabControl1 = New Melralin.Solutions.swWindowControls.swTabControl()
        TabPage1 = New System.Windows.Forms.TabPage()
        SwTabControl2 = New Melralin.Solutions.swWindowControls.swTabControl()
        TabPage5 = New System.Windows.Forms.TabPage()
        cmbCervAltalgiaLoc = New Melralin.Solutions.swWindowControls.swComboBox()
        SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel()
        rbMilitary = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbCervKyphosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbTripleHarmonic = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbKyphoticS = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbLordoticS = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbCervLordosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbNormalLordosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwCheckBox38 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox39 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox40 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwTextBox39 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel75 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox28 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwPanel19 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton51 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton52 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton53 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwPanel9 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbCervScolIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton25 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton26 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel8 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton24 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton23 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton21 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton22 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel7 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton19 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton20 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel4 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton12 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton13 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel65 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel64 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox27 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwTextBox26 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel63 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwPanel3 = New Melralin.Solutions.swWindowControls.swPanel()
        SwCheckBox41 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwRadioButton8 = New Melralin.Solutions.swWindowControls.swRadioButton()
        cmbCervListIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton4 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton7 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel2 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbCervCurvIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        rbCervCurveDecrease = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbCervCurveIncrease = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox9 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        cmbCervScolApex = New Melralin.Solutions.swWindowControls.swComboBox()
        SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox()
        TabPage6 = New System.Windows.Forms.TabPage()
        SwTextBox51 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel87 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox45 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel81 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox46 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel82 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox29 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox30 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox31 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwTextBox44 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel80 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox34 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel70 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox33 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel69 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox28 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel66 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox20 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox21 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox22 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel67 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox23 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel60 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox24 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel61 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox25 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel62 = New Melralin.Solutions.swWindowControls.swLabel()
        TabPage2 = New System.Windows.Forms.TabPage()
        SwTabControl3 = New Melralin.Solutions.swWindowControls.swTabControl()
        TabPage7 = New System.Windows.Forms.TabPage()
        cmbThorAltalgiaLoc = New Melralin.Solutions.swWindowControls.swComboBox()
        SwPanel20 = New Melralin.Solutions.swWindowControls.swPanel()
        rbThorKyphosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbThorLordosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbNormalKyphosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwTextBox40 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel76 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel23 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton62 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton63 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton64 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox59 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel36 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel37 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox14 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwCheckBox63 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox64 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox66 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox67 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox68 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel38 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox73 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox74 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox75 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox76 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel39 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel12 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbThorScolIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton33 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton34 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox13 = New Melralin.Solutions.swWindowControls.swTextBox()
        cmbThorScolApex = New Melralin.Solutions.swWindowControls.swComboBox()
        SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel10 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton27 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton28 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton29 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton30 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel11 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton31 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton32 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel6 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbThorCurvIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        rbThorCurveDecrease = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbThorCurveIncrease = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwTextBox29 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwPanel5 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton14 = New Melralin.Solutions.swWindowControls.swRadioButton()
        cmbThorListIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton15 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton16 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwCheckBox65 = New Melralin.Solutions.swWindowControls.swCheckBox()
        TabPage8 = New System.Windows.Forms.TabPage()
        SwTextBox52 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel88 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox47 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel83 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox48 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel84 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox32 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox33 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox34 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel85 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox43 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel79 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox12 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox35 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox36 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel71 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox()
        TabPage3 = New System.Windows.Forms.TabPage()
        SwTabControl4 = New Melralin.Solutions.swWindowControls.swTabControl()
        TabPage9 = New System.Windows.Forms.TabPage()
        cmbLumbAltalgiaLoc = New Melralin.Solutions.swWindowControls.swComboBox()
        SwLabel96 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox57 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel95 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel93 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox56 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel94 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel91 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox55 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel92 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox41 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel77 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel25 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton65 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton66 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton67 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel24 = New Melralin.Solutions.swWindowControls.swPanel()
        rbLumbCurveKyphosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbLumbCurveLordosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbLumbNormalLordosis = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwCheckBox25 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox24 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox23 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwPanel18 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton48 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton49 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwTextBox32 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel68 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox54 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox103 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel48 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel51 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel52 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel53 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox92 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel54 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel56 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox21 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwCheckBox96 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox97 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox98 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox99 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox100 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel57 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox101 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox102 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwPanel17 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbLumbScolIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton46 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton47 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwCheckBox104 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel58 = New Melralin.Solutions.swWindowControls.swLabel()
        SwLabel47 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox31 = New Melralin.Solutions.swWindowControls.swTextBox()
        cmbLumbScolApex = New Melralin.Solutions.swWindowControls.swComboBox()
        SwLabel55 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel15 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton40 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton41 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton42 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton43 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel16 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton44 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton45 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel49 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox20 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel50 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel14 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbLumbCurvIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        rbLumbCurveDecrease = New Melralin.Solutions.swWindowControls.swRadioButton()
        rbLumbCurveIncrease = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwTextBox30 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwPanel13 = New Melralin.Solutions.swWindowControls.swPanel()
        SwCheckBox42 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwRadioButton35 = New Melralin.Solutions.swWindowControls.swRadioButton()
        cmbLumbListIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton36 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton37 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel()
        TabPage10 = New System.Windows.Forms.TabPage()
        SwPanel21 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton1 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton2 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel98 = New Melralin.Solutions.swWindowControls.swLabel()
        SwPanel26 = New Melralin.Solutions.swWindowControls.swPanel()
        cmbLumbRoundIntensity = New Melralin.Solutions.swWindowControls.swComboBox()
        SwRadioButton9 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton10 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwPanel22 = New Melralin.Solutions.swWindowControls.swPanel()
        SwRadioButton5 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwRadioButton6 = New Melralin.Solutions.swWindowControls.swRadioButton()
        SwLabel97 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox53 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel89 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox18 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel43 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox49 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel72 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox50 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel74 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox35 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox36 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox37 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel86 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox42 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel78 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox19 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel44 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox37 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel45 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox38 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel46 = New Melralin.Solutions.swWindowControls.swLabel()
        SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox26 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwCheckBox27 = New Melralin.Solutions.swWindowControls.swCheckBox()
        SwLabel73 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox15 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel40 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox16 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel41 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox17 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel42 = New Melralin.Solutions.swWindowControls.swLabel()
        TabPage4 = New System.Windows.Forms.TabPage()
        SwTextBox22 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel59 = New Melralin.Solutions.swWindowControls.swLabel()
        TabPage11 = New System.Windows.Forms.TabPage()
        SwTextBox54 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel90 = New Melralin.Solutions.swWindowControls.swLabel()
        SwTextBox58 = New Melralin.Solutions.swWindowControls.swTextBox()
        SwLabel99 = New Melralin.Solutions.swWindowControls.swLabel()
        SwDateTimePicker1 = New Melralin.Solutions.swWindowControls.swDateTimePicker()
        SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        txtVisitId = New Melralin.Solutions.swWindowControls.swTextBox()
        pbEraseScreen = New Melralin.Solutions.swWindowControls.swButton()
        pnlStandard.SuspendLayout()
        CType(myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        SwTabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        SwTabControl2.SuspendLayout()
        TabPage5.SuspendLayout()
        SwPanel1.SuspendLayout()
        SwPanel19.SuspendLayout()
        SwPanel9.SuspendLayout()
        SwPanel8.SuspendLayout()
        SwPanel7.SuspendLayout()
        SwPanel4.SuspendLayout()
        SwPanel3.SuspendLayout()
        SwPanel2.SuspendLayout()
        TabPage6.SuspendLayout()
        TabPage2.SuspendLayout()
        SwTabControl3.SuspendLayout()
        TabPage7.SuspendLayout()
        SwPanel20.SuspendLayout()
        SwPanel23.SuspendLayout()
        SwPanel12.SuspendLayout()
        SwPanel10.SuspendLayout()
        SwPanel11.SuspendLayout()
        SwPanel6.SuspendLayout()
        SwPanel5.SuspendLayout()
        TabPage8.SuspendLayout()
        TabPage3.SuspendLayout()
        SwTabControl4.SuspendLayout()
        TabPage9.SuspendLayout()
        SwPanel25.SuspendLayout()
        SwPanel24.SuspendLayout()
        SwPanel18.SuspendLayout()
        SwPanel17.SuspendLayout()
        SwPanel15.SuspendLayout()
        SwPanel16.SuspendLayout()
        SwPanel14.SuspendLayout()
        SwPanel13.SuspendLayout()
        TabPage10.SuspendLayout()
        SwPanel21.SuspendLayout()
        SwPanel26.SuspendLayout()
        SwPanel22.SuspendLayout()
        TabPage4.SuspendLayout()
        TabPage11.SuspendLayout()
        SuspendLayout()
        '
        'pnlStandard
        '
        pnlStandard.Size = New System.Drawing.Size(80, 696)
        '
        'SwTabControl1
        '
        SwTabControl1.Controls.Add(TabPage1)
        SwTabControl1.Controls.Add(TabPage2)
        SwTabControl1.Controls.Add(TabPage3)
        SwTabControl1.Controls.Add(TabPage4)
        SwTabControl1.Controls.Add(TabPage11)
        SwTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        SwTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        SwTabControl1.Location = New System.Drawing.Point(80, 0)
        SwTabControl1.Name = "SwTabControl1"
        SwTabControl1.SelectedIndex = 0
        SwTabControl1.Size = New System.Drawing.Size(706, 696)
        SwTabControl1.TabIndex = 2
        '
        'TabPage1
        '
        TabPage1.Controls.Add(SwTabControl2)
        TabPage1.Location = New System.Drawing.Point(4, 27)
        TabPage1.Name = "TabPage1"
        TabPage1.Size = New System.Drawing.Size(698, 665)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Cervical"
        '
        'SwTabControl2
        '
        SwTabControl2.Controls.Add(TabPage5)
        SwTabControl2.Controls.Add(TabPage6)
        SwTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        SwTabControl2.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        SwTabControl2.Location = New System.Drawing.Point(0, 0)
        SwTabControl2.Name = "SwTabControl2"
        SwTabControl2.SelectedIndex = 0
        SwTabControl2.Size = New System.Drawing.Size(698, 665)
        SwTabControl2.TabIndex = 70
        '
        'TabPage5
        '
        TabPage5.Controls.Add(cmbCervAltalgiaLoc)
        TabPage5.Controls.Add(SwPanel1)
        TabPage5.Controls.Add(SwCheckBox38)
        TabPage5.Controls.Add(SwCheckBox39)
        TabPage5.Controls.Add(SwCheckBox40)
        TabPage5.Controls.Add(SwTextBox39)
        TabPage5.Controls.Add(SwLabel75)
        TabPage5.Controls.Add(SwCheckBox28)
        TabPage5.Controls.Add(SwPanel19)
        TabPage5.Controls.Add(SwCheckBox3)
        TabPage5.Controls.Add(SwPanel9)
        TabPage5.Controls.Add(SwPanel8)
        TabPage5.Controls.Add(SwPanel7)
        TabPage5.Controls.Add(SwPanel4)
        TabPage5.Controls.Add(SwLabel65)
        TabPage5.Controls.Add(SwLabel64)
        TabPage5.Controls.Add(SwTextBox27)
        TabPage5.Controls.Add(SwTextBox26)
        TabPage5.Controls.Add(SwLabel63)
        TabPage5.Controls.Add(SwLabel17)
        TabPage5.Controls.Add(SwTextBox4)
        TabPage5.Controls.Add(SwLabel16)
        TabPage5.Controls.Add(SwLabel18)
        TabPage5.Controls.Add(SwTextBox6)
        TabPage5.Controls.Add(SwPanel3)
        TabPage5.Controls.Add(SwPanel2)
        TabPage5.Controls.Add(SwTextBox5)
        TabPage5.Controls.Add(SwLabel8)
        TabPage5.Controls.Add(SwLabel7)
        TabPage5.Controls.Add(SwCheckBox18)
        TabPage5.Controls.Add(SwLabel6)
        TabPage5.Controls.Add(SwLabel5)
        TabPage5.Controls.Add(SwLabel4)
        TabPage5.Controls.Add(SwTextBox1)
        TabPage5.Controls.Add(SwLabel12)
        TabPage5.Controls.Add(SwCheckBox11)
        TabPage5.Controls.Add(SwCheckBox6)
        TabPage5.Controls.Add(SwCheckBox4)
        TabPage5.Controls.Add(SwCheckBox5)
        TabPage5.Controls.Add(SwCheckBox7)
        TabPage5.Controls.Add(SwCheckBox8)
        TabPage5.Controls.Add(SwLabel3)
        TabPage5.Controls.Add(SwCheckBox2)
        TabPage5.Controls.Add(SwCheckBox1)
        TabPage5.Controls.Add(SwCheckBox14)
        TabPage5.Controls.Add(SwCheckBox9)
        TabPage5.Controls.Add(SwCheckBox10)
        TabPage5.Controls.Add(SwLabel11)
        TabPage5.Controls.Add(SwCheckBox12)
        TabPage5.Controls.Add(SwTextBox2)
        TabPage5.Controls.Add(SwLabel2)
        TabPage5.Controls.Add(cmbCervScolApex)
        TabPage5.Controls.Add(SwLabel13)
        TabPage5.Controls.Add(SwLabel10)
        TabPage5.Controls.Add(SwLabel9)
        TabPage5.Controls.Add(SwCheckBox13)
        TabPage5.Location = New System.Drawing.Point(4, 27)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(690, 634)
        TabPage5.TabIndex = 0
        TabPage5.Text = "Page 1"
        '
        'cmbCervAltalgiaLoc
        '
        cmbCervAltalgiaLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbCervAltalgiaLoc.Location = New System.Drawing.Point(528, 455)
        cmbCervAltalgiaLoc.Name = "cmbCervAltalgiaLoc"
        cmbCervAltalgiaLoc.Size = New System.Drawing.Size(159, 26)
        cmbCervAltalgiaLoc.TabIndex = 87
        cmbCervAltalgiaLoc.ZColumnName = "cer_antalgia_loc"
        cmbCervAltalgiaLoc.ZComboBoxId = -62
        cmbCervAltalgiaLoc.ZControlId = 0
        cmbCervAltalgiaLoc.ZDataType = Nothing
        cmbCervAltalgiaLoc.ZIsKey = False
        cmbCervAltalgiaLoc.ZTableName = Nothing
        '
        'SwPanel1
        '
        SwPanel1.BackColor = System.Drawing.Color.Transparent
        SwPanel1.Controls.Add(rbMilitary)
        SwPanel1.Controls.Add(rbCervKyphosis)
        SwPanel1.Controls.Add(rbTripleHarmonic)
        SwPanel1.Controls.Add(rbKyphoticS)
        SwPanel1.Controls.Add(rbLordoticS)
        SwPanel1.Controls.Add(rbCervLordosis)
        SwPanel1.Controls.Add(rbNormalLordosis)
        SwPanel1.Location = New System.Drawing.Point(136, 280)
        SwPanel1.Name = "SwPanel1"
        SwPanel1.Size = New System.Drawing.Size(536, 48)
        SwPanel1.TabIndex = 65
        SwPanel1.ZPanelType = 1
        '
        'rbMilitary
        '
        rbMilitary.BackColor = System.Drawing.Color.Transparent
        rbMilitary.Location = New System.Drawing.Point(416, 0)
        rbMilitary.Name = "rbMilitary"
        rbMilitary.Size = New System.Drawing.Size(88, 24)
        rbMilitary.TabIndex = 6
        rbMilitary.Text = "Military"
        rbMilitary.UseVisualStyleBackColor = False
        rbMilitary.ZCheckedColor = 0
        rbMilitary.ZColumnName = "cerv_curv_state"
        rbMilitary.ZControlId = 0
        rbMilitary.ZDatabaseValue = Nothing
        rbMilitary.ZFamily = 0
        rbMilitary.ZIsKey = False
        rbMilitary.ZSaveValue = Nothing
        rbMilitary.ZTableName = Nothing
        '
        'rbCervKyphosis
        '
        rbCervKyphosis.BackColor = System.Drawing.Color.Transparent
        rbCervKyphosis.Location = New System.Drawing.Point(296, 0)
        rbCervKyphosis.Name = "rbCervKyphosis"
        rbCervKyphosis.Size = New System.Drawing.Size(88, 24)
        rbCervKyphosis.TabIndex = 5
        rbCervKyphosis.Text = "Kyphosis"
        rbCervKyphosis.UseVisualStyleBackColor = False
        rbCervKyphosis.ZCheckedColor = 0
        rbCervKyphosis.ZColumnName = "cerv_curv_state"
        rbCervKyphosis.ZControlId = 0
        rbCervKyphosis.ZDatabaseValue = Nothing
        rbCervKyphosis.ZFamily = 0
        rbCervKyphosis.ZIsKey = False
        rbCervKyphosis.ZSaveValue = Nothing
        rbCervKyphosis.ZTableName = Nothing
        '
        'rbTripleHarmonic
        '
        rbTripleHarmonic.BackColor = System.Drawing.Color.Transparent
        rbTripleHarmonic.Location = New System.Drawing.Point(296, 24)
        rbTripleHarmonic.Name = "rbTripleHarmonic"
        rbTripleHarmonic.Size = New System.Drawing.Size(136, 24)
        rbTripleHarmonic.TabIndex = 4
        rbTripleHarmonic.Text = "Triple Harmonic"
        rbTripleHarmonic.UseVisualStyleBackColor = False
        rbTripleHarmonic.ZCheckedColor = 0
        rbTripleHarmonic.ZColumnName = "cerv_curv_state"
        rbTripleHarmonic.ZControlId = 0
        rbTripleHarmonic.ZDatabaseValue = Nothing
        rbTripleHarmonic.ZFamily = 0
        rbTripleHarmonic.ZIsKey = False
        rbTripleHarmonic.ZSaveValue = Nothing
        rbTripleHarmonic.ZTableName = Nothing
        '
        'rbKyphoticS
        '
        rbKyphoticS.BackColor = System.Drawing.Color.Transparent
        rbKyphoticS.Location = New System.Drawing.Point(160, 24)
        rbKyphoticS.Name = "rbKyphoticS"
        rbKyphoticS.Size = New System.Drawing.Size(104, 24)
        rbKyphoticS.TabIndex = 3
        rbKyphoticS.Text = "Kyphotic S"
        rbKyphoticS.UseVisualStyleBackColor = False
        rbKyphoticS.ZCheckedColor = 0
        rbKyphoticS.ZColumnName = "cerv_curv_state"
        rbKyphoticS.ZControlId = 0
        rbKyphoticS.ZDatabaseValue = Nothing
        rbKyphoticS.ZFamily = 0
        rbKyphoticS.ZIsKey = False
        rbKyphoticS.ZSaveValue = Nothing
        rbKyphoticS.ZTableName = Nothing
        '
        'rbLordoticS
        '
        rbLordoticS.BackColor = System.Drawing.Color.Transparent
        rbLordoticS.Location = New System.Drawing.Point(0, 24)
        rbLordoticS.Name = "rbLordoticS"
        rbLordoticS.Size = New System.Drawing.Size(136, 24)
        rbLordoticS.TabIndex = 2
        rbLordoticS.Text = "Lordotic S"
        rbLordoticS.UseVisualStyleBackColor = False
        rbLordoticS.ZCheckedColor = 0
        rbLordoticS.ZColumnName = "cerv_curv_state"
        rbLordoticS.ZControlId = 0
        rbLordoticS.ZDatabaseValue = Nothing
        rbLordoticS.ZFamily = 0
        rbLordoticS.ZIsKey = False
        rbLordoticS.ZSaveValue = Nothing
        rbLordoticS.ZTableName = Nothing
        '
        'rbCervLordosis
        '
        rbCervLordosis.BackColor = System.Drawing.Color.Transparent
        rbCervLordosis.Location = New System.Drawing.Point(160, 0)
        rbCervLordosis.Name = "rbCervLordosis"
        rbCervLordosis.Size = New System.Drawing.Size(88, 24)
        rbCervLordosis.TabIndex = 1
        rbCervLordosis.Text = "Lordosis"
        rbCervLordosis.UseVisualStyleBackColor = False
        rbCervLordosis.ZCheckedColor = 0
        rbCervLordosis.ZColumnName = "cerv_curv_state"
        rbCervLordosis.ZControlId = 0
        rbCervLordosis.ZDatabaseValue = Nothing
        rbCervLordosis.ZFamily = 0
        rbCervLordosis.ZIsKey = False
        rbCervLordosis.ZSaveValue = Nothing
        rbCervLordosis.ZTableName = Nothing
        '
        'rbNormalLordosis
        '
        rbNormalLordosis.BackColor = System.Drawing.Color.Transparent
        rbNormalLordosis.Location = New System.Drawing.Point(0, 0)
        rbNormalLordosis.Name = "rbNormalLordosis"
        rbNormalLordosis.Size = New System.Drawing.Size(136, 24)
        rbNormalLordosis.TabIndex = 0
        rbNormalLordosis.Text = "Normal Lordosis"
        rbNormalLordosis.UseVisualStyleBackColor = False
        rbNormalLordosis.ZCheckedColor = 0
        rbNormalLordosis.ZColumnName = "cerv_curv_state"
        rbNormalLordosis.ZControlId = 0
        rbNormalLordosis.ZDatabaseValue = Nothing
        rbNormalLordosis.ZFamily = 1
        rbNormalLordosis.ZIsKey = False
        rbNormalLordosis.ZSaveValue = Nothing
        rbNormalLordosis.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        SwCheckBox38.BackColor = System.Drawing.Color.Transparent
        SwCheckBox38.Location = New System.Drawing.Point(432, 80)
        SwCheckBox38.Name = "SwCheckBox38"
        SwCheckBox38.Size = New System.Drawing.Size(96, 24)
        SwCheckBox38.TabIndex = 86
        SwCheckBox38.Text = "Vertex"
        SwCheckBox38.UseVisualStyleBackColor = False
        SwCheckBox38.ZCheckedColor = 0
        SwCheckBox38.ZColumnName = "cerv_view_vertex"
        SwCheckBox38.ZControlId = 0
        SwCheckBox38.ZDatabaseValue = Nothing
        SwCheckBox38.ZIsKey = False
        SwCheckBox38.ZSaveValue = ""
        SwCheckBox38.ZTableName = Nothing
        '
        'SwCheckBox39
        '
        SwCheckBox39.BackColor = System.Drawing.Color.Transparent
        SwCheckBox39.Location = New System.Drawing.Point(296, 80)
        SwCheckBox39.Name = "SwCheckBox39"
        SwCheckBox39.Size = New System.Drawing.Size(80, 24)
        SwCheckBox39.TabIndex = 85
        SwCheckBox39.Text = "Nasium"
        SwCheckBox39.UseVisualStyleBackColor = False
        SwCheckBox39.ZCheckedColor = 0
        SwCheckBox39.ZColumnName = "cerv_view_nasium"
        SwCheckBox39.ZControlId = 0
        SwCheckBox39.ZDatabaseValue = Nothing
        SwCheckBox39.ZIsKey = False
        SwCheckBox39.ZSaveValue = ""
        SwCheckBox39.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        SwCheckBox40.BackColor = System.Drawing.Color.Transparent
        SwCheckBox40.Location = New System.Drawing.Point(136, 80)
        SwCheckBox40.Name = "SwCheckBox40"
        SwCheckBox40.Size = New System.Drawing.Size(128, 24)
        SwCheckBox40.TabIndex = 84
        SwCheckBox40.Text = "Base Posterior"
        SwCheckBox40.UseVisualStyleBackColor = False
        SwCheckBox40.ZCheckedColor = 0
        SwCheckBox40.ZColumnName = "cerv_view_baseposterior"
        SwCheckBox40.ZControlId = 0
        SwCheckBox40.ZDatabaseValue = Nothing
        SwCheckBox40.ZIsKey = False
        SwCheckBox40.ZSaveValue = ""
        SwCheckBox40.ZTableName = Nothing
        '
        'SwTextBox39
        '
        SwTextBox39.Location = New System.Drawing.Point(256, 536)
        SwTextBox39.MaxLength = 25
        SwTextBox39.Name = "SwTextBox39"
        SwTextBox39.Size = New System.Drawing.Size(168, 24)
        SwTextBox39.TabIndex = 38
        SwTextBox39.Z_Val_FieldReference = Nothing
        SwTextBox39.Z_Val_MaskEdit = ""
        SwTextBox39.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        SwTextBox39.Z_Val_Required = False
        SwTextBox39.Z_Val_ShowErrorIcon = False
        SwTextBox39.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NoValidation
        SwTextBox39.Z_Val_ValidText = Nothing
        SwTextBox39.ZColumnName = "cerv_spondy_levels"
        SwTextBox39.ZControlId = 0
        SwTextBox39.ZDataType = Nothing
        SwTextBox39.ZIsKey = False
        SwTextBox39.ZNotesMiscKey = False
        SwTextBox39.ZScreenPartId = 0
        SwTextBox39.ZTableName = Nothing
        '
        'SwLabel75
        '
        SwLabel75.BackColor = System.Drawing.Color.Transparent
        SwLabel75.Location = New System.Drawing.Point(136, 536)
        SwLabel75.Name = "SwLabel75"
        SwLabel75.Size = New System.Drawing.Size(120, 23)
        SwLabel75.TabIndex = 37
        SwLabel75.Text = "Levels Involved:"
        SwLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel75.ZControlId = 0
        '
        'SwCheckBox28
        '
        SwCheckBox28.BackColor = System.Drawing.Color.Transparent
        SwCheckBox28.Location = New System.Drawing.Point(136, 112)
        SwCheckBox28.Name = "SwCheckBox28"
        SwCheckBox28.Size = New System.Drawing.Size(160, 24)
        SwCheckBox28.TabIndex = 11
        SwCheckBox28.Text = "Fracture"
        SwCheckBox28.UseVisualStyleBackColor = False
        SwCheckBox28.ZCheckedColor = 0
        SwCheckBox28.ZColumnName = "cerv_evid_fracture"
        SwCheckBox28.ZControlId = 0
        SwCheckBox28.ZDatabaseValue = Nothing
        SwCheckBox28.ZIsKey = False
        SwCheckBox28.ZSaveValue = ""
        SwCheckBox28.ZTableName = Nothing
        '
        'SwPanel19
        '
        SwPanel19.BackColor = System.Drawing.Color.Transparent
        SwPanel19.Controls.Add(SwRadioButton51)
        SwPanel19.Controls.Add(SwRadioButton52)
        SwPanel19.Controls.Add(SwRadioButton53)
        SwPanel19.Location = New System.Drawing.Point(136, 456)
        SwPanel19.Name = "SwPanel19"
        SwPanel19.Size = New System.Drawing.Size(392, 24)
        SwPanel19.TabIndex = 83
        SwPanel19.ZPanelType = 1
        '
        'SwRadioButton51
        '
        SwRadioButton51.BackColor = System.Drawing.Color.Transparent
        SwRadioButton51.Location = New System.Drawing.Point(280, 0)
        SwRadioButton51.Name = "SwRadioButton51"
        SwRadioButton51.Size = New System.Drawing.Size(88, 24)
        SwRadioButton51.TabIndex = 2
        SwRadioButton51.Text = "Severe"
        SwRadioButton51.UseVisualStyleBackColor = False
        SwRadioButton51.ZCheckedColor = 0
        SwRadioButton51.ZColumnName = "cerv_antalgia"
        SwRadioButton51.ZControlId = 0
        SwRadioButton51.ZDatabaseValue = Nothing
        SwRadioButton51.ZFamily = 0
        SwRadioButton51.ZIsKey = False
        SwRadioButton51.ZSaveValue = Nothing
        SwRadioButton51.ZTableName = Nothing
        '
        'SwRadioButton52
        '
        SwRadioButton52.BackColor = System.Drawing.Color.Transparent
        SwRadioButton52.Location = New System.Drawing.Point(160, 0)
        SwRadioButton52.Name = "SwRadioButton52"
        SwRadioButton52.Size = New System.Drawing.Size(96, 24)
        SwRadioButton52.TabIndex = 1
        SwRadioButton52.Text = "Moderate"
        SwRadioButton52.UseVisualStyleBackColor = False
        SwRadioButton52.ZCheckedColor = 0
        SwRadioButton52.ZColumnName = "cerv_antalgia"
        SwRadioButton52.ZControlId = 0
        SwRadioButton52.ZDatabaseValue = Nothing
        SwRadioButton52.ZFamily = 0
        SwRadioButton52.ZIsKey = False
        SwRadioButton52.ZSaveValue = Nothing
        SwRadioButton52.ZTableName = Nothing
        '
        'SwRadioButton53
        '
        SwRadioButton53.BackColor = System.Drawing.Color.Transparent
        SwRadioButton53.Location = New System.Drawing.Point(0, 0)
        SwRadioButton53.Name = "SwRadioButton53"
        SwRadioButton53.Size = New System.Drawing.Size(88, 24)
        SwRadioButton53.TabIndex = 0
        SwRadioButton53.Text = "Mild"
        SwRadioButton53.UseVisualStyleBackColor = False
        SwRadioButton53.ZCheckedColor = 0
        SwRadioButton53.ZColumnName = "cerv_antalgia"
        SwRadioButton53.ZControlId = 0
        SwRadioButton53.ZDatabaseValue = Nothing
        SwRadioButton53.ZFamily = 1
        SwRadioButton53.ZIsKey = False
        SwRadioButton53.ZSaveValue = Nothing
        SwRadioButton53.ZTableName = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
