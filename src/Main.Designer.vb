Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI142 As System.Windows.Forms.Button
    Friend WithEvents CI141 As System.Windows.Forms.Button
    Friend WithEvents CI140 As System.Windows.Forms.Button
    Friend WithEvents CI139 As System.Windows.Forms.Button
    Friend WithEvents CI138 As System.Windows.Forms.Button
    Friend WithEvents CI137 As System.Windows.Forms.Button
    Friend WithEvents CI136 As System.Windows.Forms.Button
    Friend WithEvents CI135 As System.Windows.Forms.Button
    Friend WithEvents CI134 As System.Windows.Forms.Button
    Friend WithEvents CI133 As System.Windows.Forms.Button
    Friend WithEvents CI132 As System.Windows.Forms.Button
    Friend WithEvents CI131 As System.Windows.Forms.Button
    Friend WithEvents CI130 As System.Windows.Forms.Button
    Friend WithEvents CI129 As System.Windows.Forms.Button
    Friend WithEvents CI128 As System.Windows.Forms.Button
    Friend WithEvents CI127 As System.Windows.Forms.Button
    Friend WithEvents CI126 As System.Windows.Forms.Button
    Friend WithEvents CI125 As System.Windows.Forms.Button
    Friend WithEvents CI124 As System.Windows.Forms.Button
    Friend WithEvents CI123 As System.Windows.Forms.Button
    Friend WithEvents CI122 As System.Windows.Forms.Button
    Friend WithEvents CI121 As System.Windows.Forms.Button
    Friend WithEvents CI120 As System.Windows.Forms.Button
    Friend WithEvents CI119 As System.Windows.Forms.Button
    Friend WithEvents CI118 As System.Windows.Forms.Button
    Friend WithEvents CI117 As System.Windows.Forms.Button
    Friend WithEvents CI116 As System.Windows.Forms.Button
    Friend WithEvents CI115 As System.Windows.Forms.Button
    Friend WithEvents CI114 As System.Windows.Forms.Button
    Friend WithEvents CI113 As System.Windows.Forms.Button
    Friend WithEvents CI112 As System.Windows.Forms.Button
    Friend WithEvents CI111 As System.Windows.Forms.Button
    Friend WithEvents CI110 As System.Windows.Forms.Button
    Friend WithEvents CI109 As System.Windows.Forms.Button
    Friend WithEvents CI108 As System.Windows.Forms.Button
    Friend WithEvents CI107 As System.Windows.Forms.Button
    Friend WithEvents CI106 As System.Windows.Forms.Button
    Friend WithEvents CI105 As System.Windows.Forms.Button
End Class
