Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnDigitalInput10Read As dragonGB.dragonGB
    Friend WithEvents lblDigitalInput9 As dragonGL.dragonGL
    Friend WithEvents txtDigitalInput9 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalInput9Read As dragonGB.dragonGB
    Friend WithEvents lblDigitalInput8 As dragonGL.dragonGL
    Friend WithEvents txtDigitalInput8 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalInput8Read As dragonGB.dragonGB
    Friend WithEvents lblDigitalInput15 As dragonGL.dragonGL
    Friend WithEvents txtDigitalInput15 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalInput15Read As dragonGB.dragonGB
    Friend WithEvents lblDigitalInput14 As dragonGL.dragonGL
    Friend WithEvents txtDigitalInput14 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalInput14Read As dragonGB.dragonGB
    Friend WithEvents lblDigitalInput13 As dragonGL.dragonGL
    Friend WithEvents txtDigitalInput13 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalInput13Read As dragonGB.dragonGB
    Friend WithEvents lblDigitalInput12 As dragonGL.dragonGL
    Friend WithEvents txtDigitalInput12 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalInput12Read As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutputSetAll As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput0 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput0 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutputClearAll As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput0Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput0Set As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput1Set As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput1 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput1 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutput1Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput2Set As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput2 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput2 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutput2Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput3Set As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput3 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput3 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutput3Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput7Set As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput7 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput7 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutput7Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput6Set As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput6 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput6 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutput6Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput5Set As dragonGB.dragonGB
    Friend WithEvents lblDigitalOutput5 As dragonGL.dragonGL
    Friend WithEvents txtDigitalOutput5 As System.Windows.Forms.TextBox
    Friend WithEvents btnDigitalOutput5Clear As dragonGB.dragonGB
    Friend WithEvents btnDigitalOutput4Set As dragonGB.dragonGB

End Class
