Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI80 As System.Windows.Forms.Button
    Friend WithEvents CI79 As System.Windows.Forms.Button
    Friend WithEvents CI78 As System.Windows.Forms.Button
    Friend WithEvents CI77 As System.Windows.Forms.Button
    Friend WithEvents CI76 As System.Windows.Forms.Button
    Friend WithEvents CI75 As System.Windows.Forms.Button
    Friend WithEvents CI74 As System.Windows.Forms.Button
    Friend WithEvents CI73 As System.Windows.Forms.Button
    Friend WithEvents CI72 As System.Windows.Forms.Button
    Friend WithEvents CI71 As System.Windows.Forms.Button
    Friend WithEvents CI70 As System.Windows.Forms.Button
    Friend WithEvents CI69 As System.Windows.Forms.Button
    Friend WithEvents CI68 As System.Windows.Forms.Button
    Friend WithEvents CI67 As System.Windows.Forms.Button
    Friend WithEvents CI66 As System.Windows.Forms.Button
    Friend WithEvents CI65 As System.Windows.Forms.Button
    Friend WithEvents CI64 As System.Windows.Forms.Button
    Friend WithEvents CI63 As System.Windows.Forms.Button
    Friend WithEvents CI62 As System.Windows.Forms.Button
    Friend WithEvents CI61 As System.Windows.Forms.Button
    Friend WithEvents CI60 As System.Windows.Forms.Button
    Friend WithEvents CI59 As System.Windows.Forms.Button
    Friend WithEvents CI58 As System.Windows.Forms.Button
    Friend WithEvents CI57 As System.Windows.Forms.Button
    Friend WithEvents CI56 As System.Windows.Forms.Button
    Friend WithEvents CI55 As System.Windows.Forms.Button
    Friend WithEvents CI54 As System.Windows.Forms.Button
    Friend WithEvents CI53 As System.Windows.Forms.Button
    Friend WithEvents CI52 As System.Windows.Forms.Button
    Friend WithEvents CI51 As System.Windows.Forms.Button
    Friend WithEvents mainAddPanel As System.Windows.Forms.Panel
    Friend WithEvents CI50 As System.Windows.Forms.Button
    Friend WithEvents CI49 As System.Windows.Forms.Button
    Friend WithEvents CI48 As System.Windows.Forms.Button
    Friend WithEvents CI47 As System.Windows.Forms.Button
    Friend WithEvents CI46 As System.Windows.Forms.Button
    Friend WithEvents CI45 As System.Windows.Forms.Button
    Friend WithEvents CI44 As System.Windows.Forms.Button
End Class
