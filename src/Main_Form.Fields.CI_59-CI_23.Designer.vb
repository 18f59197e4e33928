Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI_59 As System.Windows.Forms.Button
    Friend WithEvents CI_58 As System.Windows.Forms.Button
    Friend WithEvents CI_57 As System.Windows.Forms.Button
    Friend WithEvents CI_56 As System.Windows.Forms.Button
    Friend WithEvents CI_55 As System.Windows.Forms.Button
    Friend WithEvents CI_54 As System.Windows.Forms.Button
    Friend WithEvents CI_53 As System.Windows.Forms.Button
    Friend WithEvents CI_52 As System.Windows.Forms.Button
    Friend WithEvents CI_51 As System.Windows.Forms.Button
    Friend WithEvents MainPanelForKeys As System.Windows.Forms.Panel
    Friend WithEvents CI_50 As System.Windows.Forms.Button
    Friend WithEvents CI_49 As System.Windows.Forms.Button
    Friend WithEvents CI_48 As System.Windows.Forms.Button
    Friend WithEvents CI_47 As System.Windows.Forms.Button
    Friend WithEvents CI_46 As System.Windows.Forms.Button
    Friend WithEvents CI_45 As System.Windows.Forms.Button
    Friend WithEvents CI_44 As System.Windows.Forms.Button
    Friend WithEvents CI_43 As System.Windows.Forms.Button
    Friend WithEvents CI_42 As System.Windows.Forms.Button
    Friend WithEvents CI_41 As System.Windows.Forms.Button
    Friend WithEvents CI_40 As System.Windows.Forms.Button
    Friend WithEvents CI_39 As System.Windows.Forms.Button
    Friend WithEvents CI_38 As System.Windows.Forms.Button
    Friend WithEvents CI_37 As System.Windows.Forms.Button
    Friend WithEvents CI_36 As System.Windows.Forms.Button
    Friend WithEvents CI_35 As System.Windows.Forms.Button
    Friend WithEvents CI_34 As System.Windows.Forms.Button
    Friend WithEvents CI_33 As System.Windows.Forms.Button
    Friend WithEvents CI_32 As System.Windows.Forms.Button
    Friend WithEvents CI_31 As System.Windows.Forms.Button
    Friend WithEvents CI_30 As System.Windows.Forms.Button
    Friend WithEvents CI_29 As System.Windows.Forms.Button
    Friend WithEvents CI_28 As System.Windows.Forms.Button
    Friend WithEvents CI_27 As System.Windows.Forms.Button
    Friend WithEvents CI_26 As System.Windows.Forms.Button
    Friend WithEvents CI_25 As System.Windows.Forms.Button
    Friend WithEvents CI_24 As System.Windows.Forms.Button
    Friend WithEvents CI_23 As System.Windows.Forms.Button
End Class
