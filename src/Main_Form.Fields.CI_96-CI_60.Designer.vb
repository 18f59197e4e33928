Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI_96 As System.Windows.Forms.Button
    Friend WithEvents CI_95 As System.Windows.Forms.Button
    Friend WithEvents CI_94 As System.Windows.Forms.Button
    Friend WithEvents CI_93 As System.Windows.Forms.Button
    Friend WithEvents CI_92 As System.Windows.Forms.Button
    Friend WithEvents CI_91 As System.Windows.Forms.Button
    Friend WithEvents CI_90 As System.Windows.Forms.Button
    Friend WithEvents CI_89 As System.Windows.Forms.Button
    Friend WithEvents CI_88 As System.Windows.Forms.Button
    Friend WithEvents CI_87 As System.Windows.Forms.Button
    Friend WithEvents CI_86 As System.Windows.Forms.Button
    Friend WithEvents CI_85 As System.Windows.Forms.Button
    Friend WithEvents CI_84 As System.Windows.Forms.Button
    Friend WithEvents CI_83 As System.Windows.Forms.Button
    Friend WithEvents CI_82 As System.Windows.Forms.Button
    Friend WithEvents CI_81 As System.Windows.Forms.Button
    Friend WithEvents CI_80 As System.Windows.Forms.Button
    Friend WithEvents CI_79 As System.Windows.Forms.Button
    Friend WithEvents CI_78 As System.Windows.Forms.Button
    Friend WithEvents CI_77 As System.Windows.Forms.Button
    Friend WithEvents CI_76 As System.Windows.Forms.Button
    Friend WithEvents CI_75 As System.Windows.Forms.Button
    Friend WithEvents CI_74 As System.Windows.Forms.Button
    Friend WithEvents CI_73 As System.Windows.Forms.Button
    Friend WithEvents CI_72 As System.Windows.Forms.Button
    Friend WithEvents CI_71 As System.Windows.Forms.Button
    Friend WithEvents CI_70 As System.Windows.Forms.Button
    Friend WithEvents CI_69 As System.Windows.Forms.Button
    Friend WithEvents CI_68 As System.Windows.Forms.Button
    Friend WithEvents CI_67 As System.Windows.Forms.Button
    Friend WithEvents CI_66 As System.Windows.Forms.Button
    Friend WithEvents CI_65 As System.Windows.Forms.Button
    Friend WithEvents CI_64 As System.Windows.Forms.Button
    Friend WithEvents CI_63 As System.Windows.Forms.Button
    Friend WithEvents CI_62 As System.Windows.Forms.Button
    Friend WithEvents CI_61 As System.Windows.Forms.Button
    Friend WithEvents CI_60 As System.Windows.Forms.Button
End Class
