Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI_120 As System.Windows.Forms.Button
    Friend WithEvents CI_119 As System.Windows.Forms.Button
    Friend WithEvents CI_118 As System.Windows.Forms.Button
    Friend WithEvents CI_117 As System.Windows.Forms.Button
    Friend WithEvents CI_116 As System.Windows.Forms.Button
    Friend WithEvents CI_115 As System.Windows.Forms.Button
    Friend WithEvents CI_114 As System.Windows.Forms.Button
    Friend WithEvents CI_113 As System.Windows.Forms.Button
    Friend WithEvents CI_112 As System.Windows.Forms.Button
    Friend WithEvents CI_111 As System.Windows.Forms.Button
    Friend WithEvents CI_110 As System.Windows.Forms.Button
    Friend WithEvents CI_109 As System.Windows.Forms.Button
    Friend WithEvents CI_108 As System.Windows.Forms.Button
    Friend WithEvents CI_107 As System.Windows.Forms.Button
    Friend WithEvents CI_106 As System.Windows.Forms.Button
    Friend WithEvents CI_105 As System.Windows.Forms.Button
    Friend WithEvents CI_104 As System.Windows.Forms.Button
    Friend WithEvents CI_103 As System.Windows.Forms.Button
    Friend WithEvents CI_102 As System.Windows.Forms.Button
    Friend WithEvents CI_101 As System.Windows.Forms.Button
    Friend WithEvents AddPanelForKeys3 As System.Windows.Forms.Panel
    Friend WithEvents CI_200 As System.Windows.Forms.Button
    Friend WithEvents CI_199 As System.Windows.Forms.Button
    Friend WithEvents CI_198 As System.Windows.Forms.Button
    Friend WithEvents CI_197 As System.Windows.Forms.Button
    Friend WithEvents CI_196 As System.Windows.Forms.Button
    Friend WithEvents CI_195 As System.Windows.Forms.Button
    Friend WithEvents CI_194 As System.Windows.Forms.Button
    Friend WithEvents CI_193 As System.Windows.Forms.Button
    Friend WithEvents CI_192 As System.Windows.Forms.Button
    Friend WithEvents CI_191 As System.Windows.Forms.Button
    Friend WithEvents CI_190 As System.Windows.Forms.Button
    Friend WithEvents CI_189 As System.Windows.Forms.Button
    Friend WithEvents CI_188 As System.Windows.Forms.Button
    Friend WithEvents CI_187 As System.Windows.Forms.Button
    Friend WithEvents CI_186 As System.Windows.Forms.Button
    Friend WithEvents CI_185 As System.Windows.Forms.Button
    Friend WithEvents CI_184 As System.Windows.Forms.Button
End Class
