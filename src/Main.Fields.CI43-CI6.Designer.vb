Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI43 As System.Windows.Forms.Button
    Friend WithEvents CI42 As System.Windows.Forms.Button
    Friend WithEvents CI41 As System.Windows.Forms.Button
    Friend WithEvents CI40 As System.Windows.Forms.Button
    Friend WithEvents CI39 As System.Windows.Forms.Button
    Friend WithEvents CI38 As System.Windows.Forms.Button
    Friend WithEvents CI37 As System.Windows.Forms.Button
    Friend WithEvents CI36 As System.Windows.Forms.Button
    Friend WithEvents CI35 As System.Windows.Forms.Button
    Friend WithEvents CI34 As System.Windows.Forms.Button
    Friend WithEvents CI33 As System.Windows.Forms.Button
    Friend WithEvents CI32 As System.Windows.Forms.Button
    Friend WithEvents CI31 As System.Windows.Forms.Button
    Friend WithEvents CI30 As System.Windows.Forms.Button
    Friend WithEvents CI29 As System.Windows.Forms.Button
    Friend WithEvents CI28 As System.Windows.Forms.Button
    Friend WithEvents CI27 As System.Windows.Forms.Button
    Friend WithEvents CI26 As System.Windows.Forms.Button
    Friend WithEvents CI25 As System.Windows.Forms.Button
    Friend WithEvents CI24 As System.Windows.Forms.Button
    Friend WithEvents CI23 As System.Windows.Forms.Button
    Friend WithEvents CI22 As System.Windows.Forms.Button
    Friend WithEvents CI21 As System.Windows.Forms.Button
    Friend WithEvents CI20 As System.Windows.Forms.Button
    Friend WithEvents CI19 As System.Windows.Forms.Button
    Friend WithEvents CI18 As System.Windows.Forms.Button
    Friend WithEvents CI17 As System.Windows.Forms.Button
    Friend WithEvents CI16 As System.Windows.Forms.Button
    Friend WithEvents CI15 As System.Windows.Forms.Button
    Friend WithEvents CI14 As System.Windows.Forms.Button
    Friend WithEvents CI13 As System.Windows.Forms.Button
    Friend WithEvents CI12 As System.Windows.Forms.Button
    Friend WithEvents CI11 As System.Windows.Forms.Button
    Friend WithEvents CI10 As System.Windows.Forms.Button
    Friend WithEvents CI9 As System.Windows.Forms.Button
    Friend WithEvents CI8 As System.Windows.Forms.Button
    Friend WithEvents CI7 As System.Windows.Forms.Button
    Friend WithEvents CI6 As System.Windows.Forms.Button
End Class
