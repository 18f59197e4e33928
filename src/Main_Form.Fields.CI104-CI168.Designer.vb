Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI104 As System.Windows.Forms.Button
    Friend WithEvents CI103 As System.Windows.Forms.Button
    Friend WithEvents CI102 As System.Windows.Forms.Button
    Friend WithEvents CI101 As System.Windows.Forms.Button
    Friend WithEvents AddPanel3 As System.Windows.Forms.Panel
    Friend WithEvents CI200 As System.Windows.Forms.Button
    Friend WithEvents CI199 As System.Windows.Forms.Button
    Friend WithEvents CI198 As System.Windows.Forms.Button
    Friend WithEvents CI197 As System.Windows.Forms.Button
    Friend WithEvents CI196 As System.Windows.Forms.Button
    Friend WithEvents CI195 As System.Windows.Forms.Button
    Friend WithEvents CI194 As System.Windows.Forms.Button
    Friend WithEvents CI193 As System.Windows.Forms.Button
    Friend WithEvents CI192 As System.Windows.Forms.Button
    Friend WithEvents CI191 As System.Windows.Forms.Button
    Friend WithEvents CI190 As System.Windows.Forms.Button
    Friend WithEvents CI189 As System.Windows.Forms.Button
    Friend WithEvents CI188 As System.Windows.Forms.Button
    Friend WithEvents CI187 As System.Windows.Forms.Button
    Friend WithEvents CI186 As System.Windows.Forms.Button
    Friend WithEvents CI185 As System.Windows.Forms.Button
    Friend WithEvents CI184 As System.Windows.Forms.Button
    Friend WithEvents CI183 As System.Windows.Forms.Button
    Friend WithEvents CI182 As System.Windows.Forms.Button
    Friend WithEvents CI181 As System.Windows.Forms.Button
    Friend WithEvents CI180 As System.Windows.Forms.Button
    Friend WithEvents CI179 As System.Windows.Forms.Button
    Friend WithEvents CI178 As System.Windows.Forms.Button
    Friend WithEvents CI177 As System.Windows.Forms.Button
    Friend WithEvents CI176 As System.Windows.Forms.Button
    Friend WithEvents CI175 As System.Windows.Forms.Button
    Friend WithEvents CI174 As System.Windows.Forms.Button
    Friend WithEvents CI173 As System.Windows.Forms.Button
    Friend WithEvents CI172 As System.Windows.Forms.Button
    Friend WithEvents CI171 As System.Windows.Forms.Button
    Friend WithEvents CI170 As System.Windows.Forms.Button
    Friend WithEvents CI169 As System.Windows.Forms.Button
    Friend WithEvents CI168 As System.Windows.Forms.Button

End Class
