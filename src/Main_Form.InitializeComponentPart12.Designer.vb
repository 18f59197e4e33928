Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Button296
        '
        Me.Button296.Text = "114"
        Me.Button296.UseVisualStyleBackColor = True
        '
        'Button297
        '
        Me.Button297.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button297.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button297.Location = New System.Drawing.Point(59, 52)
        Me.Button297.Name = "Button297"
        Me.Button297.Size = New System.Drawing.Size(42, 24)
        Me.Button297.TabIndex = 160
        Me.Button297.Text = "113"
        Me.Button297.UseVisualStyleBackColor = True
        '
        'Button298
        '
        Me.Button298.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button298.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button298.Location = New System.Drawing.Point(59, 27)
        Me.Button298.Name = "Button298"
        Me.Button298.Size = New System.Drawing.Size(42, 24)
        Me.Button298.TabIndex = 159
        Me.Button298.Text = "112"
        Me.Button298.UseVisualStyleBackColor = True
        '
        'Button299
        '
        Me.Button299.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button299.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button299.Location = New System.Drawing.Point(59, 2)
        Me.Button299.Name = "Button299"
        Me.Button299.Size = New System.Drawing.Size(42, 24)
        Me.Button299.TabIndex = 158
        Me.Button299.Text = "111"
        Me.Button299.UseVisualStyleBackColor = True
        '
        'Button300
        '
        Me.Button300.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button300.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button300.Location = New System.Drawing.Point(3, 233)
        Me.Button300.Name = "Button300"
        Me.Button300.Size = New System.Drawing.Size(42, 24)
        Me.Button300.TabIndex = 157
        Me.Button300.Text = "110"
        Me.Button300.UseVisualStyleBackColor = True
        '
        'Button301
        '
        Me.Button301.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button301.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button301.Location = New System.Drawing.Point(3, 208)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(42, 24)
        Me.Button301.TabIndex = 156
        Me.Button301.Text = "109"
        Me.Button301.UseVisualStyleBackColor = True
        '
        'Button302
        '
        Me.Button302.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button302.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button302.Location = New System.Drawing.Point(3, 182)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(42, 24)
        Me.Button302.TabIndex = 155
        Me.Button302.Text = "108"
        Me.Button302.UseVisualStyleBackColor = True
        '
        'Button303
        '
        Me.Button303.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button303.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button303.Location = New System.Drawing.Point(3, 155)
        Me.Button303.Name = "Button303"
        Me.Button303.Size = New System.Drawing.Size(42, 24)
        Me.Button303.TabIndex = 154
        Me.Button303.Text = "107"
        Me.Button303.UseVisualStyleBackColor = True
        '
        'Button304
        '
        Me.Button304.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button304.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button304.Location = New System.Drawing.Point(3, 129)
        Me.Button304.Name = "Button304"
        Me.Button304.Size = New System.Drawing.Size(42, 24)
        Me.Button304.TabIndex = 153
        Me.Button304.Text = "106"
        Me.Button304.UseVisualStyleBackColor = True
        '
        'Button305
        '
        Me.Button305.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button305.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button305.Location = New System.Drawing.Point(3, 103)
        Me.Button305.Name = "Button305"
        Me.Button305.Size = New System.Drawing.Size(42, 24)
        Me.Button305.TabIndex = 152
        Me.Button305.Text = "105"
        Me.Button305.UseVisualStyleBackColor = True
        '
        'Button306
        '
        Me.Button306.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button306.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button306.Location = New System.Drawing.Point(2, 77)
        Me.Button306.Name = "Button306"
        Me.Button306.Size = New System.Drawing.Size(42, 24)
        Me.Button306.TabIndex = 151
        Me.Button306.Text = "104"
        Me.Button306.UseVisualStyleBackColor = True
        '
        'Button307
        '
        Me.Button307.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button307.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button307.Location = New System.Drawing.Point(3, 52)
        Me.Button307.Name = "Button307"
        Me.Button307.Size = New System.Drawing.Size(42, 24)
        Me.Button307.TabIndex = 150
        Me.Button307.Text = "103"
        Me.Button307.UseVisualStyleBackColor = True
        '
        'Button308
        '
        Me.Button308.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button308.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button308.Location = New System.Drawing.Point(3, 27)
        Me.Button308.Name = "Button308"
        Me.Button308.Size = New System.Drawing.Size(42, 24)
        Me.Button308.TabIndex = 149
        Me.Button308.Text = "102"
        Me.Button308.UseVisualStyleBackColor = True
        '
        'Button309
        '
        Me.Button309.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button309.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button309.Location = New System.Drawing.Point(3, 2)
        Me.Button309.Name = "Button309"
        Me.Button309.Size = New System.Drawing.Size(42, 24)
        Me.Button309.TabIndex = 148
        Me.Button309.Text = "101"
        Me.Button309.UseVisualStyleBackColor = True
        '
        'Button310
        '
        Me.Button310.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button310.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button310.Location = New System.Drawing.Point(711, 395)
        Me.Button310.Name = "Button310"
        Me.Button310.Size = New System.Drawing.Size(116, 41)
        Me.Button310.TabIndex = 114
        Me.Button310.Text = "Удалить"
        Me.Button310.UseVisualStyleBackColor = True
        Me.Button310.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Window
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Panel3.Controls.Add(Me.Button311)
        Me.Panel3.Controls.Add(Me.Button312)
        Me.Panel3.Controls.Add(Me.Button313)
        Me.Panel3.Controls.Add(Me.Button314)
        Me.Panel3.Controls.Add(Me.Button315)
        Me.Panel3.Controls.Add(Me.Button316)
        Me.Panel3.Controls.Add(Me.Button317)
        Me.Panel3.Controls.Add(Me.Button318)
        Me.Panel3.Controls.Add(Me.Button319)
        Me.Panel3.Controls.Add(Me.Button320)
        Me.Panel3.Controls.Add(Me.Button321)
        Me.Panel3.Controls.Add(Me.Button322)
        Me.Panel3.Controls.Add(Me.Button323)
        Me.Panel3.Controls.Add(Me.Button324)
        Me.Panel3.Controls.Add(Me.Button325)
        Me.Panel3.Controls.Add(Me.Button326)
        Me.Panel3.Controls.Add(Me.Button327)
        Me.Panel3.Controls.Add(Me.Button328)
        Me.Panel3.Controls.Add(Me.Button329)
        Me.Panel3.Controls.Add(Me.Button330)
        Me.Panel3.Controls.Add(Me.Button331)
        Me.Panel3.Controls.Add(Me.Button332)
        Me.Panel3.Controls.Add(Me.Button333)
        Me.Panel3.Controls.Add(Me.Button334)
        Me.Panel3.Controls.Add(Me.Button335)
        Me.Panel3.Controls.Add(Me.Button336)
        Me.Panel3.Controls.Add(Me.Button337)
        Me.Panel3.Controls.Add(Me.Button338)
        Me.Panel3.Controls.Add(Me.Button339)
        Me.Panel3.Controls.Add(Me.Button340)
        Me.Panel3.Controls.Add(Me.Button341)
        Me.Panel3.Controls.Add(Me.Button342)
        Me.Panel3.Controls.Add(Me.Button343)
        Me.Panel3.Controls.Add(Me.Button344)
        Me.Panel3.Controls.Add(Me.Button345)
        Me.Panel3.Controls.Add(Me.Button346)
        Me.Panel3.Controls.Add(Me.Button347)
        Me.Panel3.Controls.Add(Me.Button348)
        Me.Panel3.Controls.Add(Me.Button349)
        Me.Panel3.Controls.Add(Me.Button350)
        Me.Panel3.Controls.Add(Me.Button351)
        Me.Panel3.Controls.Add(Me.Button352)
        Me.Panel3.Controls.Add(Me.Button353)
        Me.Panel3.Controls.Add(Me.Button354)
        Me.Panel3.Controls.Add(Me.Button355)
        Me.Panel3.Controls.Add(Me.Button356)
        Me.Panel3.Controls.Add(Me.Button357)
        Me.Panel3.Controls.Add(Me.Button358)
        Me.Panel3.Controls.Add(Me.Button359)
        Me.Panel3.Controls.Add(Me.Button360)
        Me.Panel3.Location = New System.Drawing.Point(828, 29)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(273, 264)
        Me.Panel3.TabIndex = 168
        '
        'Button311
        '
        Me.Button311.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button311.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button311.Location = New System.Drawing.Point(226, 231)
        Me.Button311.Name = "Button311"
        Me.Button311.Size = New System.Drawing.Size(42, 24)
        Me.Button311.TabIndex = 197
        Me.Button311.Text = "200"
        Me.Button311.UseVisualStyleBackColor = True
        '
        'Button312
        '
        Me.Button312.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button312.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button312.Location = New System.Drawing.Point(227, 206)
        Me.Button312.Name = "Button312"
        Me.Button312.Size = New System.Drawing.Size(42, 24)
        Me.Button312.TabIndex = 196
        Me.Button312.Text = "199"
        Me.Button312.UseVisualStyleBackColor = True
        '
        'Button313
        '
        Me.Button313.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button313.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button313.Location = New System.Drawing.Point(227, 180)
        Me.Button313.Name = "Button313"
        Me.Button313.Size = New System.Drawing.Size(42, 24)
        Me.Button313.TabIndex = 195
        Me.Button313.Text = "198"
        Me.Button313.UseVisualStyleBackColor = True
        '
        'Button314
        '
        Me.Button314.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button314.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button314.Location = New System.Drawing.Point(226, 155)
        Me.Button314.Name = "Button314"
        Me.Button314.Size = New System.Drawing.Size(42, 24)
        Me.Button314.TabIndex = 194
        Me.Button314.Text = "197"
        Me.Button314.UseVisualStyleBackColor = True
        '
        'Button315
        '
        Me.Button315.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button315.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button315.Location = New System.Drawing.Point(227, 130)
        Me.Button315.Name = "Button315"
        Me.Button315.Size = New System.Drawing.Size(42, 24)
        Me.Button315.TabIndex = 193
        Me.Button315.Text = "196"
        Me.Button315.UseVisualStyleBackColor = True
        '
        'Button316
        '
        Me.Button316.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button316.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button316.Location = New System.Drawing.Point(227, 104)
        Me.Button316.Name = "Button316"
        Me.Button316.Size = New System.Drawing.Size(42, 24)
        Me.Button316.TabIndex = 192
        Me.Button316.Text = "195"
        Me.Button316.UseVisualStyleBackColor = True
        '
        'Button317
        '
        Me.Button317.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button317.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button317.Location = New System.Drawing.Point(227, 78)
        Me.Button317.Name = "Button317"
        Me.Button317.Size = New System.Drawing.Size(42, 24)
        Me.Button317.TabIndex = 191
        Me.Button317.Text = "194"
        Me.Button317.UseVisualStyleBackColor = True
        '
        'Button318
        '
        Me.Button318.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button318.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button318.Location = New System.Drawing.Point(226, 52)
        Me.Button318.Name = "Button318"
        Me.Button318.Size = New System.Drawing.Size(42, 24)
        Me.Button318.TabIndex = 190
        Me.Button318.Text = "193"
        Me.Button318.UseVisualStyleBackColor = True
        '
        'Button319
        '
        Me.Button319.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button319.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button319.Location = New System.Drawing.Point(226, 27)
        Me.Button319.Name = "Button319"
        Me.Button319.Size = New System.Drawing.Size(42, 24)
        Me.Button319.TabIndex = 189
        Me.Button319.Text = "192"
        Me.Button319.UseVisualStyleBackColor = True
        '
        'Button320
        '
        Me.Button320.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button320.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button320.Location = New System.Drawing.Point(226, 2)
        Me.Button320.Name = "Button320"
        Me.Button320.Size = New System.Drawing.Size(42, 24)
        Me.Button320.TabIndex = 188
        Me.Button320.Text = "191"
        Me.Button320.UseVisualStyleBackColor = True
        '
        'Button321
        '
        Me.Button321.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button321.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button321.Location = New System.Drawing.Point(170, 231)
        Me.Button321.Name = "Button321"
        Me.Button321.Size = New System.Drawing.Size(42, 24)
        Me.Button321.TabIndex = 187
        Me.Button321.Text = "190"
        Me.Button321.UseVisualStyleBackColor = True
        '
        'Button322
        '
        Me.Button322.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button322.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button322.Location = New System.Drawing.Point(171, 206)
        Me.Button322.Name = "Button322"
        Me.Button322.Size = New System.Drawing.Size(42, 24)
        Me.Button322.TabIndex = 186
        Me.Button322.Text = "189"
        Me.Button322.UseVisualStyleBackColor = True
        '
        'Button323
        '
        Me.Button323.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button323.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button323.Location = New System.Drawing.Point(171, 180)
        Me.Button323.Name = "Button323"
        Me.Button323.Size = New System.Drawing.Size(42, 24)
        Me.Button323.TabIndex = 185
        Me.Button323.Text = "188"
        Me.Button323.UseVisualStyleBackColor = True
        '
        'Button324
        '
        Me.Button324.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button324.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button324.Location = New System.Drawing.Point(170, 155)
        Me.Button324.Name = "Button324"
        Me.Button324.Size = New System.Drawing.Size(42, 24)
        Me.Button324.TabIndex = 184
        Me.Button324.Text = "187"
        Me.Button324.UseVisualStyleBackColor = True
        '
        'Button325
        '
        Me.Button325.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button325.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button325.Location = New System.Drawing.Point(171, 130)
        Me.Button325.Name = "Button325"
        Me.Button325.Size = New System.Drawing.Size(42, 24)
        Me.Button325.TabIndex = 183
        Me.Button325.Text = "186"
        Me.Button325.UseVisualStyleBackColor = True
        '
        'Button326
        '
        Me.Button326.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button326.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button326.Location = New System.Drawing.Point(171, 104)
        Me.Button326.Name = "Button326"
        Me.Button326.Size = New System.Drawing.Size(42, 24)
        Me.Button326.TabIndex = 182
        Me.Button326.Text = "185"
        Me.Button326.UseVisualStyleBackColor = True
        '
        'Button327
        '
        Me.Button327.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button327.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button327.Location = New System.Drawing.Point(171, 78)
        Me.Button327.Name = "Button327"
        Me.Button327.Size = New System.Drawing.Size(42, 24)
        Me.Button327.TabIndex = 181
        Me.Button327.Text = "184"
        Me.Button327.UseVisualStyleBackColor = True
        '
        'Button328
        '
        Me.Button328.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button328.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button328.Location = New System.Drawing.Point(170, 52)
        Me.Button328.Name = "Button328"
        Me.Button328.Size = New System.Drawing.Size(42, 24)
        Me.Button328.TabIndex = 180
        Me.Button328.Text = "183"
        Me.Button328.UseVisualStyleBackColor = True
        '
        'Button329
        '
        Me.Button329.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button329.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button329.Location = New System.Drawing.Point(170, 27)
        Me.Button329.Name = "Button329"
        Me.Button329.Size = New System.Drawing.Size(42, 24)
        Me.Button329.TabIndex = 179
        Me.Button329.Text = "182"
        Me.Button329.UseVisualStyleBackColor = True
        '
        'Button330
        '
        Me.Button330.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button330.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button330.Location = New System.Drawing.Point(170, 2)
        Me.Button330.Name = "Button330"
        Me.Button330.Size = New System.Drawing.Size(42, 24)
        Me.Button330.TabIndex = 178
        Me.Button330.Text = "181"
        Me.Button330.UseVisualStyleBackColor = True
        '
        'Button331
        '
        Me.Button331.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button331.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button331.Location = New System.Drawing.Point(113, 231)
        Me.Button331.Name = "Button331"
        Me.Button331.Size = New System.Drawing.Size(42, 24)
        Me.Button331.TabIndex = 177
        Me.Button331.Text = "180"
        Me.Button331.UseVisualStyleBackColor = True
        '
        'Button332
        '
        Me.Button332.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button332.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button332.Location = New System.Drawing.Point(114, 206)
        Me.Button332.Name = "Button332"
        Me.Button332.Size = New System.Drawing.Size(42, 24)
        Me.Button332.TabIndex = 176
        Me.Button332.Text = "179"
        Me.Button332.UseVisualStyleBackColor = True
        '
        'Button333
        '
        Me.Button333.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button333.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button333.Location = New System.Drawing.Point(114, 180)
        Me.Button333.Name = "Button333"
        Me.Button333.Size = New System.Drawing.Size(42, 24)
        Me.Button333.TabIndex = 175
        Me.Button333.Text = "178"
        Me.Button333.UseVisualStyleBackColor = True
        '
        'Button334
        '
        Me.Button334.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button334.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button334.Location = New System.Drawing.Point(113, 155)
        Me.Button334.Name = "Button334"
        Me.Button334.Size = New System.Drawing.Size(42, 24)
        Me.Button334.TabIndex = 174
        Me.Button334.Text = "177"
        Me.Button334.UseVisualStyleBackColor = True
        '
        'Button335
        '
        Me.Button335.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button335.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button335.Location = New System.Drawing.Point(114, 130)
        Me.Button335.Name = "Button335"
        Me.Button335.Size = New System.Drawing.Size(42, 24)
        Me.Button335.TabIndex = 173
        Me.Button335.Text = "176"
        Me.Button335.UseVisualStyleBackColor = True
        '
        'Button336
        '
        Me.Button336.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button336.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button336.Location = New System.Drawing.Point(114, 104)
        Me.Button336.Name = "Button336"
        Me.Button336.Size = New System.Drawing.Size(42, 24)
        Me.Button336.TabIndex = 172
        Me.Button336.Text = "175"
        Me.Button336.UseVisualStyleBackColor = True
        '
        'Button337
        '
        Me.Button337.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button337.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button337.Location = New System.Drawing.Point(114, 78)
        Me.Button337.Name = "Button337"
        Me.Button337.Size = New System.Drawing.Size(42, 24)
        Me.Button337.TabIndex = 171
        Me.Button337.Text = "174"
        Me.Button337.UseVisualStyleBackColor = True
        '
        'Button338
        '
        Me.Button338.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button338.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button338.Location = New System.Drawing.Point(113, 52)
        Me.Button338.Name = "Button338"
        Me.Button338.Size = New System.Drawing.Size(42, 24)
        Me.Button338.TabIndex = 170
        Me.Button338.Text = "173"
        Me.Button338.UseVisualStyleBackColor = True
        '
        'Button339
        '
        Me.Button339.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button339.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button339.Location = New System.Drawing.Point(113, 27)
        Me.Button339.Name = "Button339"
        Me.Button339.Size = New System.Drawing.Size(42, 24)
        Me.Button339.TabIndex = 169
        Me.Button339.Text = "172"
        Me.Button339.UseVisualStyleBackColor = True
        '
        'Button340
        '
        Me.Button340.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button340.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button340.Location = New System.Drawing.Point(113, 2)
        Me.Button340.Name = "Button340"
        Me.Button340.Size = New System.Drawing.Size(42, 24)
        Me.Button340.TabIndex = 168
        Me.Button340.Text = "171"
        Me.Button340.UseVisualStyleBackColor = True
        '
        'Button341
        '
        Me.Button341.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button341.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button341.Location = New System.Drawing.Point(58, 231)
        Me.Button341.Name = "Button341"
        Me.Button341.Size = New System.Drawing.Size(42, 24)
        Me.Button341.TabIndex = 167
        Me.Button341.Text = "170"
        Me.Button341.UseVisualStyleBackColor = True
        '
        'Button342
        '
        Me.Button342.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button342.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button342.Location = New System.Drawing.Point(59, 206)
        Me.Button342.Name = "Button342"
        Me.Button342.Size = New System.Drawing.Size(42, 24)
        Me.Button342.TabIndex = 166
        Me.Button342.Text = "169"
        Me.Button342.UseVisualStyleBackColor = True
        '
        'Button343
        '
        Me.Button343.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button343.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button343.Location = New System.Drawing.Point(59, 180)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(42, 24)
        Me.Button343.TabIndex = 165
        Me.Button343.Text = "168"
        Me.Button343.UseVisualStyleBackColor = True
        '
        'Button344
        '
        Me.Button344.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button344.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button344.Location = New System.Drawing.Point(58, 155)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(42, 24)
        Me.Button344.TabIndex = 164
        Me.Button344.Text = "167"
        Me.Button344.UseVisualStyleBackColor = True
        '
        'Button345
        '
        Me.Button345.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button345.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button345.Location = New System.Drawing.Point(59, 130)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(42, 24)
        Me.Button345.TabIndex = 163
        Me.Button345.Text = "166"
        Me.Button345.UseVisualStyleBackColor = True
        '
        'Button346
        '
        Me.Button346.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button346.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button346.Location = New System.Drawing.Point(59, 104)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(42, 24)
        Me.Button346.TabIndex = 162
        Me.Button346.Text = "165"
        Me.Button346.UseVisualStyleBackColor = True
        '
        'Button347
        '
        Me.Button347.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button347.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button347.Location = New System.Drawing.Point(59, 78)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(42, 24)
        Me.Button347.TabIndex = 161
        Me.Button347.Text = "164"
        Me.Button347.UseVisualStyleBackColor = True
        '
        'Button348
        '
        Me.Button348.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button348.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button348.Location = New System.Drawing.Point(58, 52)
        Me.Button348.Name = "Button348"
        Me.Button348.Size = New System.Drawing.Size(42, 24)
        Me.Button348.TabIndex = 160
        Me.Button348.Text = "163"
        Me.Button348.UseVisualStyleBackColor = True
        '
        'Button349
        '
        Me.Button349.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button349.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button349.Location = New System.Drawing.Point(58, 27)
        Me.Button349.Name = "Button349"
        Me.Button349.Size = New System.Drawing.Size(42, 24)
        Me.Button349.TabIndex = 159
        Me.Button349.Text = "162"
        Me.Button349.UseVisualStyleBackColor = True
        '
        'Button350
        '
        Me.Button350.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button350.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button350.Location = New System.Drawing.Point(58, 2)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(42, 24)
        Me.Button350.TabIndex = 158
        Me.Button350.Text = "161"
        Me.Button350.UseVisualStyleBackColor = True
        '
        'Button351
        '
        Me.Button351.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button351.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button351.Location = New System.Drawing.Point(3, 231)
        Me.Button351.Name = "Button351"
        Me.Button351.Size = New System.Drawing.Size(42, 24)
        Me.Button351.TabIndex = 157
        Me.Button351.Text = "160"
        Me.Button351.UseVisualStyleBackColor = True
        '
        'Button352
        '
        Me.Button352.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button352.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button352.Location = New System.Drawing.Point(4, 206)
        Me.Button352.Name = "Button352"
        Me.Button352.Size = New System.Drawing.Size(42, 24)
        Me.Button352.TabIndex = 156
        Me.Button352.Text = "159"
        Me.Button352.UseVisualStyleBackColor = True
        '
        'Button353
        '
        Me.Button353.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button353.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button353.Location = New System.Drawing.Point(4, 180)
        Me.Button353.Name = "Button353"
        Me.Button353.Size = New System.Drawing.Size(42, 24)
        Me.Button353.TabIndex = 155
        Me.Button353.Text = "158"
        Me.Button353.UseVisualStyleBackColor = True
        '
        'Button354
        '
        Me.Button354.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button354.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button354.Location = New System.Drawing.Point(3, 155)
        Me.Button354.Name = "Button354"
        Me.Button354.Size = New System.Drawing.Size(42, 24)
        Me.Button354.TabIndex = 154
        Me.Button354.Text = "157"
        Me.Button354.UseVisualStyleBackColor = True
        '
        'Button355
        '
        Me.Button355.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button355.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button355.Location = New System.Drawing.Point(4, 130)
        Me.Button355.Name = "Button355"
        Me.Button355.Size = New System.Drawing.Size(42, 24)
        Me.Button355.TabIndex = 153
        Me.Button355.Text = "156"
        Me.Button355.UseVisualStyleBackColor = True
        '
        'Button356
        '
        Me.Button356.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button356.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button356.Location = New System.Drawing.Point(4, 104)
        Me.Button356.Name = "Button356"
        Me.Button356.Size = New System.Drawing.Size(42, 24)
        Me.Button356.TabIndex = 152
        Me.Button356.Text = "155"
        Me.Button356.UseVisualStyleBackColor = True
        '
        'Button357
        '
        Me.Button357.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button357.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button357.Location = New System.Drawing.Point(4, 78)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(42, 24)
        Me.Button357.TabIndex = 151
        Me.Button357.Text = "154"
        Me.Button357.UseVisualStyleBackColor = True
        '
        'Button358
        '
        Me.Button358.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button358.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button358.Location = New System.Drawing.Point(3, 52)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(42, 24)
        Me.Button358.TabIndex = 150
        Me.Button358.Text = "153"
        Me.Button358.UseVisualStyleBackColor = True
        '
        'Button359
        '
        Me.Button359.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button359.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button359.Location = New System.Drawing.Point(3, 27)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(42, 24)
        Me.Button359.TabIndex = 149
        Me.Button359.Text = "152"
        Me.Button359.UseVisualStyleBackColor = True
        '
        'Button360
        '
        Me.Button360.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button360.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button360.Location = New System.Drawing.Point(3, 2)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(42, 24)
        Me.Button360.TabIndex = 148
        Me.Button360.Text = "151"
        Me.Button360.UseVisualStyleBackColor = True
        '
        'Button361
        '
        Me.Button361.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button361.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button361.Location = New System.Drawing.Point(711, 349)
        Me.Button361.Name = "Button361"
        Me.Button361.Size = New System.Drawing.Size(117, 41)
        Me.Button361.TabIndex = 117
        Me.Button361.Text = "Добавить ключ"
        Me.Button361.UseVisualStyleBackColor = True
        Me.Button361.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Window
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Panel4.Controls.Add(Me.Button362)
        Me.Panel4.Controls.Add(Me.Button363)
        Me.Panel4.Controls.Add(Me.Button364)
        Me.Panel4.Controls.Add(Me.Button365)
        Me.Panel4.Controls.Add(Me.Button366)
        Me.Panel4.Controls.Add(Me.Button367)
        Me.Panel4.Controls.Add(Me.Button368)
        Me.Panel4.Controls.Add(Me.Button369)
        Me.Panel4.Controls.Add(Me.Button370)
        Me.Panel4.Controls.Add(Me.Button371)
        Me.Panel4.Controls.Add(Me.Button372)
        Me.Panel4.Controls.Add(Me.Button373)
        Me.Panel4.Controls.Add(Me.Button374)
        Me.Panel4.Controls.Add(Me.Button375)
        Me.Panel4.Controls.Add(Me.Button376)
        Me.Panel4.Controls.Add(Me.Button377)
        Me.Panel4.Controls.Add(Me.Button378)
        Me.Panel4.Controls.Add(Me.Button379)
        Me.Panel4.Controls.Add(Me.Button380)
        Me.Panel4.Controls.Add(Me.Button381)
        Me.Panel4.Controls.Add(Me.Button382)
        Me.Panel4.Controls.Add(Me.Button383)
        Me.Panel4.Controls.Add(Me.Button384)
        Me.Panel4.Controls.Add(Me.Button385)
        Me.Panel4.Controls.Add(Me.Button386)
        Me.Panel4.Controls.Add(Me.Button387)
        Me.Panel4.Controls.Add(Me.Button388)
        Me.Panel4.Controls.Add(Me.Button389)
        Me.Panel4.Controls.Add(Me.Button390)
        Me.Panel4.Controls.Add(Me.Button391)
        Me.Panel4.Controls.Add(Me.Button392)
        Me.Panel4.Controls.Add(Me.Button393)
        Me.Panel4.Controls.Add(Me.Button394)
        Me.Panel4.Controls.Add(Me.Button395)
        Me.Panel4.Controls.Add(Me.Button396)
        Me.Panel4.Controls.Add(Me.Button397)
        Me.Panel4.Controls.Add(Me.Button398)
        Me.Panel4.Controls.Add(Me.Button399)
        Me.Panel4.Controls.Add(Me.Button400)
        Me.Panel4.Controls.Add(Me.Button401)
        Me.Panel4.Controls.Add(Me.Button402)
        Me.Panel4.Controls.Add(Me.Button403)
        Me.Panel4.Controls.Add(Me.Button404)
        Me.Panel4.Controls.Add(Me.Button405)
        Me.Panel4.Controls.Add(Me.Button406)
        Me.Panel4.Controls.Add(Me.Button407)
        Me.Panel4.Controls.Add(Me.Button408)
        Me.Panel4.Controls.Add(Me.Button409)
        Me.Panel4.Controls.Add(Me.Button410)
        Me.Panel4.Controls.Add(Me.Button411)
        Me.Panel4.Location = New System.Drawing.Point(280, 29)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(275, 264)
        Me.Panel4.TabIndex = 167
        '
        'Button362
        '
        Me.Button362.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button362.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button362.Location = New System.Drawing.Point(224, 231)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(42, 24)
        Me.Button362.TabIndex = 197
        Me.Button362.Text = "100"
        Me.Button362.UseVisualStyleBackColor = True
        '
        'Button363
        '
        Me.Button363.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button363.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button363.Location = New System.Drawing.Point(224, 205)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(42, 24)
        Me.Button363.TabIndex = 196
        Me.Button363.Text = "99"
        Me.Button363.UseVisualStyleBackColor = True
        '
        'Button364
        '
        Me.Button364.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button364.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button364.Location = New System.Drawing.Point(224, 180)
        Me.Button364.Name = "Button364"
        Me.Button364.Size = New System.Drawing.Size(42, 24)
        Me.Button364.TabIndex = 195
        Me.Button364.Text = "98"
        Me.Button364.UseVisualStyleBackColor = True
        '
        'Button365
        '
        Me.Button365.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button365.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button365.Location = New System.Drawing.Point(224, 155)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(42, 24)
        Me.Button365.TabIndex = 194
        Me.Button365.Text = "97"
        Me.Button365.UseVisualStyleBackColor = True
        '
        'Button366
        '
        Me.Button366.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button366.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button366.Location = New System.Drawing.Point(224, 130)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(42, 24)
        Me.Button366.TabIndex = 193
        Me.Button366.Text = "96"
        Me.Button366.UseVisualStyleBackColor = True
        '
        'Button367
        '
        Me.Button367.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button367.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button367.Location = New System.Drawing.Point(224, 105)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(42, 24)
        Me.Button367.TabIndex = 192
        Me.Button367.Text = "95"
        Me.Button367.UseVisualStyleBackColor = True
        '
        'Button368
        '
        Me.Button368.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button368.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button368.Location = New System.Drawing.Point(224, 80)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(42, 24)
        Me.Button368.TabIndex = 191
        Me.Button368.Text = "94"
        Me.Button368.UseVisualStyleBackColor = True
        '
        'Button369
        '
        Me.Button369.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button369.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button369.Location = New System.Drawing.Point(224, 55)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(42, 24)
        Me.Button369.TabIndex = 190
        Me.Button369.Text = "93"
        Me.Button369.UseVisualStyleBackColor = True
        '
        'Button370
        '
        Me.Button370.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button370.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button370.Location = New System.Drawing.Point(224, 29)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(42, 24)
        Me.Button370.TabIndex = 189
        Me.Button370.Text = "92"
        Me.Button370.UseVisualStyleBackColor = True
        '
        'Button371
        '
        Me.Button371.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button371.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button371.Location = New System.Drawing.Point(224, 2)
        Me.Button371.Name = "Button371"
        Me.Button371.Size = New System.Drawing.Size(42, 24)
        Me.Button371.TabIndex = 188
        Me.Button371.Text = "91"
        Me.Button371.UseVisualStyleBackColor = True
        '
        'Button372
        '
        Me.Button372.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button372.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button372.Location = New System.Drawing.Point(169, 231)
        Me.Button372.Name = "Button372"
        Me.Button372.Size = New System.Drawing.Size(42, 24)
        Me.Button372.TabIndex = 187
        Me.Button372.Text = "90"
        Me.Button372.UseVisualStyleBackColor = True
        '
        'Button373
        '
        Me.Button373.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button373.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button373.Location = New System.Drawing.Point(169, 205)
        Me.Button373.Name = "Button373"
        Me.Button373.Size = New System.Drawing.Size(42, 24)
        Me.Button373.TabIndex = 186
        Me.Button373.Text = "89"
        Me.Button373.UseVisualStyleBackColor = True
        '
        'Button374
        '
        Me.Button374.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button374.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button374.Location = New System.Drawing.Point(169, 180)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(42, 24)
        Me.Button374.TabIndex = 185
        Me.Button374.Text = "88"
        Me.Button374.UseVisualStyleBackColor = True
        '
        'Button375
        '
        Me.Button375.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button375.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button375.Location = New System.Drawing.Point(169, 155)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(42, 24)
        Me.Button375.TabIndex = 184
        Me.Button375.Text = "87"
        Me.Button375.UseVisualStyleBackColor = True
        '
        'Button376
        '
        Me.Button376.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button376.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button376.Location = New System.Drawing.Point(169, 130)
        Me.Button376.Name = "Button376"
        Me.Button376.Size = New System.Drawing.Size(42, 24)
        Me.Button376.TabIndex = 183
        Me.Button376.Text = "86"
        Me.Button376.UseVisualStyleBackColor = True
        '
        'Button377
        '
        Me.Button377.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button377.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button377.Location = New System.Drawing.Point(169, 105)
        Me.Button377.Name = "Button377"
        Me.Button377.Size = New System.Drawing.Size(42, 24)
        Me.Button377.TabIndex = 182
        Me.Button377.Text = "85"
        Me.Button377.UseVisualStyleBackColor = True
        '
        'Button378
        '
        Me.Button378.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button378.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button378.Location = New System.Drawing.Point(169, 80)
        Me.Button378.Name = "Button378"
        Me.Button378.Size = New System.Drawing.Size(42, 24)
        Me.Button378.TabIndex = 181
        Me.Button378.Text = "84"
        Me.Button378.UseVisualStyleBackColor = True
        '
        'Button379
        '
        Me.Button379.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button379.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button379.Location = New System.Drawing.Point(169, 55)
        Me.Button379.Name = "Button379"
        Me.Button379.Size = New System.Drawing.Size(42, 24)
        Me.Button379.TabIndex = 180
        Me.Button379.Text = "83"
        Me.Button379.UseVisualStyleBackColor = True
    End Sub
End Class
