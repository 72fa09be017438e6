Partial Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Friend WithEvents rbLocCenter As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents cbAfterAccident As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTimeOfAccident As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents lblAreaClicked As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents rbLocBilateral As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents cmbPainType As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwPanel4 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents rbConstant As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbFrequent As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbIntermittent As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbOccasional As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents cbNewCondition As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cmbBodySide As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents rbSevMildMod As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbSevModerateSev As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents txtOtherConditions As System.Windows.Forms.TextBox
    Friend WithEvents pbAddOtherConditions As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents fgOtherComplaints As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents fgLegend As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnScrollDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnScrollUp As Melralin.Solutions.swWindowControls.swButtonGeneric
End Class
