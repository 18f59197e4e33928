Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        '
        'CI_97
        '
        Me.CI_97.Size = New System.Drawing.Size(42, 26)
        Me.CI_97.TabIndex = 194
        Me.CI_97.Text = "97"
        Me.CI_97.UseVisualStyleBackColor = True
        '
        'CI_96
        '
        Me.CI_96.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_96.Location = New System.Drawing.Point(226, 142)
        Me.CI_96.Name = "CI_96"
        Me.CI_96.Size = New System.Drawing.Size(42, 26)
        Me.CI_96.TabIndex = 193
        Me.CI_96.Text = "96"
        Me.CI_96.UseVisualStyleBackColor = True
        '
        'CI_95
        '
        Me.CI_95.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_95.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_95.Location = New System.Drawing.Point(226, 113)
        Me.CI_95.Name = "CI_95"
        Me.CI_95.Size = New System.Drawing.Size(42, 26)
        Me.CI_95.TabIndex = 192
        Me.CI_95.Text = "95"
        Me.CI_95.UseVisualStyleBackColor = True
        '
        'CI_94
        '
        Me.CI_94.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_94.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_94.Location = New System.Drawing.Point(226, 86)
        Me.CI_94.Name = "CI_94"
        Me.CI_94.Size = New System.Drawing.Size(42, 26)
        Me.CI_94.TabIndex = 191
        Me.CI_94.Text = "94"
        Me.CI_94.UseVisualStyleBackColor = True
        '
        'CI_93
        '
        Me.CI_93.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_93.Location = New System.Drawing.Point(226, 59)
        Me.CI_93.Name = "CI_93"
        Me.CI_93.Size = New System.Drawing.Size(42, 26)
        Me.CI_93.TabIndex = 190
        Me.CI_93.Text = "93"
        Me.CI_93.UseVisualStyleBackColor = True
        '
        'CI_92
        '
        Me.CI_92.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_92.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_92.Location = New System.Drawing.Point(226, 31)
        Me.CI_92.Name = "CI_92"
        Me.CI_92.Size = New System.Drawing.Size(42, 26)
        Me.CI_92.TabIndex = 189
        Me.CI_92.Text = "92"
        Me.CI_92.UseVisualStyleBackColor = True
        '
        'CI_91
        '
        Me.CI_91.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_91.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_91.Location = New System.Drawing.Point(226, 3)
        Me.CI_91.Name = "CI_91"
        Me.CI_91.Size = New System.Drawing.Size(42, 26)
        Me.CI_91.TabIndex = 188
        Me.CI_91.Text = "91"
        Me.CI_91.UseVisualStyleBackColor = True
        '
        'CI_90
        '
        Me.CI_90.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_90.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_90.Location = New System.Drawing.Point(171, 252)
        Me.CI_90.Name = "CI_90"
        Me.CI_90.Size = New System.Drawing.Size(42, 26)
        Me.CI_90.TabIndex = 187
        Me.CI_90.Text = "90"
        Me.CI_90.UseVisualStyleBackColor = True
        '
        'CI_89
        '
        Me.CI_89.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_89.Location = New System.Drawing.Point(171, 225)
        Me.CI_89.Name = "CI_89"
        Me.CI_89.Size = New System.Drawing.Size(42, 26)
        Me.CI_89.TabIndex = 186
        Me.CI_89.Text = "89"
        Me.CI_89.UseVisualStyleBackColor = True
        '
        'CI_88
        '
        Me.CI_88.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_88.Location = New System.Drawing.Point(171, 198)
        Me.CI_88.Name = "CI_88"
        Me.CI_88.Size = New System.Drawing.Size(42, 26)
        Me.CI_88.TabIndex = 185
        Me.CI_88.Text = "88"
        Me.CI_88.UseVisualStyleBackColor = True
        '
        'CI_87
        '
        Me.CI_87.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_87.Location = New System.Drawing.Point(171, 170)
        Me.CI_87.Name = "CI_87"
        Me.CI_87.Size = New System.Drawing.Size(42, 26)
        Me.CI_87.TabIndex = 184
        Me.CI_87.Text = "87"
        Me.CI_87.UseVisualStyleBackColor = True
        '
        'CI_86
        '
        Me.CI_86.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_86.Location = New System.Drawing.Point(171, 142)
        Me.CI_86.Name = "CI_86"
        Me.CI_86.Size = New System.Drawing.Size(42, 26)
        Me.CI_86.TabIndex = 183
        Me.CI_86.Text = "86"
        Me.CI_86.UseVisualStyleBackColor = True
        '
        'CI_85
        '
        Me.CI_85.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_85.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_85.Location = New System.Drawing.Point(171, 113)
        Me.CI_85.Name = "CI_85"
        Me.CI_85.Size = New System.Drawing.Size(42, 26)
        Me.CI_85.TabIndex = 182
        Me.CI_85.Text = "85"
        Me.CI_85.UseVisualStyleBackColor = True
        '
        'CI_84
        '
        Me.CI_84.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_84.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_84.Location = New System.Drawing.Point(171, 86)
        Me.CI_84.Name = "CI_84"
        Me.CI_84.Size = New System.Drawing.Size(42, 26)
        Me.CI_84.TabIndex = 181
        Me.CI_84.Text = "84"
        Me.CI_84.UseVisualStyleBackColor = True
        '
        'CI_83
        '
        Me.CI_83.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_83.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_83.Location = New System.Drawing.Point(171, 59)
        Me.CI_83.Name = "CI_83"
        Me.CI_83.Size = New System.Drawing.Size(42, 26)
        Me.CI_83.TabIndex = 180
        Me.CI_83.Text = "83"
        Me.CI_83.UseVisualStyleBackColor = True
        '
        'CI_82
        '
        Me.CI_82.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_82.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_82.Location = New System.Drawing.Point(171, 31)
        Me.CI_82.Name = "CI_82"
        Me.CI_82.Size = New System.Drawing.Size(42, 26)
        Me.CI_82.TabIndex = 179
        Me.CI_82.Text = "82"
        Me.CI_82.UseVisualStyleBackColor = True
        '
        'CI_81
        '
        Me.CI_81.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_81.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_81.Location = New System.Drawing.Point(171, 3)
        Me.CI_81.Name = "CI_81"
        Me.CI_81.Size = New System.Drawing.Size(42, 26)
        Me.CI_81.TabIndex = 178
        Me.CI_81.Text = "81"
        Me.CI_81.UseVisualStyleBackColor = True
        '
        'CI_80
        '
        Me.CI_80.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_80.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_80.Location = New System.Drawing.Point(117, 252)
        Me.CI_80.Name = "CI_80"
        Me.CI_80.Size = New System.Drawing.Size(42, 26)
        Me.CI_80.TabIndex = 177
        Me.CI_80.Text = "80"
        Me.CI_80.UseVisualStyleBackColor = True
        '
        'CI_79
        '
        Me.CI_79.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_79.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_79.Location = New System.Drawing.Point(117, 225)
        Me.CI_79.Name = "CI_79"
        Me.CI_79.Size = New System.Drawing.Size(42, 26)
        Me.CI_79.TabIndex = 176
        Me.CI_79.Text = "79"
        Me.CI_79.UseVisualStyleBackColor = True
        '
        'CI_78
        '
        Me.CI_78.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_78.Location = New System.Drawing.Point(117, 198)
        Me.CI_78.Name = "CI_78"
        Me.CI_78.Size = New System.Drawing.Size(42, 26)
        Me.CI_78.TabIndex = 175
        Me.CI_78.Text = "78"
        Me.CI_78.UseVisualStyleBackColor = True
        '
        'CI_77
        '
        Me.CI_77.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_77.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_77.Location = New System.Drawing.Point(117, 170)
        Me.CI_77.Name = "CI_77"
        Me.CI_77.Size = New System.Drawing.Size(42, 26)
        Me.CI_77.TabIndex = 174
        Me.CI_77.Text = "77"
        Me.CI_77.UseVisualStyleBackColor = True
        '
        'CI_76
        '
        Me.CI_76.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_76.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_76.Location = New System.Drawing.Point(117, 142)
        Me.CI_76.Name = "CI_76"
        Me.CI_76.Size = New System.Drawing.Size(42, 26)
        Me.CI_76.TabIndex = 173
        Me.CI_76.Text = "76"
        Me.CI_76.UseVisualStyleBackColor = True
        '
        'CI_75
        '
        Me.CI_75.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_75.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_75.Location = New System.Drawing.Point(117, 113)
        Me.CI_75.Name = "CI_75"
        Me.CI_75.Size = New System.Drawing.Size(42, 26)
        Me.CI_75.TabIndex = 172
        Me.CI_75.Text = "75"
        Me.CI_75.UseVisualStyleBackColor = True
        '
        'CI_74
        '
        Me.CI_74.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_74.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_74.Location = New System.Drawing.Point(117, 86)
        Me.CI_74.Name = "CI_74"
        Me.CI_74.Size = New System.Drawing.Size(42, 26)
        Me.CI_74.TabIndex = 171
        Me.CI_74.Text = "74"
        Me.CI_74.UseVisualStyleBackColor = True
        '
        'CI_73
        '
        Me.CI_73.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_73.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_73.Location = New System.Drawing.Point(117, 59)
        Me.CI_73.Name = "CI_73"
        Me.CI_73.Size = New System.Drawing.Size(42, 26)
        Me.CI_73.TabIndex = 170
        Me.CI_73.Text = "73"
        Me.CI_73.UseVisualStyleBackColor = True
        '
        'CI_72
        '
        Me.CI_72.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_72.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_72.Location = New System.Drawing.Point(117, 31)
        Me.CI_72.Name = "CI_72"
        Me.CI_72.Size = New System.Drawing.Size(42, 26)
        Me.CI_72.TabIndex = 169
        Me.CI_72.Text = "72"
        Me.CI_72.UseVisualStyleBackColor = True
        '
        'CI_71
        '
        Me.CI_71.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_71.Location = New System.Drawing.Point(117, 3)
        Me.CI_71.Name = "CI_71"
        Me.CI_71.Size = New System.Drawing.Size(42, 26)
        Me.CI_71.TabIndex = 168
        Me.CI_71.Text = "71"
        Me.CI_71.UseVisualStyleBackColor = True
        '
        'CI_70
        '
        Me.CI_70.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_70.Location = New System.Drawing.Point(62, 252)
        Me.CI_70.Name = "CI_70"
        Me.CI_70.Size = New System.Drawing.Size(42, 26)
        Me.CI_70.TabIndex = 167
        Me.CI_70.Text = "70"
        Me.CI_70.UseVisualStyleBackColor = True
        '
        'CI_69
        '
        Me.CI_69.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_69.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_69.Location = New System.Drawing.Point(62, 225)
        Me.CI_69.Name = "CI_69"
        Me.CI_69.Size = New System.Drawing.Size(42, 26)
        Me.CI_69.TabIndex = 166
        Me.CI_69.Text = "69"
        Me.CI_69.UseVisualStyleBackColor = True
        '
        'CI_68
        '
        Me.CI_68.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_68.Location = New System.Drawing.Point(62, 198)
        Me.CI_68.Name = "CI_68"
        Me.CI_68.Size = New System.Drawing.Size(42, 26)
        Me.CI_68.TabIndex = 165
        Me.CI_68.Text = "68"
        Me.CI_68.UseVisualStyleBackColor = True
        '
        'CI_67
        '
        Me.CI_67.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_67.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_67.Location = New System.Drawing.Point(62, 170)
        Me.CI_67.Name = "CI_67"
        Me.CI_67.Size = New System.Drawing.Size(42, 26)
        Me.CI_67.TabIndex = 164
        Me.CI_67.Text = "67"
        Me.CI_67.UseVisualStyleBackColor = True
        '
        'CI_66
        '
        Me.CI_66.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_66.Location = New System.Drawing.Point(62, 142)
        Me.CI_66.Name = "CI_66"
        Me.CI_66.Size = New System.Drawing.Size(42, 26)
        Me.CI_66.TabIndex = 163
        Me.CI_66.Text = "66"
        Me.CI_66.UseVisualStyleBackColor = True
        '
        'CI_65
        '
        Me.CI_65.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_65.Location = New System.Drawing.Point(62, 113)
        Me.CI_65.Name = "CI_65"
        Me.CI_65.Size = New System.Drawing.Size(42, 26)
        Me.CI_65.TabIndex = 162
        Me.CI_65.Text = "65"
        Me.CI_65.UseVisualStyleBackColor = True
        '
        'CI_64
        '
        Me.CI_64.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_64.Location = New System.Drawing.Point(62, 86)
        Me.CI_64.Name = "CI_64"
        Me.CI_64.Size = New System.Drawing.Size(42, 26)
        Me.CI_64.TabIndex = 161
        Me.CI_64.Text = "64"
        Me.CI_64.UseVisualStyleBackColor = True
        '
        'CI_63
        '
        Me.CI_63.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_63.Location = New System.Drawing.Point(62, 59)
        Me.CI_63.Name = "CI_63"
        Me.CI_63.Size = New System.Drawing.Size(42, 26)
        Me.CI_63.TabIndex = 160
        Me.CI_63.Text = "63"
        Me.CI_63.UseVisualStyleBackColor = True
        '
        'CI_62
        '
        Me.CI_62.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_62.Location = New System.Drawing.Point(62, 31)
        Me.CI_62.Name = "CI_62"
        Me.CI_62.Size = New System.Drawing.Size(42, 26)
        Me.CI_62.TabIndex = 159
        Me.CI_62.Text = "62"
        Me.CI_62.UseVisualStyleBackColor = True
        '
        'CI_61
        '
        Me.CI_61.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_61.Location = New System.Drawing.Point(62, 3)
        Me.CI_61.Name = "CI_61"
        Me.CI_61.Size = New System.Drawing.Size(42, 26)
        Me.CI_61.TabIndex = 158
        Me.CI_61.Text = "61"
        Me.CI_61.UseVisualStyleBackColor = True
        '
        'CI_60
        '
        Me.CI_60.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_60.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_60.Location = New System.Drawing.Point(5, 252)
        Me.CI_60.Name = "CI_60"
        Me.CI_60.Size = New System.Drawing.Size(42, 26)
        Me.CI_60.TabIndex = 157
        Me.CI_60.Text = "60"
        Me.CI_60.UseVisualStyleBackColor = True
        '
        'CI_59
        '
        Me.CI_59.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_59.Location = New System.Drawing.Point(5, 225)
        Me.CI_59.Name = "CI_59"
        Me.CI_59.Size = New System.Drawing.Size(42, 26)
        Me.CI_59.TabIndex = 156
        Me.CI_59.Text = "59"
        Me.CI_59.UseVisualStyleBackColor = True
        '
        'CI_58
        '
        Me.CI_58.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_58.Location = New System.Drawing.Point(5, 198)
        Me.CI_58.Name = "CI_58"
        Me.CI_58.Size = New System.Drawing.Size(42, 26)
        Me.CI_58.TabIndex = 155
        Me.CI_58.Text = "58"
        Me.CI_58.UseVisualStyleBackColor = True
        '
        'CI_57
        '
        Me.CI_57.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_57.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_57.Location = New System.Drawing.Point(5, 170)
        Me.CI_57.Name = "CI_57"
        Me.CI_57.Size = New System.Drawing.Size(42, 26)
        Me.CI_57.TabIndex = 154
        Me.CI_57.Text = "57"
        Me.CI_57.UseVisualStyleBackColor = True
        '
        'CI_56
        '
        Me.CI_56.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_56.Location = New System.Drawing.Point(5, 142)
        Me.CI_56.Name = "CI_56"
        Me.CI_56.Size = New System.Drawing.Size(42, 26)
        Me.CI_56.TabIndex = 153
        Me.CI_56.Text = "56"
        Me.CI_56.UseVisualStyleBackColor = True
        '
        'CI_55
        '
        Me.CI_55.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_55.Location = New System.Drawing.Point(5, 113)
        Me.CI_55.Name = "CI_55"
        Me.CI_55.Size = New System.Drawing.Size(42, 26)
        Me.CI_55.TabIndex = 152
        Me.CI_55.Text = "55"
        Me.CI_55.UseVisualStyleBackColor = True
        '
        'CI_54
        '
        Me.CI_54.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_54.Location = New System.Drawing.Point(5, 86)
        Me.CI_54.Name = "CI_54"
        Me.CI_54.Size = New System.Drawing.Size(42, 26)
        Me.CI_54.TabIndex = 151
        Me.CI_54.Text = "54"
        Me.CI_54.UseVisualStyleBackColor = True
        '
        'CI_53
        '
        Me.CI_53.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_53.Location = New System.Drawing.Point(5, 59)
        Me.CI_53.Name = "CI_53"
        Me.CI_53.Size = New System.Drawing.Size(42, 26)
        Me.CI_53.TabIndex = 150
        Me.CI_53.Text = "53"
        Me.CI_53.UseVisualStyleBackColor = True
        '
        'CI_52
        '
        Me.CI_52.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_52.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_52.Location = New System.Drawing.Point(5, 31)
        Me.CI_52.Name = "CI_52"
        Me.CI_52.Size = New System.Drawing.Size(42, 26)
        Me.CI_52.TabIndex = 149
        Me.CI_52.Text = "52"
        Me.CI_52.UseVisualStyleBackColor = True
        '
        'CI_51
        '
        Me.CI_51.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_51.Location = New System.Drawing.Point(5, 3)
        Me.CI_51.Name = "CI_51"
        Me.CI_51.Size = New System.Drawing.Size(42, 26)
        Me.CI_51.TabIndex = 148
        Me.CI_51.Text = "51"
        Me.CI_51.UseVisualStyleBackColor = True
        '
        'MainPanelForKeys
        '
        Me.MainPanelForKeys.BackColor = System.Drawing.SystemColors.Window
        Me.MainPanelForKeys.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanelForKeys.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.MainPanelForKeys.Controls.Add(Me.CI_50)
        Me.MainPanelForKeys.Controls.Add(Me.CI_49)
        Me.MainPanelForKeys.Controls.Add(Me.CI_48)
        Me.MainPanelForKeys.Controls.Add(Me.CI_47)
        Me.MainPanelForKeys.Controls.Add(Me.CI_46)
        Me.MainPanelForKeys.Controls.Add(Me.CI_45)
        Me.MainPanelForKeys.Controls.Add(Me.CI_44)
        Me.MainPanelForKeys.Controls.Add(Me.CI_43)
        Me.MainPanelForKeys.Controls.Add(Me.CI_42)
        Me.MainPanelForKeys.Controls.Add(Me.CI_41)
        Me.MainPanelForKeys.Controls.Add(Me.CI_40)
        Me.MainPanelForKeys.Controls.Add(Me.CI_39)
        Me.MainPanelForKeys.Controls.Add(Me.CI_38)
        Me.MainPanelForKeys.Controls.Add(Me.CI_37)
        Me.MainPanelForKeys.Controls.Add(Me.CI_36)
        Me.MainPanelForKeys.Controls.Add(Me.CI_35)
        Me.MainPanelForKeys.Controls.Add(Me.CI_34)
        Me.MainPanelForKeys.Controls.Add(Me.CI_33)
        Me.MainPanelForKeys.Controls.Add(Me.CI_32)
        Me.MainPanelForKeys.Controls.Add(Me.CI_31)
        Me.MainPanelForKeys.Controls.Add(Me.CI_30)
        Me.MainPanelForKeys.Controls.Add(Me.CI_29)
        Me.MainPanelForKeys.Controls.Add(Me.CI_28)
        Me.MainPanelForKeys.Controls.Add(Me.CI_27)
        Me.MainPanelForKeys.Controls.Add(Me.CI_26)
        Me.MainPanelForKeys.Controls.Add(Me.CI_25)
        Me.MainPanelForKeys.Controls.Add(Me.CI_24)
        Me.MainPanelForKeys.Controls.Add(Me.CI_23)
        Me.MainPanelForKeys.Controls.Add(Me.CI_22)
        Me.MainPanelForKeys.Controls.Add(Me.CI_21)
        Me.MainPanelForKeys.Controls.Add(Me.CI_20)
        Me.MainPanelForKeys.Controls.Add(Me.CI_19)
        Me.MainPanelForKeys.Controls.Add(Me.CI_18)
        Me.MainPanelForKeys.Controls.Add(Me.CI_17)
        Me.MainPanelForKeys.Controls.Add(Me.CI_16)
        Me.MainPanelForKeys.Controls.Add(Me.CI_15)
        Me.MainPanelForKeys.Controls.Add(Me.CI_14)
        Me.MainPanelForKeys.Controls.Add(Me.CI_13)
        Me.MainPanelForKeys.Controls.Add(Me.CI_12)
        Me.MainPanelForKeys.Controls.Add(Me.CI_11)
        Me.MainPanelForKeys.Controls.Add(Me.CI_10)
        Me.MainPanelForKeys.Controls.Add(Me.CI_9)
        Me.MainPanelForKeys.Controls.Add(Me.CI_8)
        Me.MainPanelForKeys.Controls.Add(Me.CI_7)
        Me.MainPanelForKeys.Controls.Add(Me.CI_6)
        Me.MainPanelForKeys.Controls.Add(Me.CI_5)
        Me.MainPanelForKeys.Controls.Add(Me.CI_4)
        Me.MainPanelForKeys.Controls.Add(Me.CI_3)
        Me.MainPanelForKeys.Controls.Add(Me.CI_2)
        Me.MainPanelForKeys.Controls.Add(Me.CI_1)
        Me.MainPanelForKeys.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MainPanelForKeys.Location = New System.Drawing.Point(6, 31)
        Me.MainPanelForKeys.Margin = New System.Windows.Forms.Padding(5)
        Me.MainPanelForKeys.Name = "MainPanelForKeys"
        Me.MainPanelForKeys.Size = New System.Drawing.Size(275, 284)
        Me.MainPanelForKeys.TabIndex = 166
        '
        'CI_50
        '
        Me.CI_50.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_50.Location = New System.Drawing.Point(225, 252)
        Me.CI_50.Name = "CI_50"
        Me.CI_50.Size = New System.Drawing.Size(42, 26)
        Me.CI_50.TabIndex = 147
        Me.CI_50.Text = "50"
        Me.CI_50.UseVisualStyleBackColor = True
        '
        'CI_49
        '
        Me.CI_49.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_49.Location = New System.Drawing.Point(225, 225)
        Me.CI_49.Name = "CI_49"
        Me.CI_49.Size = New System.Drawing.Size(42, 26)
        Me.CI_49.TabIndex = 146
        Me.CI_49.Text = "49"
        Me.CI_49.UseVisualStyleBackColor = True
        '
        'CI_48
        '
        Me.CI_48.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_48.Location = New System.Drawing.Point(225, 198)
        Me.CI_48.Name = "CI_48"
        Me.CI_48.Size = New System.Drawing.Size(42, 26)
        Me.CI_48.TabIndex = 145
        Me.CI_48.Text = "48"
        Me.CI_48.UseVisualStyleBackColor = True
        '
        'CI_47
        '
        Me.CI_47.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_47.Location = New System.Drawing.Point(225, 170)
        Me.CI_47.Name = "CI_47"
        Me.CI_47.Size = New System.Drawing.Size(42, 26)
        Me.CI_47.TabIndex = 144
        Me.CI_47.Text = "47"
        Me.CI_47.UseVisualStyleBackColor = True
        '
        'CI_46
        '
        Me.CI_46.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_46.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_46.Location = New System.Drawing.Point(225, 142)
        Me.CI_46.Name = "CI_46"
        Me.CI_46.Size = New System.Drawing.Size(42, 26)
        Me.CI_46.TabIndex = 143
        Me.CI_46.Text = "46"
        Me.CI_46.UseVisualStyleBackColor = True
        '
        'CI_45
        '
        Me.CI_45.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_45.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_45.Location = New System.Drawing.Point(225, 113)
        Me.CI_45.Name = "CI_45"
        Me.CI_45.Size = New System.Drawing.Size(42, 26)
        Me.CI_45.TabIndex = 142
        Me.CI_45.Text = "45"
        Me.CI_45.UseVisualStyleBackColor = True
        '
        'CI_44
        '
        Me.CI_44.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_44.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_44.Location = New System.Drawing.Point(225, 86)
        Me.CI_44.Name = "CI_44"
        Me.CI_44.Size = New System.Drawing.Size(42, 26)
        Me.CI_44.TabIndex = 141
        Me.CI_44.Text = "44"
        Me.CI_44.UseVisualStyleBackColor = True
        '
        'CI_43
        '
        Me.CI_43.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_43.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_43.Location = New System.Drawing.Point(225, 58)
        Me.CI_43.Name = "CI_43"
        Me.CI_43.Size = New System.Drawing.Size(42, 26)
        Me.CI_43.TabIndex = 140
        Me.CI_43.Text = addPanl3_2
        Me.CI_43.UseVisualStyleBackColor = True
        '
        'CI_42
        '
        Me.CI_42.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_42.Location = New System.Drawing.Point(225, 30)
        Me.CI_42.Name = "CI_42"
        Me.CI_42.Size = New System.Drawing.Size(42, 26)
        Me.CI_42.TabIndex = 139
        Me.CI_42.Text = addPanl2_2
        Me.CI_42.UseVisualStyleBackColor = True
        '
        'CI_41
        '
        Me.CI_41.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_41.Location = New System.Drawing.Point(225, 3)
        Me.CI_41.Name = "CI_41"
        Me.CI_41.Size = New System.Drawing.Size(42, 26)
        Me.CI_41.TabIndex = 138
        Me.CI_41.Text = addPanl1_2
        Me.CI_41.UseVisualStyleBackColor = True
        '
        'CI_40
        '
        Me.CI_40.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_40.Location = New System.Drawing.Point(170, 252)
        Me.CI_40.Name = "CI_40"
        Me.CI_40.Size = New System.Drawing.Size(42, 26)
        Me.CI_40.TabIndex = 137
        Me.CI_40.Text = "40"
        Me.CI_40.UseVisualStyleBackColor = True
        '
        'CI_39
        '
        Me.CI_39.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_39.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_39.Location = New System.Drawing.Point(170, 225)
        Me.CI_39.Name = "CI_39"
        Me.CI_39.Size = New System.Drawing.Size(42, 26)
        Me.CI_39.TabIndex = 136
        Me.CI_39.Text = "39"
        Me.CI_39.UseVisualStyleBackColor = True
        '
        'CI_38
        '
        Me.CI_38.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_38.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_38.Location = New System.Drawing.Point(170, 198)
        Me.CI_38.Name = "CI_38"
        Me.CI_38.Size = New System.Drawing.Size(42, 26)
        Me.CI_38.TabIndex = 135
        Me.CI_38.Text = "38"
        Me.CI_38.UseVisualStyleBackColor = True
        '
        'CI_37
        '
        Me.CI_37.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_37.Location = New System.Drawing.Point(170, 170)
        Me.CI_37.Name = "CI_37"
        Me.CI_37.Size = New System.Drawing.Size(42, 26)
        Me.CI_37.TabIndex = 134
        Me.CI_37.Text = "37"
        Me.CI_37.UseVisualStyleBackColor = True
        '
        'CI_36
        '
        Me.CI_36.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_36.Location = New System.Drawing.Point(170, 142)
        Me.CI_36.Name = "CI_36"
        Me.CI_36.Size = New System.Drawing.Size(42, 26)
        Me.CI_36.TabIndex = 133
        Me.CI_36.Text = "36"
        Me.CI_36.UseVisualStyleBackColor = True
        '
        'CI_35
        '
        Me.CI_35.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_35.Location = New System.Drawing.Point(170, 113)
        Me.CI_35.Name = "CI_35"
        Me.CI_35.Size = New System.Drawing.Size(42, 26)
        Me.CI_35.TabIndex = 132
        Me.CI_35.Text = "35"
        Me.CI_35.UseVisualStyleBackColor = True
        '
        'CI_34
        '
        Me.CI_34.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_34.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_34.Location = New System.Drawing.Point(170, 86)
        Me.CI_34.Name = "CI_34"
        Me.CI_34.Size = New System.Drawing.Size(42, 26)
        Me.CI_34.TabIndex = 131
        Me.CI_34.Text = "34"
        Me.CI_34.UseVisualStyleBackColor = True
        '
        'CI_33
        '
        Me.CI_33.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_33.Location = New System.Drawing.Point(170, 58)
        Me.CI_33.Name = "CI_33"
        Me.CI_33.Size = New System.Drawing.Size(42, 26)
        Me.CI_33.TabIndex = 130
        Me.CI_33.Text = "33"
        Me.CI_33.UseVisualStyleBackColor = True
        '
        'CI_32
        '
        Me.CI_32.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_32.Location = New System.Drawing.Point(170, 30)
        Me.CI_32.Name = "CI_32"
        Me.CI_32.Size = New System.Drawing.Size(42, 26)
        Me.CI_32.TabIndex = 129
        Me.CI_32.Text = "32"
        Me.CI_32.UseVisualStyleBackColor = True
        '
        'CI_31
        '
        Me.CI_31.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_31.Location = New System.Drawing.Point(170, 3)
        Me.CI_31.Name = "CI_31"
        Me.CI_31.Size = New System.Drawing.Size(42, 26)
        Me.CI_31.TabIndex = 128
        Me.CI_31.Text = "31"
        Me.CI_31.UseVisualStyleBackColor = True
        '
        'CI_30
        '
        Me.CI_30.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_30.Location = New System.Drawing.Point(116, 252)
        Me.CI_30.Name = "CI_30"
        Me.CI_30.Size = New System.Drawing.Size(42, 26)
        Me.CI_30.TabIndex = 127
        Me.CI_30.Text = "30"
        Me.CI_30.UseVisualStyleBackColor = True
        '
        'CI_29
        '
        Me.CI_29.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_29.Location = New System.Drawing.Point(116, 225)
        Me.CI_29.Name = "CI_29"
        Me.CI_29.Size = New System.Drawing.Size(42, 26)
        Me.CI_29.TabIndex = 126
        Me.CI_29.Text = "29"
        Me.CI_29.UseVisualStyleBackColor = True
        '
        'CI_28
        '
        Me.CI_28.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_28.Location = New System.Drawing.Point(116, 198)
        Me.CI_28.Name = "CI_28"
        Me.CI_28.Size = New System.Drawing.Size(42, 26)
        Me.CI_28.TabIndex = 125
        Me.CI_28.Text = "28"
        Me.CI_28.UseVisualStyleBackColor = True
        '
        'CI_27
        '
        Me.CI_27.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_27.Location = New System.Drawing.Point(116, 170)
        Me.CI_27.Name = "CI_27"
        Me.CI_27.Size = New System.Drawing.Size(42, 26)
        Me.CI_27.TabIndex = 124
        Me.CI_27.Text = "27"
        Me.CI_27.UseVisualStyleBackColor = True
        '
        'CI_26
        '
        Me.CI_26.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_26.Location = New System.Drawing.Point(116, 142)
        Me.CI_26.Name = "CI_26"
        Me.CI_26.Size = New System.Drawing.Size(42, 26)
        Me.CI_26.TabIndex = 123
        Me.CI_26.Text = "26"
        Me.CI_26.UseVisualStyleBackColor = True
        '
        'CI_25
        '
        Me.CI_25.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_25.Location = New System.Drawing.Point(116, 113)
        Me.CI_25.Name = "CI_25"
        Me.CI_25.Size = New System.Drawing.Size(42, 26)
        Me.CI_25.TabIndex = 122
        Me.CI_25.Text = "25"
        Me.CI_25.UseVisualStyleBackColor = True
        '
        'CI_24
        '
        Me.CI_24.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_24.Location = New System.Drawing.Point(116, 86)
        Me.CI_24.Name = "CI_24"
        Me.CI_24.Size = New System.Drawing.Size(42, 26)
        Me.CI_24.TabIndex = 121
        Me.CI_24.Text = "24"
        Me.CI_24.UseVisualStyleBackColor = True
        '
        'CI_23
        '
        Me.CI_23.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_23.Location = New System.Drawing.Point(116, 58)
        Me.CI_23.Name = "CI_23"
        Me.CI_23.Size = New System.Drawing.Size(42, 26)
        Me.CI_23.TabIndex = 120
        Me.CI_23.Text = "23"
        Me.CI_23.UseVisualStyleBackColor = True
        '
        'CI_22
        '
        Me.CI_22.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_22.Location = New System.Drawing.Point(116, 30)
        Me.CI_22.Name = "CI_22"
        Me.CI_22.Size = New System.Drawing.Size(42, 26)
        Me.CI_22.TabIndex = 119
        Me.CI_22.Text = "22"
        Me.CI_22.UseVisualStyleBackColor = True
        '
        'CI_21
        '
        Me.CI_21.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_21.Location = New System.Drawing.Point(116, 3)
        Me.CI_21.Name = "CI_21"
        Me.CI_21.Size = New System.Drawing.Size(42, 26)
        Me.CI_21.TabIndex = 118
        Me.CI_21.Text = "21"
        Me.CI_21.UseVisualStyleBackColor = True
        '
        'CI_20
        '
        Me.CI_20.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_20.Location = New System.Drawing.Point(61, 252)
        Me.CI_20.Name = "CI_20"
        Me.CI_20.Size = New System.Drawing.Size(42, 26)
        Me.CI_20.TabIndex = 117
        Me.CI_20.Text = "20"
        Me.CI_20.UseVisualStyleBackColor = True
        '
        'CI_19
        '
        Me.CI_19.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_19.Location = New System.Drawing.Point(61, 225)
        Me.CI_19.Name = "CI_19"
        Me.CI_19.Size = New System.Drawing.Size(42, 26)
        Me.CI_19.TabIndex = 116
        Me.CI_19.Text = "19"
        Me.CI_19.UseVisualStyleBackColor = True
        '
        'CI_18
        '
        Me.CI_18.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_18.Location = New System.Drawing.Point(61, 198)
        Me.CI_18.Name = "CI_18"
        Me.CI_18.Size = New System.Drawing.Size(42, 26)
        Me.CI_18.TabIndex = 115
        Me.CI_18.Text = "18"
        Me.CI_18.UseVisualStyleBackColor = True
        '
        'CI_17
        '
        Me.CI_17.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_17.Location = New System.Drawing.Point(61, 170)
        Me.CI_17.Name = "CI_17"
        Me.CI_17.Size = New System.Drawing.Size(42, 26)
        Me.CI_17.TabIndex = 114
        Me.CI_17.Text = "17"
        Me.CI_17.UseVisualStyleBackColor = True
        '
        'CI_16
        '
        Me.CI_16.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_16.Location = New System.Drawing.Point(61, 142)
        Me.CI_16.Name = "CI_16"
        Me.CI_16.Size = New System.Drawing.Size(42, 26)
        Me.CI_16.TabIndex = 113
        Me.CI_16.Text = "16"
        Me.CI_16.UseVisualStyleBackColor = True
        '
        'CI_15
        '
        Me.CI_15.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_15.Location = New System.Drawing.Point(61, 113)
        Me.CI_15.Name = "CI_15"
        Me.CI_15.Size = New System.Drawing.Size(42, 26)
        Me.CI_15.TabIndex = 112
        Me.CI_15.Text = "15"
        Me.CI_15.UseVisualStyleBackColor = True
        '
        'CI_14
        '
        Me.CI_14.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_14.Location = New System.Drawing.Point(61, 86)
        Me.CI_14.Name = "CI_14"
        Me.CI_14.Size = New System.Drawing.Size(42, 26)
        Me.CI_14.TabIndex = 111
        Me.CI_14.Text = "14"
        Me.CI_14.UseVisualStyleBackColor = True
        '
        'CI_13
        '
        Me.CI_13.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_13.Location = New System.Drawing.Point(61, 58)
        Me.CI_13.Name = "CI_13"
        Me.CI_13.Size = New System.Drawing.Size(42, 26)
        Me.CI_13.TabIndex = 110
        Me.CI_13.Text = "13"
        Me.CI_13.UseVisualStyleBackColor = True
        '
        'CI_12
        '
        Me.CI_12.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_12.Location = New System.Drawing.Point(61, 30)
        Me.CI_12.Name = "CI_12"
        Me.CI_12.Size = New System.Drawing.Size(42, 26)
        Me.CI_12.TabIndex = 109
        Me.CI_12.Text = "12"
        Me.CI_12.UseVisualStyleBackColor = True
        '
        'CI_11
        '
        Me.CI_11.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_11.Location = New System.Drawing.Point(61, 3)
        Me.CI_11.Name = "CI_11"
        Me.CI_11.Size = New System.Drawing.Size(42, 26)
        Me.CI_11.TabIndex = 108
        Me.CI_11.Text = "11"
        Me.CI_11.UseVisualStyleBackColor = True
        '
        'CI_10
        '
        Me.CI_10.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_10.Location = New System.Drawing.Point(5, 252)
        Me.CI_10.Name = "CI_10"
        Me.CI_10.Size = New System.Drawing.Size(42, 26)
        Me.CI_10.TabIndex = 107
        Me.CI_10.Text = "10"
        Me.CI_10.UseVisualStyleBackColor = True
        '
        'CI_9
        '
        Me.CI_9.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_9.Location = New System.Drawing.Point(5, 225)
        Me.CI_9.Name = "CI_9"
        Me.CI_9.Size = New System.Drawing.Size(42, 26)
        Me.CI_9.TabIndex = 106
        Me.CI_9.Text = "9"
        Me.CI_9.UseVisualStyleBackColor = True
        '
        'CI_8
        '
        Me.CI_8.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_8.Location = New System.Drawing.Point(5, 198)
        Me.CI_8.Name = "CI_8"
        Me.CI_8.Size = New System.Drawing.Size(42, 26)
        Me.CI_8.TabIndex = 105
        Me.CI_8.Text = "8"
        Me.CI_8.UseVisualStyleBackColor = True
        '
        'CI_7
        '
        Me.CI_7.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_7.Location = New System.Drawing.Point(5, 170)
        Me.CI_7.Name = "CI_7"
        Me.CI_7.Size = New System.Drawing.Size(42, 26)
        Me.CI_7.TabIndex = 104
        Me.CI_7.Text = "7"
        Me.CI_7.UseVisualStyleBackColor = True
        '
        'CI_6
        '
        Me.CI_6.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_6.Location = New System.Drawing.Point(5, 142)
        Me.CI_6.Name = "CI_6"
        Me.CI_6.Size = New System.Drawing.Size(42, 26)
        Me.CI_6.TabIndex = 103
        Me.CI_6.Text = "6"
        Me.CI_6.UseVisualStyleBackColor = True
        '
        'CI_5
        '
        Me.CI_5.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_5.Location = New System.Drawing.Point(5, 113)
        Me.CI_5.Name = "CI_5"
        Me.CI_5.Size = New System.Drawing.Size(42, 26)
        Me.CI_5.TabIndex = 102
        Me.CI_5.Text = "5"
        Me.CI_5.UseVisualStyleBackColor = True
        '
        'CI_4
        '
        Me.CI_4.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_4.Location = New System.Drawing.Point(5, 86)
        Me.CI_4.Name = "CI_4"
        Me.CI_4.Size = New System.Drawing.Size(42, 26)
        Me.CI_4.TabIndex = 101
        Me.CI_4.Text = "4"
        Me.CI_4.UseVisualStyleBackColor = True
        '
        'CI_3
        '
        Me.CI_3.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_3.Location = New System.Drawing.Point(5, 58)
        Me.CI_3.Name = "CI_3"
        Me.CI_3.Size = New System.Drawing.Size(42, 26)
        Me.CI_3.TabIndex = 100
        Me.CI_3.Text = "3"
        Me.CI_3.UseVisualStyleBackColor = True
        '
        'CI_2
        '
        Me.CI_2.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_2.Location = New System.Drawing.Point(5, 30)
        Me.CI_2.Name = "CI_2"
        Me.CI_2.Size = New System.Drawing.Size(42, 26)
        Me.CI_2.TabIndex = 99
        Me.CI_2.Text = "2"
        Me.CI_2.UseVisualStyleBackColor = True
        '
        'CI_1
        '
        Me.CI_1.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_1.Location = New System.Drawing.Point(5, 3)
        Me.CI_1.Name = "CI_1"

    End Sub

#End Region

End Class
