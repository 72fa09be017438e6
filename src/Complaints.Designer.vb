Partial Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Friend WithEvents cbQua4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbQua3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbQua2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbQua1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPro1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbPal5 As Melralin.Solutions.swWindowControls.swCheckBox
End Class
