Namespace gp
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GlassButton1 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton2 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton3 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton4 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton5 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton6 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton7 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton8 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton9 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton10 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton11 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton12 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton13 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton14 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton15 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton16 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton17 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton18 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton19 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton20 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton21 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton22 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton23 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton24 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton25 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton26 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton27 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton28 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton29 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton30 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton31 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton32 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton33 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton34 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton35 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton36 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton37 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton38 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton39 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton40 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton41 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton42 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton43 As EnhancedGlassButton.GlassButton
End Class
End Namespace
