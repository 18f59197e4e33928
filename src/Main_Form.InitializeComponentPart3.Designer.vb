Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'CI_131
        '
        Me.CI_131.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_131.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_131.Location = New System.Drawing.Point(170, 3)
        Me.CI_131.Name = "CI_131"
        Me.CI_131.Size = New System.Drawing.Size(42, 26)
        Me.CI_131.TabIndex = 178
        Me.CI_131.Text = "131"
        Me.CI_131.UseVisualStyleBackColor = True
        '
        'CI_130
        '
        Me.CI_130.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_130.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_130.Location = New System.Drawing.Point(114, 251)
        Me.CI_130.Name = "CI_130"
        Me.CI_130.Size = New System.Drawing.Size(42, 26)
        Me.CI_130.TabIndex = 177
        Me.CI_130.Text = "130"
        Me.CI_130.UseVisualStyleBackColor = True
        '
        'CI_129
        '
        Me.CI_129.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_129.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_129.Location = New System.Drawing.Point(114, 224)
        Me.CI_129.Name = "CI_129"
        Me.CI_129.Size = New System.Drawing.Size(42, 26)
        Me.CI_129.TabIndex = 176
        Me.CI_129.Text = "129"
        Me.CI_129.UseVisualStyleBackColor = True
        '
        'CI_128
        '
        Me.CI_128.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_128.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_128.Location = New System.Drawing.Point(114, 197)
        Me.CI_128.Name = "CI_128"
        Me.CI_128.Size = New System.Drawing.Size(42, 26)
        Me.CI_128.TabIndex = 175
        Me.CI_128.Text = "128"
        Me.CI_128.UseVisualStyleBackColor = True
        '
        'CI_127
        '
        Me.CI_127.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_127.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_127.Location = New System.Drawing.Point(114, 169)
        Me.CI_127.Name = "CI_127"
        Me.CI_127.Size = New System.Drawing.Size(42, 26)
        Me.CI_127.TabIndex = 174
        Me.CI_127.Text = "127"
        Me.CI_127.UseVisualStyleBackColor = True
        '
        'CI_126
        '
        Me.CI_126.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_126.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_126.Location = New System.Drawing.Point(114, 142)
        Me.CI_126.Name = "CI_126"
        Me.CI_126.Size = New System.Drawing.Size(42, 26)
        Me.CI_126.TabIndex = 173
        Me.CI_126.Text = "126"
        Me.CI_126.UseVisualStyleBackColor = True
        '
        'CI_125
        '
        Me.CI_125.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_125.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_125.Location = New System.Drawing.Point(114, 113)
        Me.CI_125.Name = "CI_125"
        Me.CI_125.Size = New System.Drawing.Size(42, 26)
        Me.CI_125.TabIndex = 172
        Me.CI_125.Text = "125"
        Me.CI_125.UseVisualStyleBackColor = True
        '
        'CI_124
        '
        Me.CI_124.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_124.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_124.Location = New System.Drawing.Point(114, 85)
        Me.CI_124.Name = "CI_124"
        Me.CI_124.Size = New System.Drawing.Size(42, 26)
        Me.CI_124.TabIndex = 171
        Me.CI_124.Text = "124"
        Me.CI_124.UseVisualStyleBackColor = True
        '
        'CI_123
        '
        Me.CI_123.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_123.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_123.Location = New System.Drawing.Point(114, 58)
        Me.CI_123.Name = "CI_123"
        Me.CI_123.Size = New System.Drawing.Size(42, 26)
        Me.CI_123.TabIndex = 170
        Me.CI_123.Text = "123"
        Me.CI_123.UseVisualStyleBackColor = True
        '
        'CI_122
        '
        Me.CI_122.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_122.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_122.Location = New System.Drawing.Point(114, 31)
        Me.CI_122.Name = "CI_122"
        Me.CI_122.Size = New System.Drawing.Size(42, 26)
        Me.CI_122.TabIndex = 169
        Me.CI_122.Text = "122"
        Me.CI_122.UseVisualStyleBackColor = True
        '
        'CI_121
        '
        Me.CI_121.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_121.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_121.Location = New System.Drawing.Point(114, 3)
        Me.CI_121.Name = "CI_121"
        Me.CI_121.Size = New System.Drawing.Size(42, 26)
        Me.CI_121.TabIndex = 168
        Me.CI_121.Text = "121"
        Me.CI_121.UseVisualStyleBackColor = True
        '
        'CI_120
        '
        Me.CI_120.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_120.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_120.Location = New System.Drawing.Point(59, 251)
        Me.CI_120.Name = "CI_120"
        Me.CI_120.Size = New System.Drawing.Size(42, 26)
        Me.CI_120.TabIndex = 167
        Me.CI_120.Text = "120"
        Me.CI_120.UseVisualStyleBackColor = True
        '
        'CI_119
        '
        Me.CI_119.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_119.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_119.Location = New System.Drawing.Point(59, 224)
        Me.CI_119.Name = "CI_119"
        Me.CI_119.Size = New System.Drawing.Size(42, 26)
        Me.CI_119.TabIndex = 166
        Me.CI_119.Text = "119"
        Me.CI_119.UseVisualStyleBackColor = True
        '
        'CI_118
        '
        Me.CI_118.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_118.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_118.Location = New System.Drawing.Point(59, 197)
        Me.CI_118.Name = "CI_118"
        Me.CI_118.Size = New System.Drawing.Size(42, 26)
        Me.CI_118.TabIndex = 165
        Me.CI_118.Text = "118"
        Me.CI_118.UseVisualStyleBackColor = True
        '
        'CI_117
        '
        Me.CI_117.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_117.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_117.Location = New System.Drawing.Point(59, 169)
        Me.CI_117.Name = "CI_117"
        Me.CI_117.Size = New System.Drawing.Size(42, 26)
        Me.CI_117.TabIndex = 164
        Me.CI_117.Text = "117"
        Me.CI_117.UseVisualStyleBackColor = True
        '
        'CI_116
        '
        Me.CI_116.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_116.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_116.Location = New System.Drawing.Point(59, 142)
        Me.CI_116.Name = "CI_116"
        Me.CI_116.Size = New System.Drawing.Size(42, 26)
        Me.CI_116.TabIndex = 163
        Me.CI_116.Text = "116"
        Me.CI_116.UseVisualStyleBackColor = True
        '
        'CI_115
        '
        Me.CI_115.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_115.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_115.Location = New System.Drawing.Point(59, 113)
        Me.CI_115.Name = "CI_115"
        Me.CI_115.Size = New System.Drawing.Size(42, 26)
        Me.CI_115.TabIndex = 162
        Me.CI_115.Text = "115"
        Me.CI_115.UseVisualStyleBackColor = True
        '
        'CI_114
        '
        Me.CI_114.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_114.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_114.Location = New System.Drawing.Point(59, 85)
        Me.CI_114.Name = "CI_114"
        Me.CI_114.Size = New System.Drawing.Size(42, 26)
        Me.CI_114.TabIndex = 161
        Me.CI_114.Text = "114"
        Me.CI_114.UseVisualStyleBackColor = True
        '
        'CI_113
        '
        Me.CI_113.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_113.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_113.Location = New System.Drawing.Point(59, 58)
        Me.CI_113.Name = "CI_113"
        Me.CI_113.Size = New System.Drawing.Size(42, 26)
        Me.CI_113.TabIndex = 160
        Me.CI_113.Text = "113"
        Me.CI_113.UseVisualStyleBackColor = True
        '
        'CI_112
        '
        Me.CI_112.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_112.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_112.Location = New System.Drawing.Point(59, 31)
        Me.CI_112.Name = "CI_112"
        Me.CI_112.Size = New System.Drawing.Size(42, 26)
        Me.CI_112.TabIndex = 159
        Me.CI_112.Text = "112"
        Me.CI_112.UseVisualStyleBackColor = True
        '
        'CI_111
        '
        Me.CI_111.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_111.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_111.Location = New System.Drawing.Point(59, 3)
        Me.CI_111.Name = "CI_111"
        Me.CI_111.Size = New System.Drawing.Size(42, 26)
        Me.CI_111.TabIndex = 158
        Me.CI_111.Text = "111"
        Me.CI_111.UseVisualStyleBackColor = True
        '
        'CI_110
        '
        Me.CI_110.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_110.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_110.Location = New System.Drawing.Point(3, 251)
        Me.CI_110.Name = "CI_110"
        Me.CI_110.Size = New System.Drawing.Size(42, 26)
        Me.CI_110.TabIndex = 157
        Me.CI_110.Text = "110"
        Me.CI_110.UseVisualStyleBackColor = True
        '
        'CI_109
        '
        Me.CI_109.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_109.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_109.Location = New System.Drawing.Point(3, 224)
        Me.CI_109.Name = "CI_109"
        Me.CI_109.Size = New System.Drawing.Size(42, 26)
        Me.CI_109.TabIndex = 156
        Me.CI_109.Text = "109"
        Me.CI_109.UseVisualStyleBackColor = True
        '
        'CI_108
        '
        Me.CI_108.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_108.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_108.Location = New System.Drawing.Point(3, 197)
        Me.CI_108.Name = "CI_108"
        Me.CI_108.Size = New System.Drawing.Size(42, 26)
        Me.CI_108.TabIndex = 155
        Me.CI_108.Text = "108"
        Me.CI_108.UseVisualStyleBackColor = True
        '
        'CI_107
        '
        Me.CI_107.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_107.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_107.Location = New System.Drawing.Point(3, 169)
        Me.CI_107.Name = "CI_107"
        Me.CI_107.Size = New System.Drawing.Size(42, 26)
        Me.CI_107.TabIndex = 154
        Me.CI_107.Text = "107"
        Me.CI_107.UseVisualStyleBackColor = True
        '
        'CI_106
        '
        Me.CI_106.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_106.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_106.Location = New System.Drawing.Point(3, 142)
        Me.CI_106.Name = "CI_106"
        Me.CI_106.Size = New System.Drawing.Size(42, 26)
        Me.CI_106.TabIndex = 153
        Me.CI_106.Text = "106"
        Me.CI_106.UseVisualStyleBackColor = True
        '
        'CI_105
        '
        Me.CI_105.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_105.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_105.Location = New System.Drawing.Point(3, 113)
        Me.CI_105.Name = "CI_105"
        Me.CI_105.Size = New System.Drawing.Size(42, 26)
        Me.CI_105.TabIndex = 152
        Me.CI_105.Text = "105"
        Me.CI_105.UseVisualStyleBackColor = True
        '
        'CI_104
        '
        Me.CI_104.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_104.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_104.Location = New System.Drawing.Point(3, 85)
        Me.CI_104.Name = "CI_104"
        Me.CI_104.Size = New System.Drawing.Size(42, 26)
        Me.CI_104.TabIndex = 151
        Me.CI_104.Text = "104"
        Me.CI_104.UseVisualStyleBackColor = True
        '
        'CI_103
        '
        Me.CI_103.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_103.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_103.Location = New System.Drawing.Point(3, 58)
        Me.CI_103.Name = "CI_103"
        Me.CI_103.Size = New System.Drawing.Size(42, 26)
        Me.CI_103.TabIndex = 150
        Me.CI_103.Text = "103"
        Me.CI_103.UseVisualStyleBackColor = True
        '
        'CI_102
        '
        Me.CI_102.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_102.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_102.Location = New System.Drawing.Point(3, 31)
        Me.CI_102.Name = "CI_102"
        Me.CI_102.Size = New System.Drawing.Size(42, 26)
        Me.CI_102.TabIndex = 149
        Me.CI_102.Text = "102"
        Me.CI_102.UseVisualStyleBackColor = True
        '
        'CI_101
        '
        Me.CI_101.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_101.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_101.Location = New System.Drawing.Point(3, 3)
        Me.CI_101.Name = "CI_101"
        Me.CI_101.Size = New System.Drawing.Size(42, 26)
        Me.CI_101.TabIndex = 148
        Me.CI_101.Text = "101"
        Me.CI_101.UseVisualStyleBackColor = True
        '
        'btnDelKey
        '
        Me.btnDelKey.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDelKey.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDelKey.Location = New System.Drawing.Point(742, 386)
        Me.btnDelKey.Name = "btnDelKey"
        Me.btnDelKey.Size = New System.Drawing.Size(116, 44)
        Me.btnDelKey.TabIndex = 114
        Me.btnDelKey.Text = "Удалить"
        Me.btnDelKey.UseVisualStyleBackColor = True
        Me.btnDelKey.Visible = False
        '
        'AddPanelForKeys3
        '
        Me.AddPanelForKeys3.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanelForKeys3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanelForKeys3.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.AddPanelForKeys3.Controls.Add(Me.CI_200)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_199)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_198)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_197)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_196)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_195)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_194)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_193)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_192)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_191)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_190)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_189)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_188)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_187)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_186)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_185)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_184)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_183)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_182)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_181)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_180)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_179)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_178)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_177)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_176)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_175)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_174)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_173)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_172)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_171)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_170)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_169)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_168)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_167)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_166)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_165)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_164)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_163)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_162)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_161)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_160)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_159)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_158)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_157)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_156)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_155)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_154)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_153)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_152)
        Me.AddPanelForKeys3.Controls.Add(Me.CI_151)
        Me.AddPanelForKeys3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanelForKeys3.Location = New System.Drawing.Point(828, 31)
        Me.AddPanelForKeys3.Name = "AddPanelForKeys3"
        Me.AddPanelForKeys3.Size = New System.Drawing.Size(273, 284)
        Me.AddPanelForKeys3.TabIndex = 168
        '
        'CI_200
        '
        Me.CI_200.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_200.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_200.Location = New System.Drawing.Point(226, 251)
        Me.CI_200.Name = "CI_200"
        Me.CI_200.Size = New System.Drawing.Size(42, 26)
        Me.CI_200.TabIndex = 197
        Me.CI_200.Text = "200"
        Me.CI_200.UseVisualStyleBackColor = True
        '
        'CI_199
        '
        Me.CI_199.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_199.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_199.Location = New System.Drawing.Point(226, 224)
        Me.CI_199.Name = "CI_199"
        Me.CI_199.Size = New System.Drawing.Size(42, 26)
        Me.CI_199.TabIndex = 196
        Me.CI_199.Text = "199"
        Me.CI_199.UseVisualStyleBackColor = True
        '
        'CI_198
        '
        Me.CI_198.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_198.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_198.Location = New System.Drawing.Point(226, 197)
        Me.CI_198.Name = "CI_198"
        Me.CI_198.Size = New System.Drawing.Size(42, 26)
        Me.CI_198.TabIndex = 195
        Me.CI_198.Text = "198"
        Me.CI_198.UseVisualStyleBackColor = True
        '
        'CI_197
        '
        Me.CI_197.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_197.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_197.Location = New System.Drawing.Point(226, 169)
        Me.CI_197.Name = "CI_197"
        Me.CI_197.Size = New System.Drawing.Size(42, 26)
        Me.CI_197.TabIndex = 194
        Me.CI_197.Text = "197"
        Me.CI_197.UseVisualStyleBackColor = True
        '
        'CI_196
        '
        Me.CI_196.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_196.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_196.Location = New System.Drawing.Point(226, 142)
        Me.CI_196.Name = "CI_196"
        Me.CI_196.Size = New System.Drawing.Size(42, 26)
        Me.CI_196.TabIndex = 193
        Me.CI_196.Text = "196"
        Me.CI_196.UseVisualStyleBackColor = True
        '
        'CI_195
        '
        Me.CI_195.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_195.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_195.Location = New System.Drawing.Point(226, 113)
        Me.CI_195.Name = "CI_195"
        Me.CI_195.Size = New System.Drawing.Size(42, 26)
        Me.CI_195.TabIndex = 192
        Me.CI_195.Text = "195"
        Me.CI_195.UseVisualStyleBackColor = True
        '
        'CI_194
        '
        Me.CI_194.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_194.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_194.Location = New System.Drawing.Point(226, 85)
        Me.CI_194.Name = "CI_194"
        Me.CI_194.Size = New System.Drawing.Size(42, 26)
        Me.CI_194.TabIndex = 191
        Me.CI_194.Text = "194"
        Me.CI_194.UseVisualStyleBackColor = True
        '
        'CI_193
        '
        Me.CI_193.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_193.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_193.Location = New System.Drawing.Point(226, 58)
        Me.CI_193.Name = "CI_193"
        Me.CI_193.Size = New System.Drawing.Size(42, 26)
        Me.CI_193.TabIndex = 190
        Me.CI_193.Text = "193"
        Me.CI_193.UseVisualStyleBackColor = True
        '
        'CI_192
        '
        Me.CI_192.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_192.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_192.Location = New System.Drawing.Point(226, 31)
        Me.CI_192.Name = "CI_192"
        Me.CI_192.Size = New System.Drawing.Size(42, 26)
        Me.CI_192.TabIndex = 189
        Me.CI_192.Text = "192"
        Me.CI_192.UseVisualStyleBackColor = True
        '
        'CI_191
        '
        Me.CI_191.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_191.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_191.Location = New System.Drawing.Point(226, 3)
        Me.CI_191.Name = "CI_191"
        Me.CI_191.Size = New System.Drawing.Size(42, 26)
        Me.CI_191.TabIndex = 188
        Me.CI_191.Text = "191"
        Me.CI_191.UseVisualStyleBackColor = True
        '
        'CI_190
        '
        Me.CI_190.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_190.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_190.Location = New System.Drawing.Point(170, 251)
        Me.CI_190.Name = "CI_190"
        Me.CI_190.Size = New System.Drawing.Size(42, 26)
        Me.CI_190.TabIndex = 187
        Me.CI_190.Text = "190"
        Me.CI_190.UseVisualStyleBackColor = True
        '
        'CI_189
        '
        Me.CI_189.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_189.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_189.Location = New System.Drawing.Point(170, 224)
        Me.CI_189.Name = "CI_189"
        Me.CI_189.Size = New System.Drawing.Size(42, 26)
        Me.CI_189.TabIndex = 186
        Me.CI_189.Text = "189"
        Me.CI_189.UseVisualStyleBackColor = True
        '
        'CI_188
        '
        Me.CI_188.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_188.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_188.Location = New System.Drawing.Point(170, 197)
        Me.CI_188.Name = "CI_188"
        Me.CI_188.Size = New System.Drawing.Size(42, 26)
        Me.CI_188.TabIndex = 185
        Me.CI_188.Text = "188"
        Me.CI_188.UseVisualStyleBackColor = True
        '
        'CI_187
        '
        Me.CI_187.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_187.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_187.Location = New System.Drawing.Point(170, 169)
        Me.CI_187.Name = "CI_187"
        Me.CI_187.Size = New System.Drawing.Size(42, 26)
        Me.CI_187.TabIndex = 184
        Me.CI_187.Text = "187"
        Me.CI_187.UseVisualStyleBackColor = True
        '
        'CI_186
        '
        Me.CI_186.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_186.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_186.Location = New System.Drawing.Point(170, 142)
        Me.CI_186.Name = "CI_186"
        Me.CI_186.Size = New System.Drawing.Size(42, 26)
        Me.CI_186.TabIndex = 183
        Me.CI_186.Text = "186"
        Me.CI_186.UseVisualStyleBackColor = True
        '
        'CI_185
        '
        Me.CI_185.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_185.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_185.Location = New System.Drawing.Point(170, 113)
        Me.CI_185.Name = "CI_185"
        Me.CI_185.Size = New System.Drawing.Size(42, 26)
        Me.CI_185.TabIndex = 182
        Me.CI_185.Text = "185"
        Me.CI_185.UseVisualStyleBackColor = True
        '
        'CI_184
        '
        Me.CI_184.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_184.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_184.Location = New System.Drawing.Point(170, 85)
        Me.CI_184.Name = "CI_184"
        Me.CI_184.Size = New System.Drawing.Size(42, 26)
        Me.CI_184.TabIndex = 181
        Me.CI_184.Text = "184"
        Me.CI_184.UseVisualStyleBackColor = True
        '
        'CI_183
        '
        Me.CI_183.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_183.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_183.Location = New System.Drawing.Point(170, 58)
        Me.CI_183.Name = "CI_183"
        Me.CI_183.Size = New System.Drawing.Size(42, 26)
        Me.CI_183.TabIndex = 180
        Me.CI_183.Text = "183"
        Me.CI_183.UseVisualStyleBackColor = True
        '
        'CI_182
        '
        Me.CI_182.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_182.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_182.Location = New System.Drawing.Point(170, 31)
        Me.CI_182.Name = "CI_182"
        Me.CI_182.Size = New System.Drawing.Size(42, 26)
        Me.CI_182.TabIndex = 179
        Me.CI_182.Text = "182"
        Me.CI_182.UseVisualStyleBackColor = True
        '
        'CI_181
        '
        Me.CI_181.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_181.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_181.Location = New System.Drawing.Point(170, 3)
        Me.CI_181.Name = "CI_181"
        Me.CI_181.Size = New System.Drawing.Size(42, 26)
        Me.CI_181.TabIndex = 178
        Me.CI_181.Text = "181"
        Me.CI_181.UseVisualStyleBackColor = True
        '
        'CI_180
        '
        Me.CI_180.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_180.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_180.Location = New System.Drawing.Point(113, 251)
        Me.CI_180.Name = "CI_180"
        Me.CI_180.Size = New System.Drawing.Size(42, 26)
        Me.CI_180.TabIndex = 177
        Me.CI_180.Text = "180"
        Me.CI_180.UseVisualStyleBackColor = True
        '
        'CI_179
        '
        Me.CI_179.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_179.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_179.Location = New System.Drawing.Point(113, 224)
        Me.CI_179.Name = "CI_179"
        Me.CI_179.Size = New System.Drawing.Size(42, 26)
        Me.CI_179.TabIndex = 176
        Me.CI_179.Text = "179"
        Me.CI_179.UseVisualStyleBackColor = True
        '
        'CI_178
        '
        Me.CI_178.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_178.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_178.Location = New System.Drawing.Point(113, 197)
        Me.CI_178.Name = "CI_178"
        Me.CI_178.Size = New System.Drawing.Size(42, 26)
        Me.CI_178.TabIndex = 175
        Me.CI_178.Text = "178"
        Me.CI_178.UseVisualStyleBackColor = True
        '
        'CI_177
        '
        Me.CI_177.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_177.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_177.Location = New System.Drawing.Point(113, 169)
        Me.CI_177.Name = "CI_177"
        Me.CI_177.Size = New System.Drawing.Size(42, 26)
        Me.CI_177.TabIndex = 174
        Me.CI_177.Text = "177"
        Me.CI_177.UseVisualStyleBackColor = True
        '
        'CI_176
        '
        Me.CI_176.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_176.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_176.Location = New System.Drawing.Point(113, 142)
        Me.CI_176.Name = "CI_176"
        Me.CI_176.Size = New System.Drawing.Size(42, 26)
        Me.CI_176.TabIndex = 173
        Me.CI_176.Text = "176"
        Me.CI_176.UseVisualStyleBackColor = True
        '
        'CI_175
        '
        Me.CI_175.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_175.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_175.Location = New System.Drawing.Point(113, 113)
        Me.CI_175.Name = "CI_175"
        Me.CI_175.Size = New System.Drawing.Size(42, 26)
        Me.CI_175.TabIndex = 172
        Me.CI_175.Text = "175"
        Me.CI_175.UseVisualStyleBackColor = True
        '
        'CI_174
        '
        Me.CI_174.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_174.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_174.Location = New System.Drawing.Point(113, 85)
        Me.CI_174.Name = "CI_174"
        Me.CI_174.Size = New System.Drawing.Size(42, 26)
        Me.CI_174.TabIndex = 171
        Me.CI_174.Text = "174"
        Me.CI_174.UseVisualStyleBackColor = True
        '
        'CI_173
        '
        Me.CI_173.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_173.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_173.Location = New System.Drawing.Point(113, 58)
        Me.CI_173.Name = "CI_173"
        Me.CI_173.Size = New System.Drawing.Size(42, 26)
        Me.CI_173.TabIndex = 170
        Me.CI_173.Text = "173"
        Me.CI_173.UseVisualStyleBackColor = True
        '
        'CI_172
        '
        Me.CI_172.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_172.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_172.Location = New System.Drawing.Point(113, 31)
        Me.CI_172.Name = "CI_172"
        Me.CI_172.Size = New System.Drawing.Size(42, 26)
        Me.CI_172.TabIndex = 169
        Me.CI_172.Text = "172"
        Me.CI_172.UseVisualStyleBackColor = True
        '
        'CI_171
        '
        Me.CI_171.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_171.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_171.Location = New System.Drawing.Point(113, 3)
        Me.CI_171.Name = "CI_171"
        Me.CI_171.Size = New System.Drawing.Size(42, 26)
        Me.CI_171.TabIndex = 168
        Me.CI_171.Text = "171"
        Me.CI_171.UseVisualStyleBackColor = True
        '
        'CI_170
        '
        Me.CI_170.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_170.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_170.Location = New System.Drawing.Point(58, 251)
        Me.CI_170.Name = "CI_170"
        Me.CI_170.Size = New System.Drawing.Size(42, 26)
        Me.CI_170.TabIndex = 167
        Me.CI_170.Text = "170"
        Me.CI_170.UseVisualStyleBackColor = True
        '
        'CI_169
        '
        Me.CI_169.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_169.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_169.Location = New System.Drawing.Point(58, 224)
        Me.CI_169.Name = "CI_169"
        Me.CI_169.Size = New System.Drawing.Size(42, 26)
        Me.CI_169.TabIndex = 166
        Me.CI_169.Text = "169"
        Me.CI_169.UseVisualStyleBackColor = True
        '
        'CI_168
        '
        Me.CI_168.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_168.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_168.Location = New System.Drawing.Point(58, 197)
        Me.CI_168.Name = "CI_168"
        Me.CI_168.Size = New System.Drawing.Size(42, 26)
        Me.CI_168.TabIndex = 165
        Me.CI_168.Text = "168"
        Me.CI_168.UseVisualStyleBackColor = True
        '
        'CI_167
        '
        Me.CI_167.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_167.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_167.Location = New System.Drawing.Point(58, 169)
        Me.CI_167.Name = "CI_167"
        Me.CI_167.Size = New System.Drawing.Size(42, 26)
        Me.CI_167.TabIndex = 164
        Me.CI_167.Text = "167"
        Me.CI_167.UseVisualStyleBackColor = True
        '
        'CI_166
        '
        Me.CI_166.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_166.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_166.Location = New System.Drawing.Point(58, 142)
        Me.CI_166.Name = "CI_166"
        Me.CI_166.Size = New System.Drawing.Size(42, 26)
        Me.CI_166.TabIndex = 163
        Me.CI_166.Text = "166"
        Me.CI_166.UseVisualStyleBackColor = True
        '
        'CI_165
        '
        Me.CI_165.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_165.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_165.Location = New System.Drawing.Point(58, 113)
        Me.CI_165.Name = "CI_165"
        Me.CI_165.Size = New System.Drawing.Size(42, 26)
        Me.CI_165.TabIndex = 162
        Me.CI_165.Text = "165"
        Me.CI_165.UseVisualStyleBackColor = True
        '
        'CI_164
        '
        Me.CI_164.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_164.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_164.Location = New System.Drawing.Point(58, 85)
        Me.CI_164.Name = "CI_164"
        Me.CI_164.Size = New System.Drawing.Size(42, 26)
        Me.CI_164.TabIndex = 161
        Me.CI_164.Text = "164"
        Me.CI_164.UseVisualStyleBackColor = True
        '
        'CI_163
        '
        Me.CI_163.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_163.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_163.Location = New System.Drawing.Point(58, 58)
        Me.CI_163.Name = "CI_163"
        Me.CI_163.Size = New System.Drawing.Size(42, 26)
        Me.CI_163.TabIndex = 160
        Me.CI_163.Text = "163"
        Me.CI_163.UseVisualStyleBackColor = True
        '
        'CI_162
        '
        Me.CI_162.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_162.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_162.Location = New System.Drawing.Point(58, 31)
        Me.CI_162.Name = "CI_162"
        Me.CI_162.Size = New System.Drawing.Size(42, 26)
        Me.CI_162.TabIndex = 159
        Me.CI_162.Text = "162"
        Me.CI_162.UseVisualStyleBackColor = True
        '
        'CI_161
        '
        Me.CI_161.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_161.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_161.Location = New System.Drawing.Point(58, 3)
        Me.CI_161.Name = "CI_161"
        Me.CI_161.Size = New System.Drawing.Size(42, 26)
        Me.CI_161.TabIndex = 158
        Me.CI_161.Text = "161"
        Me.CI_161.UseVisualStyleBackColor = True
        '
        'CI_160
        '
        Me.CI_160.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_160.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_160.Location = New System.Drawing.Point(3, 251)
        Me.CI_160.Name = "CI_160"
        Me.CI_160.Size = New System.Drawing.Size(42, 26)
        Me.CI_160.TabIndex = 157
        Me.CI_160.Text = "160"
        Me.CI_160.UseVisualStyleBackColor = True
        '
        'CI_159
        '
        Me.CI_159.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_159.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_159.Location = New System.Drawing.Point(3, 224)
        Me.CI_159.Name = "CI_159"
        Me.CI_159.Size = New System.Drawing.Size(42, 26)
        Me.CI_159.TabIndex = 156
        Me.CI_159.Text = "159"
        Me.CI_159.UseVisualStyleBackColor = True
        '
        'CI_158
        '
        Me.CI_158.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_158.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_158.Location = New System.Drawing.Point(3, 197)
        Me.CI_158.Name = "CI_158"
        Me.CI_158.Size = New System.Drawing.Size(42, 26)
        Me.CI_158.TabIndex = 155
        Me.CI_158.Text = "158"
        Me.CI_158.UseVisualStyleBackColor = True
        '
        'CI_157
        '
        Me.CI_157.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_157.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_157.Location = New System.Drawing.Point(3, 169)
        Me.CI_157.Name = "CI_157"
        Me.CI_157.Size = New System.Drawing.Size(42, 26)
        Me.CI_157.TabIndex = 154
        Me.CI_157.Text = "157"
        Me.CI_157.UseVisualStyleBackColor = True
        '
        'CI_156
        '
        Me.CI_156.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_156.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_156.Location = New System.Drawing.Point(3, 142)
        Me.CI_156.Name = "CI_156"
        Me.CI_156.Size = New System.Drawing.Size(42, 26)
        Me.CI_156.TabIndex = 153
        Me.CI_156.Text = "156"
        Me.CI_156.UseVisualStyleBackColor = True
        '
        'CI_155
        '
        Me.CI_155.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_155.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_155.Location = New System.Drawing.Point(3, 113)
        Me.CI_155.Name = "CI_155"
        Me.CI_155.Size = New System.Drawing.Size(42, 26)
        Me.CI_155.TabIndex = 152
        Me.CI_155.Text = "155"
        Me.CI_155.UseVisualStyleBackColor = True
        '
        'CI_154
        '
        Me.CI_154.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_154.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_154.Location = New System.Drawing.Point(3, 85)
        Me.CI_154.Name = "CI_154"
        Me.CI_154.Size = New System.Drawing.Size(42, 26)
        Me.CI_154.TabIndex = 151
        Me.CI_154.Text = "154"
        Me.CI_154.UseVisualStyleBackColor = True
        '
        'CI_153
        '
        Me.CI_153.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_153.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_153.Location = New System.Drawing.Point(3, 58)
        Me.CI_153.Name = "CI_153"
        Me.CI_153.Size = New System.Drawing.Size(42, 26)
        Me.CI_153.TabIndex = 150
        Me.CI_153.Text = "153"
        Me.CI_153.UseVisualStyleBackColor = True
        '
        'CI_152
        '
        Me.CI_152.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_152.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_152.Location = New System.Drawing.Point(3, 31)
        Me.CI_152.Name = "CI_152"
        Me.CI_152.Size = New System.Drawing.Size(42, 26)
        Me.CI_152.TabIndex = 149
        Me.CI_152.Text = "152"
        Me.CI_152.UseVisualStyleBackColor = True
        '
        'CI_151
        '
        Me.CI_151.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_151.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_151.Location = New System.Drawing.Point(3, 3)
        Me.CI_151.Name = "CI_151"
        Me.CI_151.Size = New System.Drawing.Size(42, 26)
        Me.CI_151.TabIndex = 148
        Me.CI_151.Text = "151"
        Me.CI_151.UseVisualStyleBackColor = True
        '
        'btnCodePortal
        '
        Me.btnCodePortal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCodePortal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCodePortal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCodePortal.Location = New System.Drawing.Point(742, 337)
        Me.btnCodePortal.Name = "btnCodePortal"
        Me.btnCodePortal.Size = New System.Drawing.Size(117, 44)
        Me.btnCodePortal.TabIndex = 117
        Me.btnCodePortal.Text = "Добавить ключ"
        Me.btnCodePortal.UseVisualStyleBackColor = True
        Me.btnCodePortal.Visible = False
        '
        'AddPanelForKeys1
        '
        Me.AddPanelForKeys1.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanelForKeys1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanelForKeys1.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.AddPanelForKeys1.Controls.Add(Me.CI_100)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_99)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_98)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_97)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_96)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_95)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_94)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_93)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_92)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_91)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_90)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_89)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_88)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_87)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_86)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_85)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_84)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_83)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_82)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_81)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_80)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_79)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_78)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_77)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_76)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_75)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_74)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_73)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_72)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_71)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_70)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_69)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_68)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_67)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_66)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_65)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_64)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_63)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_62)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_61)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_60)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_59)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_58)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_57)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_56)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_55)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_54)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_53)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_52)
        Me.AddPanelForKeys1.Controls.Add(Me.CI_51)
        Me.AddPanelForKeys1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanelForKeys1.Location = New System.Drawing.Point(280, 31)
        Me.AddPanelForKeys1.Name = "AddPanelForKeys1"
        Me.AddPanelForKeys1.Size = New System.Drawing.Size(275, 284)
        Me.AddPanelForKeys1.TabIndex = 167
        '
        'CI_100
        '
        Me.CI_100.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_100.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_100.Location = New System.Drawing.Point(226, 252)
        Me.CI_100.Name = "CI_100"
        Me.CI_100.Size = New System.Drawing.Size(42, 26)
        Me.CI_100.TabIndex = 197
        Me.CI_100.Text = "100"
        Me.CI_100.UseVisualStyleBackColor = True
        '
        'CI_99
        '
        Me.CI_99.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_99.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_99.Location = New System.Drawing.Point(226, 225)
        Me.CI_99.Name = "CI_99"
        Me.CI_99.Size = New System.Drawing.Size(42, 26)
        Me.CI_99.TabIndex = 196
        Me.CI_99.Text = "99"
        Me.CI_99.UseVisualStyleBackColor = True
        '
        'CI_98
        '
        Me.CI_98.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_98.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_98.Location = New System.Drawing.Point(226, 198)
        Me.CI_98.Name = "CI_98"
        Me.CI_98.Size = New System.Drawing.Size(42, 26)
        Me.CI_98.TabIndex = 195
        Me.CI_98.Text = "98"
        Me.CI_98.UseVisualStyleBackColor = True
        '
        'CI_97
        '
        Me.CI_97.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_97.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_97.Location = New System.Drawing.Point(226, 170)
        Me.CI_97.Name = "CI_97"
    End Sub
End Class
