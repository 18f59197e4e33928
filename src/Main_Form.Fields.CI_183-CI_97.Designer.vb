Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI_183 As System.Windows.Forms.Button
    Friend WithEvents CI_182 As System.Windows.Forms.Button
    Friend WithEvents CI_181 As System.Windows.Forms.Button
    Friend WithEvents CI_180 As System.Windows.Forms.Button
    Friend WithEvents CI_179 As System.Windows.Forms.Button
    Friend WithEvents CI_178 As System.Windows.Forms.Button
    Friend WithEvents CI_177 As System.Windows.Forms.Button
    Friend WithEvents CI_176 As System.Windows.Forms.Button
    Friend WithEvents CI_175 As System.Windows.Forms.Button
    Friend WithEvents CI_174 As System.Windows.Forms.Button
    Friend WithEvents CI_173 As System.Windows.Forms.Button
    Friend WithEvents CI_172 As System.Windows.Forms.Button
    Friend WithEvents CI_171 As System.Windows.Forms.Button
    Friend WithEvents CI_170 As System.Windows.Forms.Button
    Friend WithEvents CI_169 As System.Windows.Forms.Button
    Friend WithEvents CI_168 As System.Windows.Forms.Button
    Friend WithEvents CI_167 As System.Windows.Forms.Button
    Friend WithEvents CI_166 As System.Windows.Forms.Button
    Friend WithEvents CI_165 As System.Windows.Forms.Button
    Friend WithEvents CI_164 As System.Windows.Forms.Button
    Friend WithEvents CI_163 As System.Windows.Forms.Button
    Friend WithEvents CI_162 As System.Windows.Forms.Button
    Friend WithEvents CI_161 As System.Windows.Forms.Button
    Friend WithEvents CI_160 As System.Windows.Forms.Button
    Friend WithEvents CI_159 As System.Windows.Forms.Button
    Friend WithEvents CI_158 As System.Windows.Forms.Button
    Friend WithEvents CI_157 As System.Windows.Forms.Button
    Friend WithEvents CI_156 As System.Windows.Forms.Button
    Friend WithEvents CI_155 As System.Windows.Forms.Button
    Friend WithEvents CI_154 As System.Windows.Forms.Button
    Friend WithEvents CI_153 As System.Windows.Forms.Button
    Friend WithEvents CI_152 As System.Windows.Forms.Button
    Friend WithEvents CI_151 As System.Windows.Forms.Button
    Friend WithEvents AddPanelForKeys1 As System.Windows.Forms.Panel
    Friend WithEvents CI_100 As System.Windows.Forms.Button
    Friend WithEvents CI_99 As System.Windows.Forms.Button
    Friend WithEvents CI_98 As System.Windows.Forms.Button
    Friend WithEvents CI_97 As System.Windows.Forms.Button
End Class
