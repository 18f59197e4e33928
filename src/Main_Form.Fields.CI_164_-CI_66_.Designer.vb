Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI_164_ As System.Windows.Forms.Button
    Friend WithEvents CI_163_ As System.Windows.Forms.Button
    Friend WithEvents CI_162_ As System.Windows.Forms.Button
    Friend WithEvents CI_161_ As System.Windows.Forms.Button
    Friend WithEvents CI_160_ As System.Windows.Forms.Button
    Friend WithEvents CI_159_ As System.Windows.Forms.Button
    Friend WithEvents CI_158_ As System.Windows.Forms.Button
    Friend WithEvents CI_157_ As System.Windows.Forms.Button
    Friend WithEvents CI_156_ As System.Windows.Forms.Button
    Friend WithEvents CI_155_ As System.Windows.Forms.Button
    Friend WithEvents CI_154_ As System.Windows.Forms.Button
    Friend WithEvents CI_153_ As System.Windows.Forms.Button
    Friend WithEvents CI_152_ As System.Windows.Forms.Button
    Friend WithEvents CI_151_ As System.Windows.Forms.Button
    Friend WithEvents AddPanelForCC1 As System.Windows.Forms.Panel
    Friend WithEvents CI_100_ As System.Windows.Forms.Button
    Friend WithEvents CI_99_ As System.Windows.Forms.Button
    Friend WithEvents CI_98_ As System.Windows.Forms.Button
    Friend WithEvents CI_97_ As System.Windows.Forms.Button
    Friend WithEvents CI_96_ As System.Windows.Forms.Button
    Friend WithEvents CI_95_ As System.Windows.Forms.Button
    Friend WithEvents CI_94_ As System.Windows.Forms.Button
    Friend WithEvents CI_93_ As System.Windows.Forms.Button
    Friend WithEvents CI_92_ As System.Windows.Forms.Button
    Friend WithEvents CI_91_ As System.Windows.Forms.Button
    Friend WithEvents CI_90_ As System.Windows.Forms.Button
    Friend WithEvents CI_89_ As System.Windows.Forms.Button
    Friend WithEvents CI_88_ As System.Windows.Forms.Button
    Friend WithEvents CI_87_ As System.Windows.Forms.Button
    Friend WithEvents CI_86_ As System.Windows.Forms.Button
    Friend WithEvents CI_85_ As System.Windows.Forms.Button
    Friend WithEvents CI_84_ As System.Windows.Forms.Button
    Friend WithEvents CI_83_ As System.Windows.Forms.Button
    Friend WithEvents CI_82_ As System.Windows.Forms.Button
    Friend WithEvents CI_81_ As System.Windows.Forms.Button
    Friend WithEvents CI_80_ As System.Windows.Forms.Button
    Friend WithEvents CI_79_ As System.Windows.Forms.Button
    Friend WithEvents CI_78_ As System.Windows.Forms.Button
    Friend WithEvents CI_77_ As System.Windows.Forms.Button
    Friend WithEvents CI_76_ As System.Windows.Forms.Button
    Friend WithEvents CI_75_ As System.Windows.Forms.Button
    Friend WithEvents CI_74_ As System.Windows.Forms.Button
    Friend WithEvents CI_73_ As System.Windows.Forms.Button
    Friend WithEvents CI_72_ As System.Windows.Forms.Button
    Friend WithEvents CI_71_ As System.Windows.Forms.Button
    Friend WithEvents CI_70_ As System.Windows.Forms.Button
    Friend WithEvents CI_69_ As System.Windows.Forms.Button
    Friend WithEvents CI_68_ As System.Windows.Forms.Button
    Friend WithEvents CI_67_ As System.Windows.Forms.Button
    Friend WithEvents CI_66_ As System.Windows.Forms.Button

End Class
