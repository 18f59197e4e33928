Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'CI_180_
        '
        Me.CI_180_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_180_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_180_.Location = New System.Drawing.Point(113, 252)
        Me.CI_180_.Name = "CI_180_"
        Me.CI_180_.Size = New System.Drawing.Size(42, 26)
        Me.CI_180_.TabIndex = 177
        Me.CI_180_.Text = "180"
        Me.CI_180_.UseVisualStyleBackColor = True
        '
        'CI_179_
        '
        Me.CI_179_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_179_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_179_.Location = New System.Drawing.Point(113, 224)
        Me.CI_179_.Name = "CI_179_"
        Me.CI_179_.Size = New System.Drawing.Size(42, 26)
        Me.CI_179_.TabIndex = 176
        Me.CI_179_.Text = "179"
        Me.CI_179_.UseVisualStyleBackColor = True
        '
        'CI_178_
        '
        Me.CI_178_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_178_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_178_.Location = New System.Drawing.Point(113, 196)
        Me.CI_178_.Name = "CI_178_"
        Me.CI_178_.Size = New System.Drawing.Size(42, 26)
        Me.CI_178_.TabIndex = 175
        Me.CI_178_.Text = "178"
        Me.CI_178_.UseVisualStyleBackColor = True
        '
        'CI_177_
        '
        Me.CI_177_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_177_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_177_.Location = New System.Drawing.Point(113, 168)
        Me.CI_177_.Name = "CI_177_"
        Me.CI_177_.Size = New System.Drawing.Size(42, 26)
        Me.CI_177_.TabIndex = 174
        Me.CI_177_.Text = "177"
        Me.CI_177_.UseVisualStyleBackColor = True
        '
        'CI_176_
        '
        Me.CI_176_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_176_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_176_.Location = New System.Drawing.Point(113, 140)
        Me.CI_176_.Name = "CI_176_"
        Me.CI_176_.Size = New System.Drawing.Size(42, 26)
        Me.CI_176_.TabIndex = 173
        Me.CI_176_.Text = "176"
        Me.CI_176_.UseVisualStyleBackColor = True
        '
        'CI_175_
        '
        Me.CI_175_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_175_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_175_.Location = New System.Drawing.Point(113, 112)
        Me.CI_175_.Name = "CI_175_"
        Me.CI_175_.Size = New System.Drawing.Size(42, 26)
        Me.CI_175_.TabIndex = 172
        Me.CI_175_.Text = "175"
        Me.CI_175_.UseVisualStyleBackColor = True
        '
        'CI_174_
        '
        Me.CI_174_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_174_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_174_.Location = New System.Drawing.Point(113, 85)
        Me.CI_174_.Name = "CI_174_"
        Me.CI_174_.Size = New System.Drawing.Size(42, 26)
        Me.CI_174_.TabIndex = 171
        Me.CI_174_.Text = "174"
        Me.CI_174_.UseVisualStyleBackColor = True
        '
        'CI_173_
        '
        Me.CI_173_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_173_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_173_.Location = New System.Drawing.Point(113, 57)
        Me.CI_173_.Name = "CI_173_"
        Me.CI_173_.Size = New System.Drawing.Size(42, 26)
        Me.CI_173_.TabIndex = 170
        Me.CI_173_.Text = "173"
        Me.CI_173_.UseVisualStyleBackColor = True
        '
        'CI_172_
        '
        Me.CI_172_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_172_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_172_.Location = New System.Drawing.Point(113, 29)
        Me.CI_172_.Name = "CI_172_"
        Me.CI_172_.Size = New System.Drawing.Size(42, 26)
        Me.CI_172_.TabIndex = 169
        Me.CI_172_.Text = "172"
        Me.CI_172_.UseVisualStyleBackColor = True
        '
        'CI_171_
        '
        Me.CI_171_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_171_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_171_.Location = New System.Drawing.Point(113, 2)
        Me.CI_171_.Name = "CI_171_"
        Me.CI_171_.Size = New System.Drawing.Size(42, 26)
        Me.CI_171_.TabIndex = 168
        Me.CI_171_.Text = "171"
        Me.CI_171_.UseVisualStyleBackColor = True
        '
        'CI_170_
        '
        Me.CI_170_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_170_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_170_.Location = New System.Drawing.Point(58, 252)
        Me.CI_170_.Name = "CI_170_"
        Me.CI_170_.Size = New System.Drawing.Size(42, 26)
        Me.CI_170_.TabIndex = 167
        Me.CI_170_.Text = "170"
        Me.CI_170_.UseVisualStyleBackColor = True
        '
        'CI_169_
        '
        Me.CI_169_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_169_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_169_.Location = New System.Drawing.Point(58, 224)
        Me.CI_169_.Name = "CI_169_"
        Me.CI_169_.Size = New System.Drawing.Size(42, 26)
        Me.CI_169_.TabIndex = 166
        Me.CI_169_.Text = "169"
        Me.CI_169_.UseVisualStyleBackColor = True
        '
        'CI_168_
        '
        Me.CI_168_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_168_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_168_.Location = New System.Drawing.Point(58, 196)
        Me.CI_168_.Name = "CI_168_"
        Me.CI_168_.Size = New System.Drawing.Size(42, 26)
        Me.CI_168_.TabIndex = 165
        Me.CI_168_.Text = "168"
        Me.CI_168_.UseVisualStyleBackColor = True
        '
        'CI_167_
        '
        Me.CI_167_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_167_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_167_.Location = New System.Drawing.Point(58, 168)
        Me.CI_167_.Name = "CI_167_"
        Me.CI_167_.Size = New System.Drawing.Size(42, 26)
        Me.CI_167_.TabIndex = 164
        Me.CI_167_.Text = "167"
        Me.CI_167_.UseVisualStyleBackColor = True
        '
        'CI_166_
        '
        Me.CI_166_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_166_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_166_.Location = New System.Drawing.Point(58, 140)
        Me.CI_166_.Name = "CI_166_"
        Me.CI_166_.Size = New System.Drawing.Size(42, 26)
        Me.CI_166_.TabIndex = 163
        Me.CI_166_.Text = "166"
        Me.CI_166_.UseVisualStyleBackColor = True
        '
        'CI_165_
        '
        Me.CI_165_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_165_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_165_.Location = New System.Drawing.Point(58, 112)
        Me.CI_165_.Name = "CI_165_"
        Me.CI_165_.Size = New System.Drawing.Size(42, 26)
        Me.CI_165_.TabIndex = 162
        Me.CI_165_.Text = "165"
        Me.CI_165_.UseVisualStyleBackColor = True
        '
        'CI_164_
        '
        Me.CI_164_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_164_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_164_.Location = New System.Drawing.Point(58, 85)
        Me.CI_164_.Name = "CI_164_"
        Me.CI_164_.Size = New System.Drawing.Size(42, 26)
        Me.CI_164_.TabIndex = 161
        Me.CI_164_.Text = "164"
        Me.CI_164_.UseVisualStyleBackColor = True
        '
        'CI_163_
        '
        Me.CI_163_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_163_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_163_.Location = New System.Drawing.Point(58, 57)
        Me.CI_163_.Name = "CI_163_"
        Me.CI_163_.Size = New System.Drawing.Size(42, 26)
        Me.CI_163_.TabIndex = 160
        Me.CI_163_.Text = "163"
        Me.CI_163_.UseVisualStyleBackColor = True
        '
        'CI_162_
        '
        Me.CI_162_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_162_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_162_.Location = New System.Drawing.Point(58, 29)
        Me.CI_162_.Name = "CI_162_"
        Me.CI_162_.Size = New System.Drawing.Size(42, 26)
        Me.CI_162_.TabIndex = 159
        Me.CI_162_.Text = "162"
        Me.CI_162_.UseVisualStyleBackColor = True
        '
        'CI_161_
        '
        Me.CI_161_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_161_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_161_.Location = New System.Drawing.Point(58, 2)
        Me.CI_161_.Name = "CI_161_"
        Me.CI_161_.Size = New System.Drawing.Size(42, 26)
        Me.CI_161_.TabIndex = 158
        Me.CI_161_.Text = "161"
        Me.CI_161_.UseVisualStyleBackColor = True
        '
        'CI_160_
        '
        Me.CI_160_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_160_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_160_.Location = New System.Drawing.Point(4, 252)
        Me.CI_160_.Name = "CI_160_"
        Me.CI_160_.Size = New System.Drawing.Size(42, 26)
        Me.CI_160_.TabIndex = 157
        Me.CI_160_.Text = "160"
        Me.CI_160_.UseVisualStyleBackColor = True
        '
        'CI_159_
        '
        Me.CI_159_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_159_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_159_.Location = New System.Drawing.Point(4, 224)
        Me.CI_159_.Name = "CI_159_"
        Me.CI_159_.Size = New System.Drawing.Size(42, 26)
        Me.CI_159_.TabIndex = 156
        Me.CI_159_.Text = "159"
        Me.CI_159_.UseVisualStyleBackColor = True
        '
        'CI_158_
        '
        Me.CI_158_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_158_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_158_.Location = New System.Drawing.Point(4, 196)
        Me.CI_158_.Name = "CI_158_"
        Me.CI_158_.Size = New System.Drawing.Size(42, 26)
        Me.CI_158_.TabIndex = 155
        Me.CI_158_.Text = "158"
        Me.CI_158_.UseVisualStyleBackColor = True
        '
        'CI_157_
        '
        Me.CI_157_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_157_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_157_.Location = New System.Drawing.Point(4, 168)
        Me.CI_157_.Name = "CI_157_"
        Me.CI_157_.Size = New System.Drawing.Size(42, 26)
        Me.CI_157_.TabIndex = 154
        Me.CI_157_.Text = "157"
        Me.CI_157_.UseVisualStyleBackColor = True
        '
        'CI_156_
        '
        Me.CI_156_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_156_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_156_.Location = New System.Drawing.Point(4, 140)
        Me.CI_156_.Name = "CI_156_"
        Me.CI_156_.Size = New System.Drawing.Size(42, 26)
        Me.CI_156_.TabIndex = 153
        Me.CI_156_.Text = "156"
        Me.CI_156_.UseVisualStyleBackColor = True
        '
        'CI_155_
        '
        Me.CI_155_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_155_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_155_.Location = New System.Drawing.Point(4, 112)
        Me.CI_155_.Name = "CI_155_"
        Me.CI_155_.Size = New System.Drawing.Size(42, 26)
        Me.CI_155_.TabIndex = 152
        Me.CI_155_.Text = "155"
        Me.CI_155_.UseVisualStyleBackColor = True
        '
        'CI_154_
        '
        Me.CI_154_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_154_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_154_.Location = New System.Drawing.Point(4, 85)
        Me.CI_154_.Name = "CI_154_"
        Me.CI_154_.Size = New System.Drawing.Size(42, 26)
        Me.CI_154_.TabIndex = 151
        Me.CI_154_.Text = "154"
        Me.CI_154_.UseVisualStyleBackColor = True
        '
        'CI_153_
        '
        Me.CI_153_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_153_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_153_.Location = New System.Drawing.Point(4, 57)
        Me.CI_153_.Name = "CI_153_"
        Me.CI_153_.Size = New System.Drawing.Size(42, 26)
        Me.CI_153_.TabIndex = 150
        Me.CI_153_.Text = "153"
        Me.CI_153_.UseVisualStyleBackColor = True
        '
        'CI_152_
        '
        Me.CI_152_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_152_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_152_.Location = New System.Drawing.Point(4, 29)
        Me.CI_152_.Name = "CI_152_"
        Me.CI_152_.Size = New System.Drawing.Size(42, 26)
        Me.CI_152_.TabIndex = 149
        Me.CI_152_.Text = "152"
        Me.CI_152_.UseVisualStyleBackColor = True
        '
        'CI_151_
        '
        Me.CI_151_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_151_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_151_.Location = New System.Drawing.Point(4, 2)
        Me.CI_151_.Name = "CI_151_"
        Me.CI_151_.Size = New System.Drawing.Size(42, 26)
        Me.CI_151_.TabIndex = 148
        Me.CI_151_.Text = "151"
        Me.CI_151_.UseVisualStyleBackColor = True
        '
        'AddPanelForCC1
        '
        Me.AddPanelForCC1.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanelForCC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanelForCC1.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.AddPanelForCC1.Controls.Add(Me.CI_100_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_99_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_98_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_97_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_96_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_95_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_94_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_93_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_92_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_91_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_90_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_89_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_88_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_87_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_86_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_85_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_84_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_83_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_82_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_81_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_80_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_79_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_78_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_77_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_76_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_75_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_74_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_73_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_72_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_71_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_70_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_69_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_68_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_67_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_66_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_65_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_64_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_63_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_62_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_61_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_60_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_59_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_58_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_57_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_56_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_55_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_54_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_53_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_52_)
        Me.AddPanelForCC1.Controls.Add(Me.CI_51_)
        Me.AddPanelForCC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanelForCC1.Location = New System.Drawing.Point(280, 33)
        Me.AddPanelForCC1.Name = "AddPanelForCC1"
        Me.AddPanelForCC1.Size = New System.Drawing.Size(275, 284)
        Me.AddPanelForCC1.TabIndex = 206
        '
        'CI_100_
        '
        Me.CI_100_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_100_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_100_.Location = New System.Drawing.Point(225, 252)
        Me.CI_100_.Name = "CI_100_"
        Me.CI_100_.Size = New System.Drawing.Size(42, 26)
        Me.CI_100_.TabIndex = 197
        Me.CI_100_.Text = "100"
        Me.CI_100_.UseVisualStyleBackColor = True
        '
        'CI_99_
        '
        Me.CI_99_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_99_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_99_.Location = New System.Drawing.Point(225, 224)
        Me.CI_99_.Name = "CI_99_"
        Me.CI_99_.Size = New System.Drawing.Size(42, 26)
        Me.CI_99_.TabIndex = 196
        Me.CI_99_.Text = "99"
        Me.CI_99_.UseVisualStyleBackColor = True
        '
        'CI_98_
        '
        Me.CI_98_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_98_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_98_.Location = New System.Drawing.Point(225, 196)
        Me.CI_98_.Name = "CI_98_"
        Me.CI_98_.Size = New System.Drawing.Size(42, 26)
        Me.CI_98_.TabIndex = 195
        Me.CI_98_.Text = "98"
        Me.CI_98_.UseVisualStyleBackColor = True
        '
        'CI_97_
        '
        Me.CI_97_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_97_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_97_.Location = New System.Drawing.Point(225, 168)
        Me.CI_97_.Name = "CI_97_"
        Me.CI_97_.Size = New System.Drawing.Size(42, 26)
        Me.CI_97_.TabIndex = 194
        Me.CI_97_.Text = "97"
        Me.CI_97_.UseVisualStyleBackColor = True
        '
        'CI_96_
        '
        Me.CI_96_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_96_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_96_.Location = New System.Drawing.Point(225, 140)
        Me.CI_96_.Name = "CI_96_"
        Me.CI_96_.Size = New System.Drawing.Size(42, 26)
        Me.CI_96_.TabIndex = 193
        Me.CI_96_.Text = "96"
        Me.CI_96_.UseVisualStyleBackColor = True
        '
        'CI_95_
        '
        Me.CI_95_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_95_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_95_.Location = New System.Drawing.Point(225, 112)
        Me.CI_95_.Name = "CI_95_"
        Me.CI_95_.Size = New System.Drawing.Size(42, 26)
        Me.CI_95_.TabIndex = 192
        Me.CI_95_.Text = "95"
        Me.CI_95_.UseVisualStyleBackColor = True
        '
        'CI_94_
        '
        Me.CI_94_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_94_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_94_.Location = New System.Drawing.Point(225, 85)
        Me.CI_94_.Name = "CI_94_"
        Me.CI_94_.Size = New System.Drawing.Size(42, 26)
        Me.CI_94_.TabIndex = 191
        Me.CI_94_.Text = "94"
        Me.CI_94_.UseVisualStyleBackColor = True
        '
        'CI_93_
        '
        Me.CI_93_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_93_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_93_.Location = New System.Drawing.Point(225, 57)
        Me.CI_93_.Name = "CI_93_"
        Me.CI_93_.Size = New System.Drawing.Size(42, 26)
        Me.CI_93_.TabIndex = 190
        Me.CI_93_.Text = "93"
        Me.CI_93_.UseVisualStyleBackColor = True
        '
        'CI_92_
        '
        Me.CI_92_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_92_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_92_.Location = New System.Drawing.Point(225, 29)
        Me.CI_92_.Name = "CI_92_"
        Me.CI_92_.Size = New System.Drawing.Size(42, 26)
        Me.CI_92_.TabIndex = 189
        Me.CI_92_.Text = "92"
        Me.CI_92_.UseVisualStyleBackColor = True
        '
        'CI_91_
        '
        Me.CI_91_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_91_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_91_.Location = New System.Drawing.Point(225, 2)
        Me.CI_91_.Name = "CI_91_"
        Me.CI_91_.Size = New System.Drawing.Size(42, 26)
        Me.CI_91_.TabIndex = 188
        Me.CI_91_.Text = "91"
        Me.CI_91_.UseVisualStyleBackColor = True
        '
        'CI_90_
        '
        Me.CI_90_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_90_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_90_.Location = New System.Drawing.Point(170, 252)
        Me.CI_90_.Name = "CI_90_"
        Me.CI_90_.Size = New System.Drawing.Size(42, 26)
        Me.CI_90_.TabIndex = 187
        Me.CI_90_.Text = "90"
        Me.CI_90_.UseVisualStyleBackColor = True
        '
        'CI_89_
        '
        Me.CI_89_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_89_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_89_.Location = New System.Drawing.Point(170, 224)
        Me.CI_89_.Name = "CI_89_"
        Me.CI_89_.Size = New System.Drawing.Size(42, 26)
        Me.CI_89_.TabIndex = 186
        Me.CI_89_.Text = "89"
        Me.CI_89_.UseVisualStyleBackColor = True
        '
        'CI_88_
        '
        Me.CI_88_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_88_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_88_.Location = New System.Drawing.Point(170, 196)
        Me.CI_88_.Name = "CI_88_"
        Me.CI_88_.Size = New System.Drawing.Size(42, 26)
        Me.CI_88_.TabIndex = 185
        Me.CI_88_.Text = "88"
        Me.CI_88_.UseVisualStyleBackColor = True
        '
        'CI_87_
        '
        Me.CI_87_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_87_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_87_.Location = New System.Drawing.Point(170, 168)
        Me.CI_87_.Name = "CI_87_"
        Me.CI_87_.Size = New System.Drawing.Size(42, 26)
        Me.CI_87_.TabIndex = 184
        Me.CI_87_.Text = "87"
        Me.CI_87_.UseVisualStyleBackColor = True
        '
        'CI_86_
        '
        Me.CI_86_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_86_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_86_.Location = New System.Drawing.Point(170, 140)
        Me.CI_86_.Name = "CI_86_"
        Me.CI_86_.Size = New System.Drawing.Size(42, 26)
        Me.CI_86_.TabIndex = 183
        Me.CI_86_.Text = "86"
        Me.CI_86_.UseVisualStyleBackColor = True
        '
        'CI_85_
        '
        Me.CI_85_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_85_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_85_.Location = New System.Drawing.Point(170, 112)
        Me.CI_85_.Name = "CI_85_"
        Me.CI_85_.Size = New System.Drawing.Size(42, 26)
        Me.CI_85_.TabIndex = 182
        Me.CI_85_.Text = "85"
        Me.CI_85_.UseVisualStyleBackColor = True
        '
        'CI_84_
        '
        Me.CI_84_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_84_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_84_.Location = New System.Drawing.Point(170, 85)
        Me.CI_84_.Name = "CI_84_"
        Me.CI_84_.Size = New System.Drawing.Size(42, 26)
        Me.CI_84_.TabIndex = 181
        Me.CI_84_.Text = "84"
        Me.CI_84_.UseVisualStyleBackColor = True
        '
        'CI_83_
        '
        Me.CI_83_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_83_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_83_.Location = New System.Drawing.Point(170, 57)
        Me.CI_83_.Name = "CI_83_"
        Me.CI_83_.Size = New System.Drawing.Size(42, 26)
        Me.CI_83_.TabIndex = 180
        Me.CI_83_.Text = "83"
        Me.CI_83_.UseVisualStyleBackColor = True
        '
        'CI_82_
        '
        Me.CI_82_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_82_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_82_.Location = New System.Drawing.Point(170, 29)
        Me.CI_82_.Name = "CI_82_"
        Me.CI_82_.Size = New System.Drawing.Size(42, 26)
        Me.CI_82_.TabIndex = 179
        Me.CI_82_.Text = "82"
        Me.CI_82_.UseVisualStyleBackColor = True
        '
        'CI_81_
        '
        Me.CI_81_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_81_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_81_.Location = New System.Drawing.Point(170, 2)
        Me.CI_81_.Name = "CI_81_"
        Me.CI_81_.Size = New System.Drawing.Size(42, 26)
        Me.CI_81_.TabIndex = 178
        Me.CI_81_.Text = "81"
        Me.CI_81_.UseVisualStyleBackColor = True
        '
        'CI_80_
        '
        Me.CI_80_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_80_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_80_.Location = New System.Drawing.Point(116, 252)
        Me.CI_80_.Name = "CI_80_"
        Me.CI_80_.Size = New System.Drawing.Size(42, 26)
        Me.CI_80_.TabIndex = 177
        Me.CI_80_.Text = "80"
        Me.CI_80_.UseVisualStyleBackColor = True
        '
        'CI_79_
        '
        Me.CI_79_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_79_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_79_.Location = New System.Drawing.Point(116, 224)
        Me.CI_79_.Name = "CI_79_"
        Me.CI_79_.Size = New System.Drawing.Size(42, 26)
        Me.CI_79_.TabIndex = 176
        Me.CI_79_.Text = "79"
        Me.CI_79_.UseVisualStyleBackColor = True
        '
        'CI_78_
        '
        Me.CI_78_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_78_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_78_.Location = New System.Drawing.Point(116, 196)
        Me.CI_78_.Name = "CI_78_"
        Me.CI_78_.Size = New System.Drawing.Size(42, 26)
        Me.CI_78_.TabIndex = 175
        Me.CI_78_.Text = "78"
        Me.CI_78_.UseVisualStyleBackColor = True
        '
        'CI_77_
        '
        Me.CI_77_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_77_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_77_.Location = New System.Drawing.Point(116, 168)
        Me.CI_77_.Name = "CI_77_"
        Me.CI_77_.Size = New System.Drawing.Size(42, 26)
        Me.CI_77_.TabIndex = 174
        Me.CI_77_.Text = "77"
        Me.CI_77_.UseVisualStyleBackColor = True
        '
        'CI_76_
        '
        Me.CI_76_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_76_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_76_.Location = New System.Drawing.Point(116, 140)
        Me.CI_76_.Name = "CI_76_"
        Me.CI_76_.Size = New System.Drawing.Size(42, 26)
        Me.CI_76_.TabIndex = 173
        Me.CI_76_.Text = "76"
        Me.CI_76_.UseVisualStyleBackColor = True
        '
        'CI_75_
        '
        Me.CI_75_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_75_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_75_.Location = New System.Drawing.Point(116, 112)
        Me.CI_75_.Name = "CI_75_"
        Me.CI_75_.Size = New System.Drawing.Size(42, 26)
        Me.CI_75_.TabIndex = 172
        Me.CI_75_.Text = "75"
        Me.CI_75_.UseVisualStyleBackColor = True
        '
        'CI_74_
        '
        Me.CI_74_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_74_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_74_.Location = New System.Drawing.Point(116, 85)
        Me.CI_74_.Name = "CI_74_"
        Me.CI_74_.Size = New System.Drawing.Size(42, 26)
        Me.CI_74_.TabIndex = 171
        Me.CI_74_.Text = "74"
        Me.CI_74_.UseVisualStyleBackColor = True
        '
        'CI_73_
        '
        Me.CI_73_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_73_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_73_.Location = New System.Drawing.Point(116, 57)
        Me.CI_73_.Name = "CI_73_"
        Me.CI_73_.Size = New System.Drawing.Size(42, 26)
        Me.CI_73_.TabIndex = 170
        Me.CI_73_.Text = "73"
        Me.CI_73_.UseVisualStyleBackColor = True
        '
        'CI_72_
        '
        Me.CI_72_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_72_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_72_.Location = New System.Drawing.Point(116, 29)
        Me.CI_72_.Name = "CI_72_"
        Me.CI_72_.Size = New System.Drawing.Size(42, 26)
        Me.CI_72_.TabIndex = 169
        Me.CI_72_.Text = "72"
        Me.CI_72_.UseVisualStyleBackColor = True
        '
        'CI_71_
        '
        Me.CI_71_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_71_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_71_.Location = New System.Drawing.Point(116, 2)
        Me.CI_71_.Name = "CI_71_"
        Me.CI_71_.Size = New System.Drawing.Size(42, 26)
        Me.CI_71_.TabIndex = 168
        Me.CI_71_.Text = "71"
        Me.CI_71_.UseVisualStyleBackColor = True
        '
        'CI_70_
        '
        Me.CI_70_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_70_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_70_.Location = New System.Drawing.Point(61, 252)
        Me.CI_70_.Name = "CI_70_"
        Me.CI_70_.Size = New System.Drawing.Size(42, 26)
        Me.CI_70_.TabIndex = 167
        Me.CI_70_.Text = "70"
        Me.CI_70_.UseVisualStyleBackColor = True
        '
        'CI_69_
        '
        Me.CI_69_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_69_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_69_.Location = New System.Drawing.Point(61, 224)
        Me.CI_69_.Name = "CI_69_"
        Me.CI_69_.Size = New System.Drawing.Size(42, 26)
        Me.CI_69_.TabIndex = 166
        Me.CI_69_.Text = "69"
        Me.CI_69_.UseVisualStyleBackColor = True
        '
        'CI_68_
        '
        Me.CI_68_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_68_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_68_.Location = New System.Drawing.Point(61, 196)
        Me.CI_68_.Name = "CI_68_"
        Me.CI_68_.Size = New System.Drawing.Size(42, 26)
        Me.CI_68_.TabIndex = 165
        Me.CI_68_.Text = "68"
        Me.CI_68_.UseVisualStyleBackColor = True
        '
        'CI_67_
        '
        Me.CI_67_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_67_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_67_.Location = New System.Drawing.Point(61, 168)
        Me.CI_67_.Name = "CI_67_"
        Me.CI_67_.Size = New System.Drawing.Size(42, 26)
        Me.CI_67_.TabIndex = 164
        Me.CI_67_.Text = "67"
        Me.CI_67_.UseVisualStyleBackColor = True
        '
        'CI_66_
        '
        Me.CI_66_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_66_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_66_.Location = New System.Drawing.Point(61, 140)
        Me.CI_66_.Name = "CI_66_"
        Me.CI_66_.Size = New System.Drawing.Size(42, 26)
        Me.CI_66_.TabIndex = 163
        Me.CI_66_.Text = "66"
        Me.CI_66_.UseVisualStyleBackColor = True
        '
        'CI_65_
        '
        Me.CI_65_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_65_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_65_.Location = New System.Drawing.Point(61, 112)
        Me.CI_65_.Name = "CI_65_"
        Me.CI_65_.Size = New System.Drawing.Size(42, 26)
        Me.CI_65_.TabIndex = 162
        Me.CI_65_.Text = "65"
        Me.CI_65_.UseVisualStyleBackColor = True
        '
        'CI_64_
        '
        Me.CI_64_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_64_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_64_.Location = New System.Drawing.Point(61, 85)
        Me.CI_64_.Name = "CI_64_"
        Me.CI_64_.Size = New System.Drawing.Size(42, 26)
        Me.CI_64_.TabIndex = 161
        Me.CI_64_.Text = "64"
        Me.CI_64_.UseVisualStyleBackColor = True
        '
        'CI_63_
        '
        Me.CI_63_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_63_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_63_.Location = New System.Drawing.Point(61, 57)
        Me.CI_63_.Name = "CI_63_"
        Me.CI_63_.Size = New System.Drawing.Size(42, 26)
        Me.CI_63_.TabIndex = 160
        Me.CI_63_.Text = "63"
        Me.CI_63_.UseVisualStyleBackColor = True
        '
        'CI_62_
        '
        Me.CI_62_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_62_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_62_.Location = New System.Drawing.Point(61, 29)
        Me.CI_62_.Name = "CI_62_"
        Me.CI_62_.Size = New System.Drawing.Size(42, 26)
        Me.CI_62_.TabIndex = 159
        Me.CI_62_.Text = "62"
        Me.CI_62_.UseVisualStyleBackColor = True
        '
        'CI_61_
        '
        Me.CI_61_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_61_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_61_.Location = New System.Drawing.Point(61, 2)
        Me.CI_61_.Name = "CI_61_"
        Me.CI_61_.Size = New System.Drawing.Size(42, 26)
        Me.CI_61_.TabIndex = 158
        Me.CI_61_.Text = "61"
        Me.CI_61_.UseVisualStyleBackColor = True
        '
        'CI_60_
        '
        Me.CI_60_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_60_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_60_.Location = New System.Drawing.Point(5, 252)
        Me.CI_60_.Name = "CI_60_"
        Me.CI_60_.Size = New System.Drawing.Size(42, 26)
        Me.CI_60_.TabIndex = 157
        Me.CI_60_.Text = "60"
        Me.CI_60_.UseVisualStyleBackColor = True
        '
        'CI_59_
        '
        Me.CI_59_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_59_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_59_.Location = New System.Drawing.Point(5, 224)
        Me.CI_59_.Name = "CI_59_"
        Me.CI_59_.Size = New System.Drawing.Size(42, 26)
        Me.CI_59_.TabIndex = 156
        Me.CI_59_.Text = "59"
        Me.CI_59_.UseVisualStyleBackColor = True
        '
        'CI_58_
        '
        Me.CI_58_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_58_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_58_.Location = New System.Drawing.Point(5, 196)
        Me.CI_58_.Name = "CI_58_"
        Me.CI_58_.Size = New System.Drawing.Size(42, 26)
        Me.CI_58_.TabIndex = 155
        Me.CI_58_.Text = "58"
        Me.CI_58_.UseVisualStyleBackColor = True
        '
        'CI_57_
        '
        Me.CI_57_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_57_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_57_.Location = New System.Drawing.Point(5, 168)
        Me.CI_57_.Name = "CI_57_"
        Me.CI_57_.Size = New System.Drawing.Size(42, 26)
        Me.CI_57_.TabIndex = 154
        Me.CI_57_.Text = "57"
        Me.CI_57_.UseVisualStyleBackColor = True
        '
        'CI_56_
        '
        Me.CI_56_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_56_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_56_.Location = New System.Drawing.Point(5, 140)
        Me.CI_56_.Name = "CI_56_"
        Me.CI_56_.Size = New System.Drawing.Size(42, 26)
        Me.CI_56_.TabIndex = 153
        Me.CI_56_.Text = "56"
        Me.CI_56_.UseVisualStyleBackColor = True
        '
        'CI_55_
        '
        Me.CI_55_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_55_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_55_.Location = New System.Drawing.Point(5, 112)
        Me.CI_55_.Name = "CI_55_"
        Me.CI_55_.Size = New System.Drawing.Size(42, 26)
        Me.CI_55_.TabIndex = 152
        Me.CI_55_.Text = "55"
        Me.CI_55_.UseVisualStyleBackColor = True
        '
        'CI_54_
        '
        Me.CI_54_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_54_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_54_.Location = New System.Drawing.Point(5, 85)
        Me.CI_54_.Name = "CI_54_"
        Me.CI_54_.Size = New System.Drawing.Size(42, 26)
        Me.CI_54_.TabIndex = 151
        Me.CI_54_.Text = "54"
        Me.CI_54_.UseVisualStyleBackColor = True
        '
        'CI_53_
        '
        Me.CI_53_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_53_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_53_.Location = New System.Drawing.Point(5, 57)
        Me.CI_53_.Name = "CI_53_"
        Me.CI_53_.Size = New System.Drawing.Size(42, 26)
        Me.CI_53_.TabIndex = 150
        Me.CI_53_.Text = "53"
        Me.CI_53_.UseVisualStyleBackColor = True
        '
        'CI_52_
        '
        Me.CI_52_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_52_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_52_.Location = New System.Drawing.Point(5, 29)
        Me.CI_52_.Name = "CI_52_"
        Me.CI_52_.Size = New System.Drawing.Size(42, 26)
        Me.CI_52_.TabIndex = 149
        Me.CI_52_.Text = "52"
        Me.CI_52_.UseVisualStyleBackColor = True
        '
        'CI_51_
        '
        Me.CI_51_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_51_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_51_.Location = New System.Drawing.Point(5, 2)
        Me.CI_51_.Name = "CI_51_"
        Me.CI_51_.Size = New System.Drawing.Size(42, 26)
        Me.CI_51_.TabIndex = 148
        Me.CI_51_.Text = "51"
        Me.CI_51_.UseVisualStyleBackColor = True
        '
        'listboxFixedCC
        '
        Me.listboxFixedCC.AllowDrop = True
        Me.listboxFixedCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listboxFixedCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listboxFixedCC.FormattingEnabled = True
        Me.listboxFixedCC.HorizontalScrollbar = True
        Me.listboxFixedCC.ItemHeight = 16
        Me.listboxFixedCC.Location = New System.Drawing.Point(322, 352)
        Me.listboxFixedCC.Name = "listboxFixedCC"
        Me.listboxFixedCC.Size = New System.Drawing.Size(285, 228)
        Me.listboxFixedCC.Sorted = True
        Me.listboxFixedCC.TabIndex = maxNumChanlIndc
        '
        'MainPanelForCC
        '
        Me.MainPanelForCC.BackColor = System.Drawing.SystemColors.Window
        Me.MainPanelForCC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanelForCC.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.MainPanelForCC.Controls.Add(Me.CI_50_)
        Me.MainPanelForCC.Controls.Add(Me.CI_49_)
        Me.MainPanelForCC.Controls.Add(Me.CI_48_)
        Me.MainPanelForCC.Controls.Add(Me.CI_47_)
        Me.MainPanelForCC.Controls.Add(Me.CI_46_)
        Me.MainPanelForCC.Controls.Add(Me.CI_45_)
        Me.MainPanelForCC.Controls.Add(Me.CI_44_)
        Me.MainPanelForCC.Controls.Add(Me.CI_43_)
        Me.MainPanelForCC.Controls.Add(Me.CI_42_)
        Me.MainPanelForCC.Controls.Add(Me.CI_41_)
        Me.MainPanelForCC.Controls.Add(Me.CI_40_)
        Me.MainPanelForCC.Controls.Add(Me.CI_39_)
        Me.MainPanelForCC.Controls.Add(Me.CI_38_)
        Me.MainPanelForCC.Controls.Add(Me.CI_37_)
        Me.MainPanelForCC.Controls.Add(Me.CI_36_)
        Me.MainPanelForCC.Controls.Add(Me.CI_35_)
        Me.MainPanelForCC.Controls.Add(Me.CI_34_)
        Me.MainPanelForCC.Controls.Add(Me.CI_33_)
        Me.MainPanelForCC.Controls.Add(Me.CI_32_)
        Me.MainPanelForCC.Controls.Add(Me.CI_31_)
        Me.MainPanelForCC.Controls.Add(Me.CI_30_)
        Me.MainPanelForCC.Controls.Add(Me.CI_29_)
        Me.MainPanelForCC.Controls.Add(Me.CI_28_)
        Me.MainPanelForCC.Controls.Add(Me.CI_27_)
        Me.MainPanelForCC.Controls.Add(Me.CI_26_)
        Me.MainPanelForCC.Controls.Add(Me.CI_25_)
        Me.MainPanelForCC.Controls.Add(Me.CI_24_)
        Me.MainPanelForCC.Controls.Add(Me.CI_23_)
        Me.MainPanelForCC.Controls.Add(Me.CI_22_)
        Me.MainPanelForCC.Controls.Add(Me.CI_21_)
        Me.MainPanelForCC.Controls.Add(Me.CI_20_)
        Me.MainPanelForCC.Controls.Add(Me.CI_19_)
        Me.MainPanelForCC.Controls.Add(Me.CI_18_)
        Me.MainPanelForCC.Controls.Add(Me.CI_17_)
        Me.MainPanelForCC.Controls.Add(Me.CI_16_)
        Me.MainPanelForCC.Controls.Add(Me.CI_15_)
        Me.MainPanelForCC.Controls.Add(Me.CI_14_)
        Me.MainPanelForCC.Controls.Add(Me.CI_13_)
        Me.MainPanelForCC.Controls.Add(Me.CI_12_)
        Me.MainPanelForCC.Controls.Add(Me.CI_11_)
        Me.MainPanelForCC.Controls.Add(Me.CI_10_)
        Me.MainPanelForCC.Controls.Add(Me.CI_9_)
        Me.MainPanelForCC.Controls.Add(Me.CI_8_)
        Me.MainPanelForCC.Controls.Add(Me.CI_7_)
        Me.MainPanelForCC.Controls.Add(Me.CI_6_)
        Me.MainPanelForCC.Controls.Add(Me.CI_5_)
        Me.MainPanelForCC.Controls.Add(Me.CI_4_)
        Me.MainPanelForCC.Controls.Add(Me.CI_3_)
        Me.MainPanelForCC.Controls.Add(Me.CI_2_)
        Me.MainPanelForCC.Controls.Add(Me.CI_1_)
        Me.MainPanelForCC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MainPanelForCC.Location = New System.Drawing.Point(6, 33)
        Me.MainPanelForCC.Margin = New System.Windows.Forms.Padding(5)
        Me.MainPanelForCC.Name = "MainPanelForCC"
        Me.MainPanelForCC.Size = New System.Drawing.Size(275, 284)
        Me.MainPanelForCC.TabIndex = 205
        '
        'CI_50_
        '
        Me.CI_50_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_50_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_50_.Location = New System.Drawing.Point(225, 252)
        Me.CI_50_.Name = "CI_50_"
        Me.CI_50_.Size = New System.Drawing.Size(42, 26)
        Me.CI_50_.TabIndex = 147
        Me.CI_50_.Text = "50"
        Me.CI_50_.UseVisualStyleBackColor = True
        '
        'CI_49_
        '
        Me.CI_49_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_49_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_49_.Location = New System.Drawing.Point(225, 224)
        Me.CI_49_.Name = "CI_49_"
        Me.CI_49_.Size = New System.Drawing.Size(42, 26)
        Me.CI_49_.TabIndex = 146
        Me.CI_49_.Text = "49"
        Me.CI_49_.UseVisualStyleBackColor = True
        '
        'CI_48_
        '
        Me.CI_48_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_48_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_48_.Location = New System.Drawing.Point(225, 196)
        Me.CI_48_.Name = "CI_48_"
        Me.CI_48_.Size = New System.Drawing.Size(42, 26)
        Me.CI_48_.TabIndex = 145
        Me.CI_48_.Text = "48"
        Me.CI_48_.UseVisualStyleBackColor = True
        '
        'CI_47_
        '
        Me.CI_47_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_47_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_47_.Location = New System.Drawing.Point(225, 168)
        Me.CI_47_.Name = "CI_47_"
        Me.CI_47_.Size = New System.Drawing.Size(42, 26)
        Me.CI_47_.TabIndex = 144
        Me.CI_47_.Text = "47"
        Me.CI_47_.UseVisualStyleBackColor = True
        '
        'CI_46_
        '
        Me.CI_46_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_46_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_46_.Location = New System.Drawing.Point(225, 140)
        Me.CI_46_.Name = "CI_46_"
        Me.CI_46_.Size = New System.Drawing.Size(42, 26)
        Me.CI_46_.TabIndex = 143
    End Sub
End Class
