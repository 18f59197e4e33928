Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI167 As System.Windows.Forms.Button
    Friend WithEvents CI166 As System.Windows.Forms.Button
    Friend WithEvents CI165 As System.Windows.Forms.Button
    Friend WithEvents CI164 As System.Windows.Forms.Button
    Friend WithEvents CI163 As System.Windows.Forms.Button
    Friend WithEvents CI162 As System.Windows.Forms.Button
    Friend WithEvents CI161 As System.Windows.Forms.Button
    Friend WithEvents CI160 As System.Windows.Forms.Button
    Friend WithEvents CI159 As System.Windows.Forms.Button
    Friend WithEvents CI158 As System.Windows.Forms.Button
    Friend WithEvents CI157 As System.Windows.Forms.Button
    Friend WithEvents CI156 As System.Windows.Forms.Button
    Friend WithEvents CI155 As System.Windows.Forms.Button
    Friend WithEvents CI154 As System.Windows.Forms.Button
    Friend WithEvents CI153 As System.Windows.Forms.Button
    Friend WithEvents CI152 As System.Windows.Forms.Button
    Friend WithEvents CI151 As System.Windows.Forms.Button
    Friend WithEvents AddPanel1 As System.Windows.Forms.Panel
    Friend WithEvents CI100 As System.Windows.Forms.Button
    Friend WithEvents CI99 As System.Windows.Forms.Button
    Friend WithEvents CI98 As System.Windows.Forms.Button
    Friend WithEvents CI97 As System.Windows.Forms.Button
    Friend WithEvents CI96 As System.Windows.Forms.Button
    Friend WithEvents CI95 As System.Windows.Forms.Button
    Friend WithEvents CI94 As System.Windows.Forms.Button
    Friend WithEvents CI93 As System.Windows.Forms.Button
    Friend WithEvents CI92 As System.Windows.Forms.Button
    Friend WithEvents CI91 As System.Windows.Forms.Button
    Friend WithEvents CI90 As System.Windows.Forms.Button
    Friend WithEvents CI89 As System.Windows.Forms.Button
    Friend WithEvents CI88 As System.Windows.Forms.Button
    Friend WithEvents CI87 As System.Windows.Forms.Button
    Friend WithEvents CI86 As System.Windows.Forms.Button
    Friend WithEvents CI85 As System.Windows.Forms.Button
    Friend WithEvents CI84 As System.Windows.Forms.Button
    Friend WithEvents CI83 As System.Windows.Forms.Button
    Friend WithEvents CI82 As System.Windows.Forms.Button
    Friend WithEvents CI81 As System.Windows.Forms.Button
End Class
