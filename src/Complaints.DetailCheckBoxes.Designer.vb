Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Friend WithEvents cbPal4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRad8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSid1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbTim18 As Melralin.Solutions.swWindowControls.swCheckBox
End Class
