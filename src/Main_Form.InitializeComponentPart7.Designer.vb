Partial Class Main_Form
    Inherits System.Windows.Forms.Form


    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'CI188
        '
        Me.CI188.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI188.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI188.Location = New System.Drawing.Point(171, 194)
        Me.CI188.Name = "CI188"
        Me.CI188.Size = New System.Drawing.Size(42, 26)
        Me.CI188.TabIndex = 185
        Me.CI188.Text = "188"
        Me.CI188.UseVisualStyleBackColor = True
        '
        'CI187
        '
        Me.CI187.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI187.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI187.Location = New System.Drawing.Point(171, 167)
        Me.CI187.Name = "CI187"
        Me.CI187.Size = New System.Drawing.Size(42, 26)
        Me.CI187.TabIndex = 184
        Me.CI187.Text = "187"
        Me.CI187.UseVisualStyleBackColor = True
        '
        'CI186
        '
        Me.CI186.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI186.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI186.Location = New System.Drawing.Point(171, 139)
        Me.CI186.Name = "CI186"
        Me.CI186.Size = New System.Drawing.Size(42, 26)
        Me.CI186.TabIndex = 183
        Me.CI186.Text = "186"
        Me.CI186.UseVisualStyleBackColor = True
        '
        'CI185
        '
        Me.CI185.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI185.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI185.Location = New System.Drawing.Point(171, 112)
        Me.CI185.Name = "CI185"
        Me.CI185.Size = New System.Drawing.Size(42, 26)
        Me.CI185.TabIndex = 182
        Me.CI185.Text = "185"
        Me.CI185.UseVisualStyleBackColor = True
        '
        'CI184
        '
        Me.CI184.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI184.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI184.Location = New System.Drawing.Point(171, 85)
        Me.CI184.Name = "CI184"
        Me.CI184.Size = New System.Drawing.Size(42, 26)
        Me.CI184.TabIndex = 181
        Me.CI184.Text = "184"
        Me.CI184.UseVisualStyleBackColor = True
        '
        'CI183
        '
        Me.CI183.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI183.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI183.Location = New System.Drawing.Point(171, 58)
        Me.CI183.Name = "CI183"
        Me.CI183.Size = New System.Drawing.Size(42, 26)
        Me.CI183.TabIndex = 180
        Me.CI183.Text = "183"
        Me.CI183.UseVisualStyleBackColor = True
        '
        'CI182
        '
        Me.CI182.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI182.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI182.Location = New System.Drawing.Point(171, 30)
        Me.CI182.Name = "CI182"
        Me.CI182.Size = New System.Drawing.Size(42, 26)
        Me.CI182.TabIndex = 179
        Me.CI182.Text = "182"
        Me.CI182.UseVisualStyleBackColor = True
        '
        'CI181
        '
        Me.CI181.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI181.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI181.Location = New System.Drawing.Point(171, 3)
        Me.CI181.Name = "CI181"
        Me.CI181.Size = New System.Drawing.Size(42, 26)
        Me.CI181.TabIndex = 178
        Me.CI181.Text = "181"
        Me.CI181.UseVisualStyleBackColor = True
        '
        'CI180
        '
        Me.CI180.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI180.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI180.Location = New System.Drawing.Point(116, 250)
        Me.CI180.Name = "CI180"
        Me.CI180.Size = New System.Drawing.Size(42, 26)
        Me.CI180.TabIndex = 177
        Me.CI180.Text = "180"
        Me.CI180.UseVisualStyleBackColor = True
        '
        'CI179
        '
        Me.CI179.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI179.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI179.Location = New System.Drawing.Point(116, 222)
        Me.CI179.Name = "CI179"
        Me.CI179.Size = New System.Drawing.Size(42, 26)
        Me.CI179.TabIndex = 176
        Me.CI179.Text = "179"
        Me.CI179.UseVisualStyleBackColor = True
        '
        'CI178
        '
        Me.CI178.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI178.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI178.Location = New System.Drawing.Point(116, 194)
        Me.CI178.Name = "CI178"
        Me.CI178.Size = New System.Drawing.Size(42, 26)
        Me.CI178.TabIndex = 175
        Me.CI178.Text = "178"
        Me.CI178.UseVisualStyleBackColor = True
        '
        'CI177
        '
        Me.CI177.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI177.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI177.Location = New System.Drawing.Point(116, 167)
        Me.CI177.Name = "CI177"
        Me.CI177.Size = New System.Drawing.Size(42, 26)
        Me.CI177.TabIndex = 174
        Me.CI177.Text = "177"
        Me.CI177.UseVisualStyleBackColor = True
        '
        'CI176
        '
        Me.CI176.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI176.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI176.Location = New System.Drawing.Point(116, 139)
        Me.CI176.Name = "CI176"
        Me.CI176.Size = New System.Drawing.Size(42, 26)
        Me.CI176.TabIndex = 173
        Me.CI176.Text = "176"
        Me.CI176.UseVisualStyleBackColor = True
        '
        'CI175
        '
        Me.CI175.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI175.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI175.Location = New System.Drawing.Point(116, 112)
        Me.CI175.Name = "CI175"
        Me.CI175.Size = New System.Drawing.Size(42, 26)
        Me.CI175.TabIndex = 172
        Me.CI175.Text = "175"
        Me.CI175.UseVisualStyleBackColor = True
        '
        'CI174
        '
        Me.CI174.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI174.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI174.Location = New System.Drawing.Point(116, 85)
        Me.CI174.Name = "CI174"
        Me.CI174.Size = New System.Drawing.Size(42, 26)
        Me.CI174.TabIndex = 171
        Me.CI174.Text = "174"
        Me.CI174.UseVisualStyleBackColor = True
        '
        'CI173
        '
        Me.CI173.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI173.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI173.Location = New System.Drawing.Point(116, 58)
        Me.CI173.Name = "CI173"
        Me.CI173.Size = New System.Drawing.Size(42, 26)
        Me.CI173.TabIndex = 170
        Me.CI173.Text = "173"
        Me.CI173.UseVisualStyleBackColor = True
        '
        'CI172
        '
        Me.CI172.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI172.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI172.Location = New System.Drawing.Point(116, 30)
        Me.CI172.Name = "CI172"
        Me.CI172.Size = New System.Drawing.Size(42, 26)
        Me.CI172.TabIndex = 169
        Me.CI172.Text = "172"
        Me.CI172.UseVisualStyleBackColor = True
        '
        'CI171
        '
        Me.CI171.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI171.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI171.Location = New System.Drawing.Point(116, 3)
        Me.CI171.Name = "CI171"
        Me.CI171.Size = New System.Drawing.Size(42, 26)
        Me.CI171.TabIndex = 168
        Me.CI171.Text = "171"
        Me.CI171.UseVisualStyleBackColor = True
        '
        'CI170
        '
        Me.CI170.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI170.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI170.Location = New System.Drawing.Point(60, 250)
        Me.CI170.Name = "CI170"
        Me.CI170.Size = New System.Drawing.Size(42, 26)
        Me.CI170.TabIndex = 167
        Me.CI170.Text = "170"
        Me.CI170.UseVisualStyleBackColor = True
        '
        'CI169
        '
        Me.CI169.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI169.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI169.Location = New System.Drawing.Point(60, 222)
        Me.CI169.Name = "CI169"
        Me.CI169.Size = New System.Drawing.Size(42, 26)
        Me.CI169.TabIndex = 166
        Me.CI169.Text = "169"
        Me.CI169.UseVisualStyleBackColor = True
        '
        'CI168
        '
        Me.CI168.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI168.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI168.Location = New System.Drawing.Point(60, 194)
        Me.CI168.Name = "CI168"
        Me.CI168.Size = New System.Drawing.Size(42, 26)
        Me.CI168.TabIndex = 165
        Me.CI168.Text = "168"
        Me.CI168.UseVisualStyleBackColor = True
        '
        'CI167
        '
        Me.CI167.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI167.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI167.Location = New System.Drawing.Point(60, 167)
        Me.CI167.Name = "CI167"
        Me.CI167.Size = New System.Drawing.Size(42, 26)
        Me.CI167.TabIndex = 164
        Me.CI167.Text = "167"
        Me.CI167.UseVisualStyleBackColor = True
        '
        'CI166
        '
        Me.CI166.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI166.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI166.Location = New System.Drawing.Point(60, 139)
        Me.CI166.Name = "CI166"
        Me.CI166.Size = New System.Drawing.Size(42, 26)
        Me.CI166.TabIndex = 163
        Me.CI166.Text = "166"
        Me.CI166.UseVisualStyleBackColor = True
        '
        'CI165
        '
        Me.CI165.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI165.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI165.Location = New System.Drawing.Point(60, 112)
        Me.CI165.Name = "CI165"
        Me.CI165.Size = New System.Drawing.Size(42, 26)
        Me.CI165.TabIndex = 162
        Me.CI165.Text = "165"
        Me.CI165.UseVisualStyleBackColor = True
        '
        'CI164
        '
        Me.CI164.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI164.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI164.Location = New System.Drawing.Point(60, 85)
        Me.CI164.Name = "CI164"
        Me.CI164.Size = New System.Drawing.Size(42, 26)
        Me.CI164.TabIndex = 161
        Me.CI164.Text = "164"
        Me.CI164.UseVisualStyleBackColor = True
        '
        'CI163
        '
        Me.CI163.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI163.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI163.Location = New System.Drawing.Point(60, 58)
        Me.CI163.Name = "CI163"
        Me.CI163.Size = New System.Drawing.Size(42, 26)
        Me.CI163.TabIndex = 160
        Me.CI163.Text = "163"
        Me.CI163.UseVisualStyleBackColor = True
        '
        'CI162
        '
        Me.CI162.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI162.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI162.Location = New System.Drawing.Point(60, 30)
        Me.CI162.Name = "CI162"
        Me.CI162.Size = New System.Drawing.Size(42, 26)
        Me.CI162.TabIndex = 159
        Me.CI162.Text = "162"
        Me.CI162.UseVisualStyleBackColor = True
        '
        'CI161
        '
        Me.CI161.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI161.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI161.Location = New System.Drawing.Point(60, 3)
        Me.CI161.Name = "CI161"
        Me.CI161.Size = New System.Drawing.Size(42, 26)
        Me.CI161.TabIndex = 158
        Me.CI161.Text = "161"
        Me.CI161.UseVisualStyleBackColor = True
        '
        'CI160
        '
        Me.CI160.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI160.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI160.Location = New System.Drawing.Point(4, 250)
        Me.CI160.Name = "CI160"
        Me.CI160.Size = New System.Drawing.Size(42, 26)
        Me.CI160.TabIndex = 157
        Me.CI160.Text = "160"
        Me.CI160.UseVisualStyleBackColor = True
        '
        'CI159
        '
        Me.CI159.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI159.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI159.Location = New System.Drawing.Point(4, 222)
        Me.CI159.Name = "CI159"
        Me.CI159.Size = New System.Drawing.Size(42, 26)
        Me.CI159.TabIndex = 156
        Me.CI159.Text = "159"
        Me.CI159.UseVisualStyleBackColor = True
        '
        'CI158
        '
        Me.CI158.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI158.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI158.Location = New System.Drawing.Point(4, 194)
        Me.CI158.Name = "CI158"
        Me.CI158.Size = New System.Drawing.Size(42, 26)
        Me.CI158.TabIndex = 155
        Me.CI158.Text = "158"
        Me.CI158.UseVisualStyleBackColor = True
        '
        'CI157
        '
        Me.CI157.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI157.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI157.Location = New System.Drawing.Point(4, 167)
        Me.CI157.Name = "CI157"
        Me.CI157.Size = New System.Drawing.Size(42, 26)
        Me.CI157.TabIndex = 154
        Me.CI157.Text = "157"
        Me.CI157.UseVisualStyleBackColor = True
        '
        'CI156
        '
        Me.CI156.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI156.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI156.Location = New System.Drawing.Point(4, 139)
        Me.CI156.Name = "CI156"
        Me.CI156.Size = New System.Drawing.Size(42, 26)
        Me.CI156.TabIndex = 153
        Me.CI156.Text = "156"
        Me.CI156.UseVisualStyleBackColor = True
        '
        'CI155
        '
        Me.CI155.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI155.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI155.Location = New System.Drawing.Point(4, 112)
        Me.CI155.Name = "CI155"
        Me.CI155.Size = New System.Drawing.Size(42, 26)
        Me.CI155.TabIndex = 152
        Me.CI155.Text = "155"
        Me.CI155.UseVisualStyleBackColor = True
        '
        'CI154
        '
        Me.CI154.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI154.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI154.Location = New System.Drawing.Point(4, 85)
        Me.CI154.Name = "CI154"
        Me.CI154.Size = New System.Drawing.Size(42, 26)
        Me.CI154.TabIndex = 151
        Me.CI154.Text = "154"
        Me.CI154.UseVisualStyleBackColor = True
        '
        'CI153
        '
        Me.CI153.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI153.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI153.Location = New System.Drawing.Point(4, 58)
        Me.CI153.Name = "CI153"
        Me.CI153.Size = New System.Drawing.Size(42, 26)
        Me.CI153.TabIndex = 150
        Me.CI153.Text = "153"
        Me.CI153.UseVisualStyleBackColor = True
        '
        'CI152
        '
        Me.CI152.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI152.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI152.Location = New System.Drawing.Point(4, 30)
        Me.CI152.Name = "CI152"
        Me.CI152.Size = New System.Drawing.Size(42, 26)
        Me.CI152.TabIndex = 149
        Me.CI152.Text = "152"
        Me.CI152.UseVisualStyleBackColor = True
        '
        'CI151
        '
        Me.CI151.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI151.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI151.Location = New System.Drawing.Point(4, 3)
        Me.CI151.Name = "CI151"
        Me.CI151.Size = New System.Drawing.Size(42, 26)
        Me.CI151.TabIndex = 148
        Me.CI151.Text = "151"
        Me.CI151.UseVisualStyleBackColor = True
        '
        'lbDevices
        '
        Me.lbDevices.AutoSize = True
        Me.lbDevices.BackColor = System.Drawing.SystemColors.Control
        Me.lbDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbDevices.Location = New System.Drawing.Point(7, 330)
        Me.lbDevices.Name = "lbDevices"
        Me.lbDevices.Size = New System.Drawing.Size(72, 18)
        Me.lbDevices.TabIndex = 133
        Me.lbDevices.Text = "Приборы"
        '
        'totalForDev
        '
        Me.totalForDev.AutoSize = True
        Me.totalForDev.BackColor = System.Drawing.SystemColors.Window
        Me.totalForDev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totalForDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.totalForDev.ForeColor = System.Drawing.Color.Black
        Me.totalForDev.Location = New System.Drawing.Point(179, 326)
        Me.totalForDev.MinimumSize = New System.Drawing.Size(470, 24)
        Me.totalForDev.Name = "totalForDev"
        Me.totalForDev.Size = New System.Drawing.Size(470, 24)
        Me.totalForDev.TabIndex = 176
        Me.totalForDev.Text = "Прибор + N Зоны + Канал Инд. "
        '
        'AddPanel1
        '
        Me.AddPanel1.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanel1.Controls.Add(Me.CI100)
        Me.AddPanel1.Controls.Add(Me.CI99)
        Me.AddPanel1.Controls.Add(Me.CI98)
        Me.AddPanel1.Controls.Add(Me.CI97)
        Me.AddPanel1.Controls.Add(Me.CI96)
        Me.AddPanel1.Controls.Add(Me.CI95)
        Me.AddPanel1.Controls.Add(Me.CI94)
        Me.AddPanel1.Controls.Add(Me.CI93)
        Me.AddPanel1.Controls.Add(Me.CI92)
        Me.AddPanel1.Controls.Add(Me.CI91)
        Me.AddPanel1.Controls.Add(Me.CI90)
        Me.AddPanel1.Controls.Add(Me.CI89)
        Me.AddPanel1.Controls.Add(Me.CI88)
        Me.AddPanel1.Controls.Add(Me.CI87)
        Me.AddPanel1.Controls.Add(Me.CI86)
        Me.AddPanel1.Controls.Add(Me.CI85)
        Me.AddPanel1.Controls.Add(Me.CI84)
        Me.AddPanel1.Controls.Add(Me.CI83)
        Me.AddPanel1.Controls.Add(Me.CI82)
        Me.AddPanel1.Controls.Add(Me.CI81)
        Me.AddPanel1.Controls.Add(Me.CI80)
        Me.AddPanel1.Controls.Add(Me.CI79)
        Me.AddPanel1.Controls.Add(Me.CI78)
        Me.AddPanel1.Controls.Add(Me.CI77)
        Me.AddPanel1.Controls.Add(Me.CI76)
        Me.AddPanel1.Controls.Add(Me.CI75)
        Me.AddPanel1.Controls.Add(Me.CI74)
        Me.AddPanel1.Controls.Add(Me.CI73)
        Me.AddPanel1.Controls.Add(Me.CI72)
        Me.AddPanel1.Controls.Add(Me.CI71)
        Me.AddPanel1.Controls.Add(Me.CI70)
        Me.AddPanel1.Controls.Add(Me.CI69)
        Me.AddPanel1.Controls.Add(Me.CI68)
        Me.AddPanel1.Controls.Add(Me.CI67)
        Me.AddPanel1.Controls.Add(Me.CI66)
        Me.AddPanel1.Controls.Add(Me.CI65)
        Me.AddPanel1.Controls.Add(Me.CI64)
        Me.AddPanel1.Controls.Add(Me.CI63)
        Me.AddPanel1.Controls.Add(Me.CI62)
        Me.AddPanel1.Controls.Add(Me.CI61)
        Me.AddPanel1.Controls.Add(Me.CI60)
        Me.AddPanel1.Controls.Add(Me.CI59)
        Me.AddPanel1.Controls.Add(Me.CI58)
        Me.AddPanel1.Controls.Add(Me.CI57)
        Me.AddPanel1.Controls.Add(Me.CI56)
        Me.AddPanel1.Controls.Add(Me.CI55)
        Me.AddPanel1.Controls.Add(Me.CI54)
        Me.AddPanel1.Controls.Add(Me.CI53)
        Me.AddPanel1.Controls.Add(Me.CI52)
        Me.AddPanel1.Controls.Add(Me.CI51)
        Me.AddPanel1.Enabled = False
        Me.AddPanel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanel1.Location = New System.Drawing.Point(281, 44)
        Me.AddPanel1.Name = "AddPanel1"
        Me.AddPanel1.Size = New System.Drawing.Size(275, 281)
        Me.AddPanel1.TabIndex = 130
        '
        'CI100
        '
        Me.CI100.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI100.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI100.Location = New System.Drawing.Point(227, 250)
        Me.CI100.Name = "CI100"
        Me.CI100.Size = New System.Drawing.Size(42, 26)
        Me.CI100.TabIndex = 197
        Me.CI100.Text = "100"
        Me.CI100.UseVisualStyleBackColor = True
        '
        'CI99
        '
        Me.CI99.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI99.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI99.Location = New System.Drawing.Point(227, 222)
        Me.CI99.Name = "CI99"
        Me.CI99.Size = New System.Drawing.Size(42, 26)
        Me.CI99.TabIndex = 196
        Me.CI99.Text = "99"
        Me.CI99.UseVisualStyleBackColor = True
        '
        'CI98
        '
        Me.CI98.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI98.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI98.Location = New System.Drawing.Point(227, 194)
        Me.CI98.Name = "CI98"
        Me.CI98.Size = New System.Drawing.Size(42, 26)
        Me.CI98.TabIndex = 195
        Me.CI98.Text = "98"
        Me.CI98.UseVisualStyleBackColor = True
        '
        'CI97
        '
        Me.CI97.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI97.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI97.Location = New System.Drawing.Point(227, 167)
        Me.CI97.Name = "CI97"
        Me.CI97.Size = New System.Drawing.Size(42, 26)
        Me.CI97.TabIndex = 194
        Me.CI97.Text = "97"
        Me.CI97.UseVisualStyleBackColor = True
        '
        'CI96
        '
        Me.CI96.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI96.Location = New System.Drawing.Point(227, 139)
        Me.CI96.Name = "CI96"
        Me.CI96.Size = New System.Drawing.Size(42, 26)
        Me.CI96.TabIndex = 193
        Me.CI96.Text = "96"
        Me.CI96.UseVisualStyleBackColor = True
        '
        'CI95
        '
        Me.CI95.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI95.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI95.Location = New System.Drawing.Point(227, 111)
        Me.CI95.Name = "CI95"
        Me.CI95.Size = New System.Drawing.Size(42, 26)
        Me.CI95.TabIndex = 192
        Me.CI95.Text = "95"
        Me.CI95.UseVisualStyleBackColor = True
        '
        'CI94
        '
        Me.CI94.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI94.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI94.Location = New System.Drawing.Point(227, 84)
        Me.CI94.Name = "CI94"
        Me.CI94.Size = New System.Drawing.Size(42, 26)
        Me.CI94.TabIndex = 191
        Me.CI94.Text = "94"
        Me.CI94.UseVisualStyleBackColor = True
        '
        'CI93
        '
        Me.CI93.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI93.Location = New System.Drawing.Point(227, 57)
        Me.CI93.Name = "CI93"
        Me.CI93.Size = New System.Drawing.Size(42, 26)
        Me.CI93.TabIndex = 190
        Me.CI93.Text = "93"
        Me.CI93.UseVisualStyleBackColor = True
        '
        'CI92
        '
        Me.CI92.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI92.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI92.Location = New System.Drawing.Point(227, 30)
        Me.CI92.Name = "CI92"
        Me.CI92.Size = New System.Drawing.Size(42, 26)
        Me.CI92.TabIndex = 189
        Me.CI92.Text = "92"
        Me.CI92.UseVisualStyleBackColor = True
        '
        'CI91
        '
        Me.CI91.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI91.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI91.Location = New System.Drawing.Point(227, 3)
        Me.CI91.Name = "CI91"
        Me.CI91.Size = New System.Drawing.Size(42, 26)
        Me.CI91.TabIndex = 188
        Me.CI91.Text = "91"
        Me.CI91.UseVisualStyleBackColor = True
        '
        'CI90
        '
        Me.CI90.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI90.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI90.Location = New System.Drawing.Point(171, 250)
        Me.CI90.Name = "CI90"
        Me.CI90.Size = New System.Drawing.Size(42, 26)
        Me.CI90.TabIndex = 187
        Me.CI90.Text = "90"
        Me.CI90.UseVisualStyleBackColor = True
        '
        'CI89
        '
        Me.CI89.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI89.Location = New System.Drawing.Point(171, 222)
        Me.CI89.Name = "CI89"
        Me.CI89.Size = New System.Drawing.Size(42, 26)
        Me.CI89.TabIndex = 186
        Me.CI89.Text = "89"
        Me.CI89.UseVisualStyleBackColor = True
        '
        'CI88
        '
        Me.CI88.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI88.Location = New System.Drawing.Point(171, 194)
        Me.CI88.Name = "CI88"
        Me.CI88.Size = New System.Drawing.Size(42, 26)
        Me.CI88.TabIndex = 185
        Me.CI88.Text = "88"
        Me.CI88.UseVisualStyleBackColor = True
        '
        'CI87
        '
        Me.CI87.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI87.Location = New System.Drawing.Point(171, 167)
        Me.CI87.Name = "CI87"
        Me.CI87.Size = New System.Drawing.Size(42, 26)
        Me.CI87.TabIndex = 184
        Me.CI87.Text = "87"
        Me.CI87.UseVisualStyleBackColor = True
        '
        'CI86
        '
        Me.CI86.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI86.Location = New System.Drawing.Point(171, 139)
        Me.CI86.Name = "CI86"
        Me.CI86.Size = New System.Drawing.Size(42, 26)
        Me.CI86.TabIndex = 183
        Me.CI86.Text = "86"
        Me.CI86.UseVisualStyleBackColor = True
        '
        'CI85
        '
        Me.CI85.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI85.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI85.Location = New System.Drawing.Point(171, 111)
        Me.CI85.Name = "CI85"
        Me.CI85.Size = New System.Drawing.Size(42, 26)
        Me.CI85.TabIndex = 182
        Me.CI85.Text = "85"
        Me.CI85.UseVisualStyleBackColor = True
        '
        'CI84
        '
        Me.CI84.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI84.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI84.Location = New System.Drawing.Point(171, 84)
        Me.CI84.Name = "CI84"
        Me.CI84.Size = New System.Drawing.Size(42, 26)
        Me.CI84.TabIndex = 181
        Me.CI84.Text = "84"
        Me.CI84.UseVisualStyleBackColor = True
        '
        'CI83
        '
        Me.CI83.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI83.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI83.Location = New System.Drawing.Point(171, 57)
        Me.CI83.Name = "CI83"
        Me.CI83.Size = New System.Drawing.Size(42, 26)
        Me.CI83.TabIndex = 180
        Me.CI83.Text = "83"
        Me.CI83.UseVisualStyleBackColor = True
        '
        'CI82
        '
        Me.CI82.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI82.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI82.Location = New System.Drawing.Point(171, 30)
        Me.CI82.Name = "CI82"
        Me.CI82.Size = New System.Drawing.Size(42, 26)
        Me.CI82.TabIndex = 179
        Me.CI82.Text = "82"
        Me.CI82.UseVisualStyleBackColor = True
        '
        'CI81
        '
        Me.CI81.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI81.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI81.Location = New System.Drawing.Point(171, 3)
        Me.CI81.Name = "CI81"
        Me.CI81.Size = New System.Drawing.Size(42, 26)
        Me.CI81.TabIndex = 178
        Me.CI81.Text = "81"
        Me.CI81.UseVisualStyleBackColor = True
        '
        'CI80
        '
        Me.CI80.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI80.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI80.Location = New System.Drawing.Point(116, 250)
        Me.CI80.Name = "CI80"
        Me.CI80.Size = New System.Drawing.Size(42, 26)
        Me.CI80.TabIndex = 177
        Me.CI80.Text = "80"
        Me.CI80.UseVisualStyleBackColor = True
        '
        'CI79
        '
        Me.CI79.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI79.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI79.Location = New System.Drawing.Point(116, 222)
        Me.CI79.Name = "CI79"
        Me.CI79.Size = New System.Drawing.Size(42, 26)
        Me.CI79.TabIndex = 176
        Me.CI79.Text = "79"
        Me.CI79.UseVisualStyleBackColor = True
        '
        'CI78
        '
        Me.CI78.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI78.Location = New System.Drawing.Point(116, 194)
        Me.CI78.Name = "CI78"
        Me.CI78.Size = New System.Drawing.Size(42, 26)
        Me.CI78.TabIndex = 175
        Me.CI78.Text = "78"
        Me.CI78.UseVisualStyleBackColor = True
        '
        'CI77
        '
        Me.CI77.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI77.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI77.Location = New System.Drawing.Point(116, 167)
        Me.CI77.Name = "CI77"
        Me.CI77.Size = New System.Drawing.Size(42, 26)
        Me.CI77.TabIndex = 174
        Me.CI77.Text = "77"
        Me.CI77.UseVisualStyleBackColor = True
        '
        'CI76
        '
        Me.CI76.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI76.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI76.Location = New System.Drawing.Point(116, 139)
        Me.CI76.Name = "CI76"
        Me.CI76.Size = New System.Drawing.Size(42, 26)
        Me.CI76.TabIndex = 173
        Me.CI76.Text = "76"
        Me.CI76.UseVisualStyleBackColor = True
        '
        'CI75
        '
        Me.CI75.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI75.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI75.Location = New System.Drawing.Point(116, 111)
        Me.CI75.Name = "CI75"
        Me.CI75.Size = New System.Drawing.Size(42, 26)
        Me.CI75.TabIndex = 172
        Me.CI75.Text = "75"
        Me.CI75.UseVisualStyleBackColor = True
        '
        'CI74
        '
        Me.CI74.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI74.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI74.Location = New System.Drawing.Point(116, 84)
        Me.CI74.Name = "CI74"
        Me.CI74.Size = New System.Drawing.Size(42, 26)
        Me.CI74.TabIndex = 171
        Me.CI74.Text = "74"
        Me.CI74.UseVisualStyleBackColor = True
        '
        'CI73
        '
        Me.CI73.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI73.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI73.Location = New System.Drawing.Point(116, 57)
        Me.CI73.Name = "CI73"
        Me.CI73.Size = New System.Drawing.Size(42, 26)
        Me.CI73.TabIndex = 170
        Me.CI73.Text = "73"
        Me.CI73.UseVisualStyleBackColor = True
        '
        'CI72
        '
        Me.CI72.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI72.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI72.Location = New System.Drawing.Point(116, 30)
        Me.CI72.Name = "CI72"
        Me.CI72.Size = New System.Drawing.Size(42, 26)
        Me.CI72.TabIndex = 169
        Me.CI72.Text = "72"
        Me.CI72.UseVisualStyleBackColor = True
        '
        'CI71
        '
        Me.CI71.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI71.Location = New System.Drawing.Point(116, 3)
        Me.CI71.Name = "CI71"
        Me.CI71.Size = New System.Drawing.Size(42, 26)
        Me.CI71.TabIndex = 168
        Me.CI71.Text = "71"
        Me.CI71.UseVisualStyleBackColor = True
        '
        'CI70
        '
        Me.CI70.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI70.Location = New System.Drawing.Point(60, 250)
        Me.CI70.Name = "CI70"
        Me.CI70.Size = New System.Drawing.Size(42, 26)
        Me.CI70.TabIndex = 167
        Me.CI70.Text = "70"
        Me.CI70.UseVisualStyleBackColor = True
        '
        'CI69
        '
        Me.CI69.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI69.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI69.Location = New System.Drawing.Point(60, 222)
        Me.CI69.Name = "CI69"
        Me.CI69.Size = New System.Drawing.Size(42, 26)
        Me.CI69.TabIndex = 166
        Me.CI69.Text = "69"
        Me.CI69.UseVisualStyleBackColor = True
        '
        'CI68
        '
        Me.CI68.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI68.Location = New System.Drawing.Point(60, 194)
        Me.CI68.Name = "CI68"
        Me.CI68.Size = New System.Drawing.Size(42, 26)
        Me.CI68.TabIndex = 165
        Me.CI68.Text = "68"
        Me.CI68.UseVisualStyleBackColor = True
        '
        'CI67
        '
        Me.CI67.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI67.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI67.Location = New System.Drawing.Point(60, 167)
        Me.CI67.Name = "CI67"
        Me.CI67.Size = New System.Drawing.Size(42, 26)
        Me.CI67.TabIndex = 164
        Me.CI67.Text = "67"
        Me.CI67.UseVisualStyleBackColor = True
        '
        'CI66
        '
        Me.CI66.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI66.Location = New System.Drawing.Point(60, 139)
        Me.CI66.Name = "CI66"
        Me.CI66.Size = New System.Drawing.Size(42, 26)
        Me.CI66.TabIndex = 163
        Me.CI66.Text = "66"
        Me.CI66.UseVisualStyleBackColor = True
        '
        'CI65
        '
        Me.CI65.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI65.Location = New System.Drawing.Point(60, 111)
        Me.CI65.Name = "CI65"
        Me.CI65.Size = New System.Drawing.Size(42, 26)
        Me.CI65.TabIndex = 162
        Me.CI65.Text = "65"
        Me.CI65.UseVisualStyleBackColor = True
        '
        'CI64
        '
        Me.CI64.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI64.Location = New System.Drawing.Point(60, 84)
        Me.CI64.Name = "CI64"
        Me.CI64.Size = New System.Drawing.Size(42, 26)
        Me.CI64.TabIndex = 161
        Me.CI64.Text = "64"
        Me.CI64.UseVisualStyleBackColor = True
        '
        'CI63
        '
        Me.CI63.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI63.Location = New System.Drawing.Point(60, 57)
        Me.CI63.Name = "CI63"
        Me.CI63.Size = New System.Drawing.Size(42, 26)
        Me.CI63.TabIndex = 160
        Me.CI63.Text = "63"
        Me.CI63.UseVisualStyleBackColor = True
        '
        'CI62
        '
        Me.CI62.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI62.Location = New System.Drawing.Point(60, 30)
        Me.CI62.Name = "CI62"
        Me.CI62.Size = New System.Drawing.Size(42, 26)
        Me.CI62.TabIndex = 159
        Me.CI62.Text = "62"
        Me.CI62.UseVisualStyleBackColor = True
        '
        'CI61
        '
        Me.CI61.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI61.Location = New System.Drawing.Point(60, 3)
        Me.CI61.Name = "CI61"
        Me.CI61.Size = New System.Drawing.Size(42, 26)
        Me.CI61.TabIndex = 158
        Me.CI61.Text = "61"
        Me.CI61.UseVisualStyleBackColor = True
        '
        'CI60
        '
        Me.CI60.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI60.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI60.Location = New System.Drawing.Point(4, 250)
        Me.CI60.Name = "CI60"
        Me.CI60.Size = New System.Drawing.Size(42, 26)
        Me.CI60.TabIndex = 157
        Me.CI60.Text = "60"
        Me.CI60.UseVisualStyleBackColor = True
        '
        'CI59
        '
        Me.CI59.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI59.Location = New System.Drawing.Point(4, 222)
        Me.CI59.Name = "CI59"
        Me.CI59.Size = New System.Drawing.Size(42, 26)
        Me.CI59.TabIndex = 156
        Me.CI59.Text = "59"
        Me.CI59.UseVisualStyleBackColor = True
        '
        'CI58
        '
        Me.CI58.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI58.Location = New System.Drawing.Point(4, 194)
        Me.CI58.Name = "CI58"
        Me.CI58.Size = New System.Drawing.Size(42, 26)
        Me.CI58.TabIndex = 155
        Me.CI58.Text = "58"
        Me.CI58.UseVisualStyleBackColor = True
        '
        'CI57
        '
        Me.CI57.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI57.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI57.Location = New System.Drawing.Point(4, 167)
        Me.CI57.Name = "CI57"
        Me.CI57.Size = New System.Drawing.Size(42, 26)
        Me.CI57.TabIndex = 154
        Me.CI57.Text = "57"
        Me.CI57.UseVisualStyleBackColor = True
        '
        'CI56
        '
        Me.CI56.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI56.Location = New System.Drawing.Point(4, 139)
        Me.CI56.Name = "CI56"
        Me.CI56.Size = New System.Drawing.Size(42, 26)
        Me.CI56.TabIndex = 153
        Me.CI56.Text = "56"
        Me.CI56.UseVisualStyleBackColor = True
        '
        'CI55
        '
        Me.CI55.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI55.Location = New System.Drawing.Point(4, 111)
        Me.CI55.Name = "CI55"
        Me.CI55.Size = New System.Drawing.Size(42, 26)
        Me.CI55.TabIndex = 152
        Me.CI55.Text = "55"
        Me.CI55.UseVisualStyleBackColor = True
        '
        'CI54
        '
        Me.CI54.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI54.Location = New System.Drawing.Point(4, 84)
        Me.CI54.Name = "CI54"
        Me.CI54.Size = New System.Drawing.Size(42, 26)
        Me.CI54.TabIndex = 151
        Me.CI54.Text = "54"
        Me.CI54.UseVisualStyleBackColor = True
        '
        'CI53
        '
        Me.CI53.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI53.Location = New System.Drawing.Point(4, 57)
        Me.CI53.Name = "CI53"
        Me.CI53.Size = New System.Drawing.Size(42, 26)
        Me.CI53.TabIndex = 150
        Me.CI53.Text = "53"
        Me.CI53.UseVisualStyleBackColor = True
        '
        'CI52
        '
        Me.CI52.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI52.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI52.Location = New System.Drawing.Point(4, 30)
        Me.CI52.Name = "CI52"
        Me.CI52.Size = New System.Drawing.Size(42, 26)
        Me.CI52.TabIndex = 149
        Me.CI52.Text = "52"
        Me.CI52.UseVisualStyleBackColor = True
        '
        'CI51
        '
        Me.CI51.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI51.Location = New System.Drawing.Point(4, 3)
        Me.CI51.Name = "CI51"
        Me.CI51.Size = New System.Drawing.Size(42, 26)
        Me.CI51.TabIndex = 148
        Me.CI51.Text = "51"
        Me.CI51.UseVisualStyleBackColor = True
        '
        'listAdrTypDevMask
        '
        Me.listAdrTypDevMask.BackColor = System.Drawing.SystemColors.Window
        Me.listAdrTypDevMask.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listAdrTypDevMask.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.listAdrTypDevMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listAdrTypDevMask.FormattingEnabled = True
        Me.listAdrTypDevMask.HorizontalScrollbar = True
        Me.listAdrTypDevMask.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.listAdrTypDevMask.ItemHeight = 18
        Me.listAdrTypDevMask.Location = New System.Drawing.Point(6, 354)
        Me.listAdrTypDevMask.Name = "listAdrTypDevMask"
        Me.listAdrTypDevMask.Size = New System.Drawing.Size(355, 218)
        Me.listAdrTypDevMask.TabIndex = 163
        '
        'ContextMenuStripForDevice
        '
        Me.ContextMenuStripForDevice.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDel, Me.ОткрепитьВсеЗоныПрибораToolStripMenuItem, Me.ToolStripMenuInputNameDevice})
        Me.ContextMenuStripForDevice.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ContextMenuStripForDevice.Name = "ContextMenuStripForRichEditMy"
        Me.ContextMenuStripForDevice.Size = New System.Drawing.Size(226, 70)
        Me.ContextMenuStripForDevice.Text = "Каналы Индикации"
        '
        'ToolStripMenuItemDel
        '
        Me.ToolStripMenuItemDel.Name = "ToolStripMenuItemDel"
        Me.ToolStripMenuItemDel.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItemDel.Text = "Удалить прибор"
        '
        'ОткрепитьВсеЗоныПрибораToolStripMenuItem
        '
        Me.ОткрепитьВсеЗоныПрибораToolStripMenuItem.Name = "ОткрепитьВсеЗоныПрибораToolStripMenuItem"
        Me.ОткрепитьВсеЗоныПрибораToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ОткрепитьВсеЗоныПрибораToolStripMenuItem.Text = "Отвязать все зоны прибора"
        '
        'ToolStripMenuInputNameDevice
        '
        Me.ToolStripMenuInputNameDevice.Name = "ToolStripMenuInputNameDevice"
        Me.ToolStripMenuInputNameDevice.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuInputNameDevice.Text = "Задать наименование"
        '
        'mainAddPanel
        '
        Me.mainAddPanel.BackColor = System.Drawing.SystemColors.Window
        Me.mainAddPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mainAddPanel.Controls.Add(Me.CI50)
        Me.mainAddPanel.Controls.Add(Me.CI49)
        Me.mainAddPanel.Controls.Add(Me.CI48)
        Me.mainAddPanel.Controls.Add(Me.CI47)
        Me.mainAddPanel.Controls.Add(Me.CI46)
        Me.mainAddPanel.Controls.Add(Me.CI45)
        Me.mainAddPanel.Controls.Add(Me.CI44)
        Me.mainAddPanel.Controls.Add(Me.CI43)
        Me.mainAddPanel.Controls.Add(Me.CI42)
        Me.mainAddPanel.Controls.Add(Me.CI41)
        Me.mainAddPanel.Controls.Add(Me.CI40)
        Me.mainAddPanel.Controls.Add(Me.CI39)
        Me.mainAddPanel.Controls.Add(Me.CI38)
        Me.mainAddPanel.Controls.Add(Me.CI37)
        Me.mainAddPanel.Controls.Add(Me.CI36)
        Me.mainAddPanel.Controls.Add(Me.CI35)
    End Sub
End Class
