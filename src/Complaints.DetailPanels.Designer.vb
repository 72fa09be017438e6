Partial Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Friend WithEvents cbTim17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents XpTiming As UIComponents.XPPanel
    Friend WithEvents XpRadiating As UIComponents.XPPanel
    Friend WithEvents XpQuality As UIComponents.XPPanel
    Friend WithEvents XpProvocative As UIComponents.XPPanel
    Friend WithEvents XpPallative As UIComponents.XPPanel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlOverallPain As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel11 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents lblHeadache As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SwPanel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbSave As Melralin.Solutions.swWindowControls.swButtonSave
    Friend WithEvents ilpSideEffects As UIComponents.ItemLayoutPanel
    Friend WithEvents ilpTiming As UIComponents.ItemLayoutPanel
    Friend WithEvents ilpRadiating As UIComponents.ItemLayoutPanel
    Friend WithEvents ilpQuality As UIComponents.ItemLayoutPanel
    Friend WithEvents ilpProvocative As UIComponents.ItemLayoutPanel
    Friend WithEvents ilpPallative As UIComponents.ItemLayoutPanel
    Friend WithEvents xpSpecifics As UIComponents.XPPanel
    Friend WithEvents cbSpe20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSpe13 As Melralin.Solutions.swWindowControls.swCheckBox

End Class
