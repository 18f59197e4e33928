Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents CI142 As Button
    Friend WithEvents CI141 As Button
    Friend WithEvents CI140 As Button
    Friend WithEvents CI139 As Button
    Friend WithEvents CI138 As Button
    Friend WithEvents CI137 As Button
    Friend WithEvents CI136 As Button
    Friend WithEvents CI135 As Button
    Friend WithEvents CI134 As Button
    Friend WithEvents CI133 As Button
    Friend WithEvents CI132 As Button
    Friend WithEvents CI131 As Button
    Friend WithEvents CI130 As Button
    Friend WithEvents CI129 As Button
    Friend WithEvents CI128 As Button
    Friend WithEvents CI127 As Button
    Friend WithEvents CI126 As Button
    Friend WithEvents CI125 As Button
    Friend WithEvents CI124 As Button
    Friend WithEvents CI123 As Button
    Friend WithEvents CI122 As Button
    Friend WithEvents CI121 As Button
    Friend WithEvents CI120 As Button
    Friend WithEvents CI119 As Button
    Friend WithEvents CI118 As Button
    Friend WithEvents CI117 As Button
    Friend WithEvents CI116 As Button
    Friend WithEvents CI115 As Button
    Friend WithEvents CI114 As Button
    Friend WithEvents CI113 As Button
    Friend WithEvents CI112 As Button
    Friend WithEvents CI111 As Button
    Friend WithEvents CI110 As Button
    Friend WithEvents CI109 As Button
    Friend WithEvents CI108 As Button
    Friend WithEvents CI107 As Button
    Friend WithEvents CI106 As Button
    Friend WithEvents CI105 As Button
End Class
