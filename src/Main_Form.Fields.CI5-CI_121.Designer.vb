Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI5 As System.Windows.Forms.Button
    Friend WithEvents CI4 As System.Windows.Forms.Button
    Friend WithEvents CI3 As System.Windows.Forms.Button
    Friend WithEvents CI2 As System.Windows.Forms.Button
    Friend WithEvents CI1 As System.Windows.Forms.Button
    Friend WithEvents lbChainInd As System.Windows.Forms.Label
    Friend WithEvents tabCtrl_ As System.Windows.Forms.TabControl
    Friend WithEvents AddPanelForKeys2 As System.Windows.Forms.Panel
    Friend WithEvents CI_150 As System.Windows.Forms.Button
    Friend WithEvents CI_149 As System.Windows.Forms.Button
    Friend WithEvents CI_148 As System.Windows.Forms.Button
    Friend WithEvents CI_147 As System.Windows.Forms.Button
    Friend WithEvents CI_146 As System.Windows.Forms.Button
    Friend WithEvents CI_145 As System.Windows.Forms.Button
    Friend WithEvents CI_144 As System.Windows.Forms.Button
    Friend WithEvents CI_143 As System.Windows.Forms.Button
    Friend WithEvents CI_142 As System.Windows.Forms.Button
    Friend WithEvents CI_141 As System.Windows.Forms.Button
    Friend WithEvents CI_140 As System.Windows.Forms.Button
    Friend WithEvents CI_139 As System.Windows.Forms.Button
    Friend WithEvents CI_138 As System.Windows.Forms.Button
    Friend WithEvents CI_137 As System.Windows.Forms.Button
    Friend WithEvents CI_136 As System.Windows.Forms.Button
    Friend WithEvents CI_135 As System.Windows.Forms.Button
    Friend WithEvents CI_134 As System.Windows.Forms.Button
    Friend WithEvents CI_133 As System.Windows.Forms.Button
    Friend WithEvents CI_132 As System.Windows.Forms.Button
    Friend WithEvents CI_131 As System.Windows.Forms.Button
    Friend WithEvents CI_130 As System.Windows.Forms.Button
    Friend WithEvents CI_129 As System.Windows.Forms.Button
    Friend WithEvents CI_128 As System.Windows.Forms.Button
    Friend WithEvents CI_127 As System.Windows.Forms.Button
    Friend WithEvents CI_126 As System.Windows.Forms.Button
    Friend WithEvents CI_125 As System.Windows.Forms.Button
    Friend WithEvents CI_124 As System.Windows.Forms.Button
    Friend WithEvents CI_123 As System.Windows.Forms.Button
    Friend WithEvents CI_122 As System.Windows.Forms.Button
    Friend WithEvents CI_121 As System.Windows.Forms.Button

End Class
