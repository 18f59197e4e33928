Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'Button748
        '
        Me.Button748.Text = "164"
        Me.Button748.UseVisualStyleBackColor = True
        '
        'Button749
        '
        Me.Button749.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button749.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button749.Location = New System.Drawing.Point(58, 52)
        Me.Button749.Name = "Button749"
        Me.Button749.Size = New System.Drawing.Size(42, 24)
        Me.Button749.TabIndex = 160
        Me.Button749.Text = "163"
        Me.Button749.UseVisualStyleBackColor = True
        '
        'Button750
        '
        Me.Button750.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button750.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button750.Location = New System.Drawing.Point(58, 27)
        Me.Button750.Name = "Button750"
        Me.Button750.Size = New System.Drawing.Size(42, 24)
        Me.Button750.TabIndex = 159
        Me.Button750.Text = "162"
        Me.Button750.UseVisualStyleBackColor = True
        '
        'Button751
        '
        Me.Button751.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button751.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button751.Location = New System.Drawing.Point(58, 2)
        Me.Button751.Name = "Button751"
        Me.Button751.Size = New System.Drawing.Size(42, 24)
        Me.Button751.TabIndex = 158
        Me.Button751.Text = "161"
        Me.Button751.UseVisualStyleBackColor = True
        '
        'Button752
        '
        Me.Button752.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button752.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button752.Location = New System.Drawing.Point(3, 231)
        Me.Button752.Name = "Button752"
        Me.Button752.Size = New System.Drawing.Size(42, 24)
        Me.Button752.TabIndex = 157
        Me.Button752.Text = "160"
        Me.Button752.UseVisualStyleBackColor = True
        '
        'Button753
        '
        Me.Button753.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button753.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button753.Location = New System.Drawing.Point(4, 206)
        Me.Button753.Name = "Button753"
        Me.Button753.Size = New System.Drawing.Size(42, 24)
        Me.Button753.TabIndex = 156
        Me.Button753.Text = "159"
        Me.Button753.UseVisualStyleBackColor = True
        '
        'Button754
        '
        Me.Button754.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button754.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button754.Location = New System.Drawing.Point(4, 180)
        Me.Button754.Name = "Button754"
        Me.Button754.Size = New System.Drawing.Size(42, 24)
        Me.Button754.TabIndex = 155
        Me.Button754.Text = "158"
        Me.Button754.UseVisualStyleBackColor = True
        '
        'Button755
        '
        Me.Button755.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button755.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button755.Location = New System.Drawing.Point(3, 155)
        Me.Button755.Name = "Button755"
        Me.Button755.Size = New System.Drawing.Size(42, 24)
        Me.Button755.TabIndex = 154
        Me.Button755.Text = "157"
        Me.Button755.UseVisualStyleBackColor = True
        '
        'Button756
        '
        Me.Button756.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button756.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button756.Location = New System.Drawing.Point(4, 130)
        Me.Button756.Name = "Button756"
        Me.Button756.Size = New System.Drawing.Size(42, 24)
        Me.Button756.TabIndex = 153
        Me.Button756.Text = "156"
        Me.Button756.UseVisualStyleBackColor = True
        '
        'Button757
        '
        Me.Button757.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button757.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button757.Location = New System.Drawing.Point(4, 104)
        Me.Button757.Name = "Button757"
        Me.Button757.Size = New System.Drawing.Size(42, 24)
        Me.Button757.TabIndex = 152
        Me.Button757.Text = "155"
        Me.Button757.UseVisualStyleBackColor = True
        '
        'Button758
        '
        Me.Button758.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button758.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button758.Location = New System.Drawing.Point(4, 78)
        Me.Button758.Name = "Button758"
        Me.Button758.Size = New System.Drawing.Size(42, 24)
        Me.Button758.TabIndex = 151
        Me.Button758.Text = "154"
        Me.Button758.UseVisualStyleBackColor = True
        '
        'Button759
        '
        Me.Button759.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button759.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button759.Location = New System.Drawing.Point(3, 52)
        Me.Button759.Name = "Button759"
        Me.Button759.Size = New System.Drawing.Size(42, 24)
        Me.Button759.TabIndex = 150
        Me.Button759.Text = "153"
        Me.Button759.UseVisualStyleBackColor = True
        '
        'Button760
        '
        Me.Button760.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button760.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button760.Location = New System.Drawing.Point(3, 27)
        Me.Button760.Name = "Button760"
        Me.Button760.Size = New System.Drawing.Size(42, 24)
        Me.Button760.TabIndex = 149
        Me.Button760.Text = "152"
        Me.Button760.UseVisualStyleBackColor = True
        '
        'Button761
        '
        Me.Button761.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button761.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button761.Location = New System.Drawing.Point(3, 2)
        Me.Button761.Name = "Button761"
        Me.Button761.Size = New System.Drawing.Size(42, 24)
        Me.Button761.TabIndex = 148
        Me.Button761.Text = "151"
        Me.Button761.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.Window
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Panel12.Controls.Add(Me.Button762)
        Me.Panel12.Controls.Add(Me.Button763)
        Me.Panel12.Controls.Add(Me.Button764)
        Me.Panel12.Controls.Add(Me.Button765)
        Me.Panel12.Controls.Add(Me.Button766)
        Me.Panel12.Controls.Add(Me.Button767)
        Me.Panel12.Controls.Add(Me.Button768)
        Me.Panel12.Controls.Add(Me.Button769)
        Me.Panel12.Controls.Add(Me.Button770)
        Me.Panel12.Controls.Add(Me.Button771)
        Me.Panel12.Controls.Add(Me.Button772)
        Me.Panel12.Controls.Add(Me.Button773)
        Me.Panel12.Controls.Add(Me.Button774)
        Me.Panel12.Controls.Add(Me.Button775)
        Me.Panel12.Controls.Add(Me.Button776)
        Me.Panel12.Controls.Add(Me.Button777)
        Me.Panel12.Controls.Add(Me.Button778)
        Me.Panel12.Controls.Add(Me.Button779)
        Me.Panel12.Controls.Add(Me.Button780)
        Me.Panel12.Controls.Add(Me.Button781)
        Me.Panel12.Controls.Add(Me.Button782)
        Me.Panel12.Controls.Add(Me.Button783)
        Me.Panel12.Controls.Add(Me.Button784)
        Me.Panel12.Controls.Add(Me.Button785)
        Me.Panel12.Controls.Add(Me.Button786)
        Me.Panel12.Controls.Add(Me.Button787)
        Me.Panel12.Controls.Add(Me.Button788)
        Me.Panel12.Controls.Add(Me.Button789)
        Me.Panel12.Controls.Add(Me.Button790)
        Me.Panel12.Controls.Add(Me.Button791)
        Me.Panel12.Controls.Add(Me.Button792)
        Me.Panel12.Controls.Add(Me.Button793)
        Me.Panel12.Controls.Add(Me.Button794)
        Me.Panel12.Controls.Add(Me.Button795)
        Me.Panel12.Controls.Add(Me.Button796)
        Me.Panel12.Controls.Add(Me.Button797)
        Me.Panel12.Controls.Add(Me.Button798)
        Me.Panel12.Controls.Add(Me.Button799)
        Me.Panel12.Controls.Add(Me.Button800)
        Me.Panel12.Controls.Add(Me.Button801)
        Me.Panel12.Controls.Add(Me.Button802)
        Me.Panel12.Controls.Add(Me.Button803)
        Me.Panel12.Controls.Add(Me.Button804)
        Me.Panel12.Controls.Add(Me.Button805)
        Me.Panel12.Controls.Add(Me.Button806)
        Me.Panel12.Controls.Add(Me.Button807)
        Me.Panel12.Controls.Add(Me.Button808)
        Me.Panel12.Controls.Add(Me.Button809)
        Me.Panel12.Controls.Add(Me.Button810)
        Me.Panel12.Controls.Add(Me.Button811)
        Me.Panel12.Location = New System.Drawing.Point(279, 32)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(275, 264)
        Me.Panel12.TabIndex = 206
        '
        'Button762
        '
        Me.Button762.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button762.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button762.Location = New System.Drawing.Point(224, 231)
        Me.Button762.Name = "Button762"
        Me.Button762.Size = New System.Drawing.Size(42, 24)
        Me.Button762.TabIndex = 197
        Me.Button762.Text = "100"
        Me.Button762.UseVisualStyleBackColor = True
        '
        'Button763
        '
        Me.Button763.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button763.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button763.Location = New System.Drawing.Point(224, 205)
        Me.Button763.Name = "Button763"
        Me.Button763.Size = New System.Drawing.Size(42, 24)
        Me.Button763.TabIndex = 196
        Me.Button763.Text = "99"
        Me.Button763.UseVisualStyleBackColor = True
        '
        'Button764
        '
        Me.Button764.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button764.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button764.Location = New System.Drawing.Point(224, 180)
        Me.Button764.Name = "Button764"
        Me.Button764.Size = New System.Drawing.Size(42, 24)
        Me.Button764.TabIndex = 195
        Me.Button764.Text = "98"
        Me.Button764.UseVisualStyleBackColor = True
        '
        'Button765
        '
        Me.Button765.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button765.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button765.Location = New System.Drawing.Point(224, 155)
        Me.Button765.Name = "Button765"
        Me.Button765.Size = New System.Drawing.Size(42, 24)
        Me.Button765.TabIndex = 194
        Me.Button765.Text = "97"
        Me.Button765.UseVisualStyleBackColor = True
        '
        'Button766
        '
        Me.Button766.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button766.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button766.Location = New System.Drawing.Point(224, 130)
        Me.Button766.Name = "Button766"
        Me.Button766.Size = New System.Drawing.Size(42, 24)
        Me.Button766.TabIndex = 193
        Me.Button766.Text = "96"
        Me.Button766.UseVisualStyleBackColor = True
        '
        'Button767
        '
        Me.Button767.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button767.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button767.Location = New System.Drawing.Point(224, 105)
        Me.Button767.Name = "Button767"
        Me.Button767.Size = New System.Drawing.Size(42, 24)
        Me.Button767.TabIndex = 192
        Me.Button767.Text = "95"
        Me.Button767.UseVisualStyleBackColor = True
        '
        'Button768
        '
        Me.Button768.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button768.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button768.Location = New System.Drawing.Point(224, 80)
        Me.Button768.Name = "Button768"
        Me.Button768.Size = New System.Drawing.Size(42, 24)
        Me.Button768.TabIndex = 191
        Me.Button768.Text = "94"
        Me.Button768.UseVisualStyleBackColor = True
        '
        'Button769
        '
        Me.Button769.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button769.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button769.Location = New System.Drawing.Point(224, 55)
        Me.Button769.Name = "Button769"
        Me.Button769.Size = New System.Drawing.Size(42, 24)
        Me.Button769.TabIndex = 190
        Me.Button769.Text = "93"
        Me.Button769.UseVisualStyleBackColor = True
        '
        'Button770
        '
        Me.Button770.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button770.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button770.Location = New System.Drawing.Point(224, 29)
        Me.Button770.Name = "Button770"
        Me.Button770.Size = New System.Drawing.Size(42, 24)
        Me.Button770.TabIndex = 189
        Me.Button770.Text = "92"
        Me.Button770.UseVisualStyleBackColor = True
        '
        'Button771
        '
        Me.Button771.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button771.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button771.Location = New System.Drawing.Point(224, 2)
        Me.Button771.Name = "Button771"
        Me.Button771.Size = New System.Drawing.Size(42, 24)
        Me.Button771.TabIndex = 188
        Me.Button771.Text = "91"
        Me.Button771.UseVisualStyleBackColor = True
        '
        'Button772
        '
        Me.Button772.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button772.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button772.Location = New System.Drawing.Point(169, 231)
        Me.Button772.Name = "Button772"
        Me.Button772.Size = New System.Drawing.Size(42, 24)
        Me.Button772.TabIndex = 187
        Me.Button772.Text = "90"
        Me.Button772.UseVisualStyleBackColor = True
        '
        'Button773
        '
        Me.Button773.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button773.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button773.Location = New System.Drawing.Point(169, 205)
        Me.Button773.Name = "Button773"
        Me.Button773.Size = New System.Drawing.Size(42, 24)
        Me.Button773.TabIndex = 186
        Me.Button773.Text = "89"
        Me.Button773.UseVisualStyleBackColor = True
        '
        'Button774
        '
        Me.Button774.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button774.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button774.Location = New System.Drawing.Point(169, 180)
        Me.Button774.Name = "Button774"
        Me.Button774.Size = New System.Drawing.Size(42, 24)
        Me.Button774.TabIndex = 185
        Me.Button774.Text = "88"
        Me.Button774.UseVisualStyleBackColor = True
        '
        'Button775
        '
        Me.Button775.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button775.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button775.Location = New System.Drawing.Point(169, 155)
        Me.Button775.Name = "Button775"
        Me.Button775.Size = New System.Drawing.Size(42, 24)
        Me.Button775.TabIndex = 184
        Me.Button775.Text = "87"
        Me.Button775.UseVisualStyleBackColor = True
        '
        'Button776
        '
        Me.Button776.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button776.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button776.Location = New System.Drawing.Point(169, 130)
        Me.Button776.Name = "Button776"
        Me.Button776.Size = New System.Drawing.Size(42, 24)
        Me.Button776.TabIndex = 183
        Me.Button776.Text = "86"
        Me.Button776.UseVisualStyleBackColor = True
        '
        'Button777
        '
        Me.Button777.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button777.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button777.Location = New System.Drawing.Point(169, 105)
        Me.Button777.Name = "Button777"
        Me.Button777.Size = New System.Drawing.Size(42, 24)
        Me.Button777.TabIndex = 182
        Me.Button777.Text = "85"
        Me.Button777.UseVisualStyleBackColor = True
        '
        'Button778
        '
        Me.Button778.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button778.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button778.Location = New System.Drawing.Point(169, 80)
        Me.Button778.Name = "Button778"
        Me.Button778.Size = New System.Drawing.Size(42, 24)
        Me.Button778.TabIndex = 181
        Me.Button778.Text = "84"
        Me.Button778.UseVisualStyleBackColor = True
        '
        'Button779
        '
        Me.Button779.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button779.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button779.Location = New System.Drawing.Point(169, 55)
        Me.Button779.Name = "Button779"
        Me.Button779.Size = New System.Drawing.Size(42, 24)
        Me.Button779.TabIndex = 180
        Me.Button779.Text = "83"
        Me.Button779.UseVisualStyleBackColor = True
        '
        'Button780
        '
        Me.Button780.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button780.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button780.Location = New System.Drawing.Point(169, 29)
        Me.Button780.Name = "Button780"
        Me.Button780.Size = New System.Drawing.Size(42, 24)
        Me.Button780.TabIndex = 179
        Me.Button780.Text = "82"
        Me.Button780.UseVisualStyleBackColor = True
        '
        'Button781
        '
        Me.Button781.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button781.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button781.Location = New System.Drawing.Point(169, 2)
        Me.Button781.Name = "Button781"
        Me.Button781.Size = New System.Drawing.Size(42, 24)
        Me.Button781.TabIndex = 178
        Me.Button781.Text = "81"
        Me.Button781.UseVisualStyleBackColor = True
        '
        'Button782
        '
        Me.Button782.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button782.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button782.Location = New System.Drawing.Point(115, 231)
        Me.Button782.Name = "Button782"
        Me.Button782.Size = New System.Drawing.Size(42, 24)
        Me.Button782.TabIndex = 177
        Me.Button782.Text = "80"
        Me.Button782.UseVisualStyleBackColor = True
        '
        'Button783
        '
        Me.Button783.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button783.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button783.Location = New System.Drawing.Point(115, 205)
        Me.Button783.Name = "Button783"
        Me.Button783.Size = New System.Drawing.Size(42, 24)
        Me.Button783.TabIndex = 176
        Me.Button783.Text = "79"
        Me.Button783.UseVisualStyleBackColor = True
        '
        'Button784
        '
        Me.Button784.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button784.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button784.Location = New System.Drawing.Point(115, 180)
        Me.Button784.Name = "Button784"
        Me.Button784.Size = New System.Drawing.Size(42, 24)
        Me.Button784.TabIndex = 175
        Me.Button784.Text = "78"
        Me.Button784.UseVisualStyleBackColor = True
        '
        'Button785
        '
        Me.Button785.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button785.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button785.Location = New System.Drawing.Point(115, 155)
        Me.Button785.Name = "Button785"
        Me.Button785.Size = New System.Drawing.Size(42, 24)
        Me.Button785.TabIndex = 174
        Me.Button785.Text = "77"
        Me.Button785.UseVisualStyleBackColor = True
        '
        'Button786
        '
        Me.Button786.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button786.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button786.Location = New System.Drawing.Point(115, 130)
        Me.Button786.Name = "Button786"
        Me.Button786.Size = New System.Drawing.Size(42, 24)
        Me.Button786.TabIndex = 173
        Me.Button786.Text = "76"
        Me.Button786.UseVisualStyleBackColor = True
        '
        'Button787
        '
        Me.Button787.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button787.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button787.Location = New System.Drawing.Point(115, 105)
        Me.Button787.Name = "Button787"
        Me.Button787.Size = New System.Drawing.Size(42, 24)
        Me.Button787.TabIndex = 172
        Me.Button787.Text = "75"
        Me.Button787.UseVisualStyleBackColor = True
        '
        'Button788
        '
        Me.Button788.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button788.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button788.Location = New System.Drawing.Point(115, 80)
        Me.Button788.Name = "Button788"
        Me.Button788.Size = New System.Drawing.Size(42, 24)
        Me.Button788.TabIndex = 171
        Me.Button788.Text = "74"
        Me.Button788.UseVisualStyleBackColor = True
        '
        'Button789
        '
        Me.Button789.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button789.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button789.Location = New System.Drawing.Point(115, 55)
        Me.Button789.Name = "Button789"
        Me.Button789.Size = New System.Drawing.Size(42, 24)
        Me.Button789.TabIndex = 170
        Me.Button789.Text = "73"
        Me.Button789.UseVisualStyleBackColor = True
        '
        'Button790
        '
        Me.Button790.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button790.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button790.Location = New System.Drawing.Point(115, 29)
        Me.Button790.Name = "Button790"
        Me.Button790.Size = New System.Drawing.Size(42, 24)
        Me.Button790.TabIndex = 169
        Me.Button790.Text = "72"
        Me.Button790.UseVisualStyleBackColor = True
        '
        'Button791
        '
        Me.Button791.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button791.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button791.Location = New System.Drawing.Point(115, 2)
        Me.Button791.Name = "Button791"
        Me.Button791.Size = New System.Drawing.Size(42, 24)
        Me.Button791.TabIndex = 168
        Me.Button791.Text = "71"
        Me.Button791.UseVisualStyleBackColor = True
        '
        'Button792
        '
        Me.Button792.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button792.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button792.Location = New System.Drawing.Point(60, 231)
        Me.Button792.Name = "Button792"
        Me.Button792.Size = New System.Drawing.Size(42, 24)
        Me.Button792.TabIndex = 167
        Me.Button792.Text = "70"
        Me.Button792.UseVisualStyleBackColor = True
        '
        'Button793
        '
        Me.Button793.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button793.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button793.Location = New System.Drawing.Point(60, 205)
        Me.Button793.Name = "Button793"
        Me.Button793.Size = New System.Drawing.Size(42, 24)
        Me.Button793.TabIndex = 166
        Me.Button793.Text = "69"
        Me.Button793.UseVisualStyleBackColor = True
        '
        'Button794
        '
        Me.Button794.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button794.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button794.Location = New System.Drawing.Point(60, 180)
        Me.Button794.Name = "Button794"
        Me.Button794.Size = New System.Drawing.Size(42, 24)
        Me.Button794.TabIndex = 165
        Me.Button794.Text = "68"
        Me.Button794.UseVisualStyleBackColor = True
        '
        'Button795
        '
        Me.Button795.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button795.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button795.Location = New System.Drawing.Point(60, 155)
        Me.Button795.Name = "Button795"
        Me.Button795.Size = New System.Drawing.Size(42, 24)
        Me.Button795.TabIndex = 164
        Me.Button795.Text = "67"
        Me.Button795.UseVisualStyleBackColor = True
        '
        'Button796
        '
        Me.Button796.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button796.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button796.Location = New System.Drawing.Point(60, 130)
        Me.Button796.Name = "Button796"
        Me.Button796.Size = New System.Drawing.Size(42, 24)
        Me.Button796.TabIndex = 163
        Me.Button796.Text = "66"
        Me.Button796.UseVisualStyleBackColor = True
        '
        'Button797
        '
        Me.Button797.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button797.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button797.Location = New System.Drawing.Point(60, 105)
        Me.Button797.Name = "Button797"
        Me.Button797.Size = New System.Drawing.Size(42, 24)
        Me.Button797.TabIndex = 162
        Me.Button797.Text = "65"
        Me.Button797.UseVisualStyleBackColor = True
        '
        'Button798
        '
        Me.Button798.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button798.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button798.Location = New System.Drawing.Point(60, 80)
        Me.Button798.Name = "Button798"
        Me.Button798.Size = New System.Drawing.Size(42, 24)
        Me.Button798.TabIndex = 161
        Me.Button798.Text = "64"
        Me.Button798.UseVisualStyleBackColor = True
        '
        'Button799
        '
        Me.Button799.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button799.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button799.Location = New System.Drawing.Point(60, 55)
        Me.Button799.Name = "Button799"
        Me.Button799.Size = New System.Drawing.Size(42, 24)
        Me.Button799.TabIndex = 160
        Me.Button799.Text = "63"
        Me.Button799.UseVisualStyleBackColor = True
        '
        'Button800
        '
        Me.Button800.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button800.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button800.Location = New System.Drawing.Point(60, 29)
        Me.Button800.Name = "Button800"
        Me.Button800.Size = New System.Drawing.Size(42, 24)
        Me.Button800.TabIndex = 159
        Me.Button800.Text = "62"
        Me.Button800.UseVisualStyleBackColor = True
        '
        'Button801
        '
        Me.Button801.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button801.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button801.Location = New System.Drawing.Point(60, 2)
        Me.Button801.Name = "Button801"
        Me.Button801.Size = New System.Drawing.Size(42, 24)
        Me.Button801.TabIndex = 158
        Me.Button801.Text = "61"
        Me.Button801.UseVisualStyleBackColor = True
        '
        'Button802
        '
        Me.Button802.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button802.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button802.Location = New System.Drawing.Point(3, 231)
        Me.Button802.Name = "Button802"
        Me.Button802.Size = New System.Drawing.Size(42, 24)
        Me.Button802.TabIndex = 157
        Me.Button802.Text = "60"
        Me.Button802.UseVisualStyleBackColor = True
        '
        'Button803
        '
        Me.Button803.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button803.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button803.Location = New System.Drawing.Point(3, 205)
        Me.Button803.Name = "Button803"
        Me.Button803.Size = New System.Drawing.Size(42, 24)
        Me.Button803.TabIndex = 156
        Me.Button803.Text = "59"
        Me.Button803.UseVisualStyleBackColor = True
        '
        'Button804
        '
        Me.Button804.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button804.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button804.Location = New System.Drawing.Point(3, 180)
        Me.Button804.Name = "Button804"
        Me.Button804.Size = New System.Drawing.Size(42, 24)
        Me.Button804.TabIndex = 155
        Me.Button804.Text = "58"
        Me.Button804.UseVisualStyleBackColor = True
        '
        'Button805
        '
        Me.Button805.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button805.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button805.Location = New System.Drawing.Point(3, 155)
        Me.Button805.Name = "Button805"
        Me.Button805.Size = New System.Drawing.Size(42, 24)
        Me.Button805.TabIndex = 154
        Me.Button805.Text = "57"
        Me.Button805.UseVisualStyleBackColor = True
        '
        'Button806
        '
        Me.Button806.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button806.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button806.Location = New System.Drawing.Point(3, 130)
        Me.Button806.Name = "Button806"
        Me.Button806.Size = New System.Drawing.Size(42, 24)
        Me.Button806.TabIndex = 153
        Me.Button806.Text = "56"
        Me.Button806.UseVisualStyleBackColor = True
        '
        'Button807
        '
        Me.Button807.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button807.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button807.Location = New System.Drawing.Point(3, 105)
        Me.Button807.Name = "Button807"
        Me.Button807.Size = New System.Drawing.Size(42, 24)
        Me.Button807.TabIndex = 152
        Me.Button807.Text = "55"
        Me.Button807.UseVisualStyleBackColor = True
        '
        'Button808
        '
        Me.Button808.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button808.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button808.Location = New System.Drawing.Point(3, 80)
        Me.Button808.Name = "Button808"
        Me.Button808.Size = New System.Drawing.Size(42, 24)
        Me.Button808.TabIndex = 151
        Me.Button808.Text = "54"
        Me.Button808.UseVisualStyleBackColor = True
        '
        'Button809
        '
        Me.Button809.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button809.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button809.Location = New System.Drawing.Point(3, 55)
        Me.Button809.Name = "Button809"
        Me.Button809.Size = New System.Drawing.Size(42, 24)
        Me.Button809.TabIndex = 150
        Me.Button809.Text = "53"
        Me.Button809.UseVisualStyleBackColor = True
        '
        'Button810
        '
        Me.Button810.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button810.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button810.Location = New System.Drawing.Point(4, 29)
        Me.Button810.Name = "Button810"
        Me.Button810.Size = New System.Drawing.Size(42, 24)
        Me.Button810.TabIndex = 149
        Me.Button810.Text = "52"
        Me.Button810.UseVisualStyleBackColor = True
        '
        'Button811
        '
        Me.Button811.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button811.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button811.Location = New System.Drawing.Point(3, 2)
        Me.Button811.Name = "Button811"
        Me.Button811.Size = New System.Drawing.Size(42, 24)
        Me.Button811.TabIndex = 148
        Me.Button811.Text = "51"
        Me.Button811.UseVisualStyleBackColor = True
        '
        'ListBox3
        '
        Me.ListBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBox3.ContextMenuStrip = Me.ContextMenuStripForKeys
        Me.ListBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.HorizontalScrollbar = True
        Me.ListBox3.ItemHeight = 16
        Me.ListBox3.Items.AddRange(New Object() {"TM001", "TM002", "TM003", "TM004", "TM005", "TM006", "TM007", "TM008", "TM009", "TM010", "TM011", "TM012", "TM013"})
        Me.ListBox3.Location = New System.Drawing.Point(5, 342)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(192, 212)
        Me.ListBox3.TabIndex = 204
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.Window
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Panel13.Controls.Add(Me.Button812)
        Me.Panel13.Controls.Add(Me.Button813)
        Me.Panel13.Controls.Add(Me.Button814)
        Me.Panel13.Controls.Add(Me.Button815)
        Me.Panel13.Controls.Add(Me.Button816)
        Me.Panel13.Controls.Add(Me.Button817)
        Me.Panel13.Controls.Add(Me.Button818)
        Me.Panel13.Controls.Add(Me.Button819)
        Me.Panel13.Controls.Add(Me.Button820)
        Me.Panel13.Controls.Add(Me.Button821)
        Me.Panel13.Controls.Add(Me.Button822)
        Me.Panel13.Controls.Add(Me.Button823)
        Me.Panel13.Controls.Add(Me.Button824)
        Me.Panel13.Controls.Add(Me.Button825)
        Me.Panel13.Controls.Add(Me.Button826)
        Me.Panel13.Controls.Add(Me.Button827)
        Me.Panel13.Controls.Add(Me.Button828)
        Me.Panel13.Controls.Add(Me.Button829)
        Me.Panel13.Controls.Add(Me.Button830)
        Me.Panel13.Controls.Add(Me.Button831)
        Me.Panel13.Controls.Add(Me.Button832)
        Me.Panel13.Controls.Add(Me.Button833)
        Me.Panel13.Controls.Add(Me.Button834)
        Me.Panel13.Controls.Add(Me.Button835)
        Me.Panel13.Controls.Add(Me.Button836)
        Me.Panel13.Controls.Add(Me.Button837)
        Me.Panel13.Controls.Add(Me.Button838)
        Me.Panel13.Controls.Add(Me.Button839)
        Me.Panel13.Controls.Add(Me.Button840)
        Me.Panel13.Controls.Add(Me.Button841)
        Me.Panel13.Controls.Add(Me.Button842)
        Me.Panel13.Controls.Add(Me.Button843)
        Me.Panel13.Controls.Add(Me.Button844)
        Me.Panel13.Controls.Add(Me.Button845)
        Me.Panel13.Controls.Add(Me.Button846)
        Me.Panel13.Controls.Add(Me.Button847)
        Me.Panel13.Controls.Add(Me.Button848)
        Me.Panel13.Controls.Add(Me.Button849)
        Me.Panel13.Controls.Add(Me.Button850)
        Me.Panel13.Controls.Add(Me.Button851)
        Me.Panel13.Controls.Add(Me.Button852)
        Me.Panel13.Controls.Add(Me.Button853)
        Me.Panel13.Controls.Add(Me.Button854)
        Me.Panel13.Controls.Add(Me.Button855)
        Me.Panel13.Controls.Add(Me.Button856)
        Me.Panel13.Controls.Add(Me.Button857)
        Me.Panel13.Controls.Add(Me.Button858)
        Me.Panel13.Controls.Add(Me.Button859)
        Me.Panel13.Controls.Add(Me.Button860)
        Me.Panel13.Controls.Add(Me.Button861)
        Me.Panel13.Location = New System.Drawing.Point(5, 32)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(275, 264)
        Me.Panel13.TabIndex = 205
        '
        'Button812
        '
        Me.Button812.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button812.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button812.Location = New System.Drawing.Point(224, 233)
        Me.Button812.Name = "Button812"
        Me.Button812.Size = New System.Drawing.Size(42, 24)
        Me.Button812.TabIndex = 147
        Me.Button812.Text = "50"
        Me.Button812.UseVisualStyleBackColor = True
        '
        'Button813
        '
        Me.Button813.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button813.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button813.Location = New System.Drawing.Point(224, 207)
        Me.Button813.Name = "Button813"
        Me.Button813.Size = New System.Drawing.Size(42, 24)
        Me.Button813.TabIndex = 146
        Me.Button813.Text = "49"
        Me.Button813.UseVisualStyleBackColor = True
        '
        'Button814
        '
        Me.Button814.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button814.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button814.Location = New System.Drawing.Point(224, 181)
        Me.Button814.Name = "Button814"
        Me.Button814.Size = New System.Drawing.Size(42, 24)
        Me.Button814.TabIndex = 145
        Me.Button814.Text = "48"
        Me.Button814.UseVisualStyleBackColor = True
        '
        'Button815
        '
        Me.Button815.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button815.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button815.Location = New System.Drawing.Point(224, 155)
        Me.Button815.Name = "Button815"
        Me.Button815.Size = New System.Drawing.Size(42, 24)
        Me.Button815.TabIndex = 144
        Me.Button815.Text = "47"
        Me.Button815.UseVisualStyleBackColor = True
        '
        'Button816
        '
        Me.Button816.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button816.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button816.Location = New System.Drawing.Point(224, 129)
        Me.Button816.Name = "Button816"
        Me.Button816.Size = New System.Drawing.Size(42, 24)
        Me.Button816.TabIndex = 143
        Me.Button816.Text = "46"
        Me.Button816.UseVisualStyleBackColor = True
        '
        'Button817
        '
        Me.Button817.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button817.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button817.Location = New System.Drawing.Point(224, 104)
        Me.Button817.Name = "Button817"
        Me.Button817.Size = New System.Drawing.Size(42, 24)
        Me.Button817.TabIndex = 142
        Me.Button817.Text = "45"
        Me.Button817.UseVisualStyleBackColor = True
        '
        'Button818
        '
        Me.Button818.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button818.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button818.Location = New System.Drawing.Point(224, 79)
        Me.Button818.Name = "Button818"
        Me.Button818.Size = New System.Drawing.Size(42, 24)
        Me.Button818.TabIndex = 141
        Me.Button818.Text = "44"
        Me.Button818.UseVisualStyleBackColor = True
        '
        'Button819
        '
        Me.Button819.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button819.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button819.Location = New System.Drawing.Point(224, 53)
        Me.Button819.Name = "Button819"
        Me.Button819.Size = New System.Drawing.Size(42, 24)
        Me.Button819.TabIndex = 140
        Me.Button819.Text = "43"
        Me.Button819.UseVisualStyleBackColor = True
        '
        'Button820
        '
        Me.Button820.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button820.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button820.Location = New System.Drawing.Point(224, 27)
        Me.Button820.Name = "Button820"
        Me.Button820.Size = New System.Drawing.Size(42, 24)
        Me.Button820.TabIndex = 139
        Me.Button820.Text = "42"
        Me.Button820.UseVisualStyleBackColor = True
        '
        'Button821
        '
        Me.Button821.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button821.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button821.Location = New System.Drawing.Point(224, 2)
        Me.Button821.Name = "Button821"
        Me.Button821.Size = New System.Drawing.Size(42, 24)
        Me.Button821.TabIndex = 138
        Me.Button821.Text = "41"
        Me.Button821.UseVisualStyleBackColor = True
        '
        'Button822
        '
        Me.Button822.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button822.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button822.Location = New System.Drawing.Point(169, 233)
        Me.Button822.Name = "Button822"
        Me.Button822.Size = New System.Drawing.Size(42, 24)
        Me.Button822.TabIndex = 137
        Me.Button822.Text = "40"
        Me.Button822.UseVisualStyleBackColor = True
        '
        'Button823
        '
        Me.Button823.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button823.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button823.Location = New System.Drawing.Point(169, 206)
        Me.Button823.Name = "Button823"
        Me.Button823.Size = New System.Drawing.Size(42, 24)
        Me.Button823.TabIndex = 136
        Me.Button823.Text = "39"
        Me.Button823.UseVisualStyleBackColor = True
        '
        'Button824
        '
        Me.Button824.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button824.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button824.Location = New System.Drawing.Point(169, 180)
        Me.Button824.Name = "Button824"
        Me.Button824.Size = New System.Drawing.Size(42, 24)
        Me.Button824.TabIndex = 135
        Me.Button824.Text = "38"
        Me.Button824.UseVisualStyleBackColor = True
        '
        'Button825
        '
        Me.Button825.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button825.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button825.Location = New System.Drawing.Point(169, 154)
        Me.Button825.Name = "Button825"
        Me.Button825.Size = New System.Drawing.Size(42, 24)
        Me.Button825.TabIndex = 134
        Me.Button825.Text = "37"
        Me.Button825.UseVisualStyleBackColor = True
        '
        'Button826
        '
        Me.Button826.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button826.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button826.Location = New System.Drawing.Point(169, 128)
        Me.Button826.Name = "Button826"
        Me.Button826.Size = New System.Drawing.Size(42, 24)
        Me.Button826.TabIndex = 133
        Me.Button826.Text = "36"
        Me.Button826.UseVisualStyleBackColor = True
        '
        'Button827
        '
        Me.Button827.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button827.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button827.Location = New System.Drawing.Point(169, 103)
        Me.Button827.Name = "Button827"
        Me.Button827.Size = New System.Drawing.Size(42, 24)
        Me.Button827.TabIndex = 132
        Me.Button827.Text = "35"
        Me.Button827.UseVisualStyleBackColor = True
        '
        'Button828
        '
        Me.Button828.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button828.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button828.Location = New System.Drawing.Point(169, 78)
        Me.Button828.Name = "Button828"
        Me.Button828.Size = New System.Drawing.Size(42, 24)
        Me.Button828.TabIndex = 131
        Me.Button828.Text = "34"
        Me.Button828.UseVisualStyleBackColor = True
        '
        'Button829
        '
        Me.Button829.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button829.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button829.Location = New System.Drawing.Point(169, 51)
        Me.Button829.Name = "Button829"
    End Sub

End Class
