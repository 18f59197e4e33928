Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'Button380
        '
        Button380.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button380.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button380.Location = New System.Drawing.Point(169, 27)
        Button380.Name = "Button380"
        Button380.Size = New System.Drawing.Size(42, 24)
        Button380.TabIndex = 179
        Button380.Text = "82"
        Button380.UseVisualStyleBackColor = True
        '
        'Button381
        '
        Button381.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button381.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button381.Location = New System.Drawing.Point(169, 2)
        Button381.Name = "Button381"
        Button381.Size = New System.Drawing.Size(42, 24)
        Button381.TabIndex = 178
        Button381.Text = "81"
        Button381.UseVisualStyleBackColor = True
        '
        'Button382
        '
        Button382.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button382.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button382.Location = New System.Drawing.Point(115, 231)
        Button382.Name = "Button382"
        Button382.Size = New System.Drawing.Size(42, 24)
        Button382.TabIndex = 177
        Button382.Text = "80"
        Button382.UseVisualStyleBackColor = True
        '
        'Button383
        '
        Button383.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button383.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button383.Location = New System.Drawing.Point(115, 205)
        Button383.Name = "Button383"
        Button383.Size = New System.Drawing.Size(42, 24)
        Button383.TabIndex = 176
        Button383.Text = "79"
        Button383.UseVisualStyleBackColor = True
        '
        'Button384
        '
        Button384.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button384.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button384.Location = New System.Drawing.Point(115, 180)
        Button384.Name = "Button384"
        Button384.Size = New System.Drawing.Size(42, 24)
        Button384.TabIndex = 175
        Button384.Text = "78"
        Button384.UseVisualStyleBackColor = True
        '
        'Button385
        '
        Button385.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button385.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button385.Location = New System.Drawing.Point(115, 155)
        Button385.Name = "Button385"
        Button385.Size = New System.Drawing.Size(42, 24)
        Button385.TabIndex = 174
        Button385.Text = "77"
        Button385.UseVisualStyleBackColor = True
        '
        'Button386
        '
        Button386.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button386.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button386.Location = New System.Drawing.Point(115, 130)
        Button386.Name = "Button386"
        Button386.Size = New System.Drawing.Size(42, 24)
        Button386.TabIndex = 173
        Button386.Text = "76"
        Button386.UseVisualStyleBackColor = True
        '
        'Button387
        '
        Button387.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button387.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button387.Location = New System.Drawing.Point(115, 105)
        Button387.Name = "Button387"
        Button387.Size = New System.Drawing.Size(42, 24)
        Button387.TabIndex = 172
        Button387.Text = "75"
        Button387.UseVisualStyleBackColor = True
        '
        'Button388
        '
        Button388.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button388.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button388.Location = New System.Drawing.Point(115, 80)
        Button388.Name = "Button388"
        Button388.Size = New System.Drawing.Size(42, 24)
        Button388.TabIndex = 171
        Button388.Text = "74"
        Button388.UseVisualStyleBackColor = True
        '
        'Button389
        '
        Button389.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button389.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button389.Location = New System.Drawing.Point(115, 53)
        Button389.Name = "Button389"
        Button389.Size = New System.Drawing.Size(42, 24)
        Button389.TabIndex = 170
        Button389.Text = "73"
        Button389.UseVisualStyleBackColor = True
        '
        'Button390
        '
        Button390.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button390.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button390.Location = New System.Drawing.Point(115, 27)
        Button390.Name = "Button390"
        Button390.Size = New System.Drawing.Size(42, 24)
        Button390.TabIndex = 169
        Button390.Text = "72"
        Button390.UseVisualStyleBackColor = True
        '
        'Button391
        '
        Button391.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button391.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button391.Location = New System.Drawing.Point(115, 2)
        Button391.Name = "Button391"
        Button391.Size = New System.Drawing.Size(42, 24)
        Button391.TabIndex = 168
        Button391.Text = "71"
        Button391.UseVisualStyleBackColor = True
        '
        'Button392
        '
        Button392.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button392.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button392.Location = New System.Drawing.Point(60, 231)
        Button392.Name = "Button392"
        Button392.Size = New System.Drawing.Size(42, 24)
        Button392.TabIndex = 167
        Button392.Text = "70"
        Button392.UseVisualStyleBackColor = True
        '
        'Button393
        '
        Button393.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button393.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button393.Location = New System.Drawing.Point(60, 205)
        Button393.Name = "Button393"
        Button393.Size = New System.Drawing.Size(42, 24)
        Button393.TabIndex = 166
        Button393.Text = "69"
        Button393.UseVisualStyleBackColor = True
        '
        'Button394
        '
        Button394.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button394.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button394.Location = New System.Drawing.Point(60, 180)
        Button394.Name = "Button394"
        Button394.Size = New System.Drawing.Size(42, 24)
        Button394.TabIndex = 165
        Button394.Text = "68"
        Button394.UseVisualStyleBackColor = True
        '
        'Button395
        '
        Button395.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button395.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button395.Location = New System.Drawing.Point(60, 155)
        Button395.Name = "Button395"
        Button395.Size = New System.Drawing.Size(42, 24)
        Button395.TabIndex = 164
        Button395.Text = "67"
        Button395.UseVisualStyleBackColor = True
        '
        'Button396
        '
        Button396.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button396.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button396.Location = New System.Drawing.Point(60, 130)
        Button396.Name = "Button396"
        Button396.Size = New System.Drawing.Size(42, 24)
        Button396.TabIndex = 163
        Button396.Text = "66"
        Button396.UseVisualStyleBackColor = True
        '
        'Button397
        '
        Button397.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button397.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button397.Location = New System.Drawing.Point(60, 105)
        Button397.Name = "Button397"
        Button397.Size = New System.Drawing.Size(42, 24)
        Button397.TabIndex = 162
        Button397.Text = "65"
        Button397.UseVisualStyleBackColor = True
        '
        'Button398
        '
        Button398.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button398.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button398.Location = New System.Drawing.Point(60, 80)
        Button398.Name = "Button398"
        Button398.Size = New System.Drawing.Size(42, 24)
        Button398.TabIndex = 161
        Button398.Text = "64"
        Button398.UseVisualStyleBackColor = True
        '
        'Button399
        '
        Button399.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button399.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button399.Location = New System.Drawing.Point(60, 53)
        Button399.Name = "Button399"
        Button399.Size = New System.Drawing.Size(42, 24)
        Button399.TabIndex = 160
        Button399.Text = "63"
        Button399.UseVisualStyleBackColor = True
        '
        'Button400
        '
        Button400.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button400.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button400.Location = New System.Drawing.Point(60, 27)
        Button400.Name = "Button400"
        Button400.Size = New System.Drawing.Size(42, 24)
        Button400.TabIndex = 159
        Button400.Text = "62"
        Button400.UseVisualStyleBackColor = True
        '
        'Button401
        '
        Button401.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button401.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button401.Location = New System.Drawing.Point(60, 2)
        Button401.Name = "Button401"
        Button401.Size = New System.Drawing.Size(42, 24)
        Button401.TabIndex = 158
        Button401.Text = "61"
        Button401.UseVisualStyleBackColor = True
        '
        'Button402
        '
        Button402.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button402.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button402.Location = New System.Drawing.Point(3, 231)
        Button402.Name = "Button402"
        Button402.Size = New System.Drawing.Size(42, 24)
        Button402.TabIndex = 157
        Button402.Text = "60"
        Button402.UseVisualStyleBackColor = True
        '
        'Button403
        '
        Button403.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button403.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button403.Location = New System.Drawing.Point(3, 205)
        Button403.Name = "Button403"
        Button403.Size = New System.Drawing.Size(42, 24)
        Button403.TabIndex = 156
        Button403.Text = "59"
        Button403.UseVisualStyleBackColor = True
        '
        'Button404
        '
        Button404.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button404.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button404.Location = New System.Drawing.Point(3, 180)
        Button404.Name = "Button404"
        Button404.Size = New System.Drawing.Size(42, 24)
        Button404.TabIndex = 155
        Button404.Text = "58"
        Button404.UseVisualStyleBackColor = True
        '
        'Button405
        '
        Button405.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button405.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button405.Location = New System.Drawing.Point(3, 155)
        Button405.Name = "Button405"
        Button405.Size = New System.Drawing.Size(42, 24)
        Button405.TabIndex = 154
        Button405.Text = "57"
        Button405.UseVisualStyleBackColor = True
        '
        'Button406
        '
        Button406.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button406.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button406.Location = New System.Drawing.Point(3, 130)
        Button406.Name = "Button406"
        Button406.Size = New System.Drawing.Size(42, 24)
        Button406.TabIndex = 153
        Button406.Text = "56"
        Button406.UseVisualStyleBackColor = True
        '
        'Button407
        '
        Button407.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button407.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button407.Location = New System.Drawing.Point(3, 105)
        Button407.Name = "Button407"
        Button407.Size = New System.Drawing.Size(42, 24)
        Button407.TabIndex = 152
        Button407.Text = "55"
        Button407.UseVisualStyleBackColor = True
        '
        'Button408
        '
        Button408.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button408.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button408.Location = New System.Drawing.Point(3, 80)
        Button408.Name = "Button408"
        Button408.Size = New System.Drawing.Size(42, 24)
        Button408.TabIndex = 151
        Button408.Text = "54"
        Button408.UseVisualStyleBackColor = True
        '
        'Button409
        '
        Button409.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button409.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button409.Location = New System.Drawing.Point(3, 53)
        Button409.Name = "Button409"
        Button409.Size = New System.Drawing.Size(42, 24)
        Button409.TabIndex = 150
        Button409.Text = "53"
        Button409.UseVisualStyleBackColor = True
        '
        'Button410
        '
        Button410.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button410.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button410.Location = New System.Drawing.Point(4, 27)
        Button410.Name = "Button410"
        Button410.Size = New System.Drawing.Size(42, 24)
        Button410.TabIndex = 149
        Button410.Text = "52"
        Button410.UseVisualStyleBackColor = True
        '
        'Button411
        '
        Button411.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button411.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button411.Location = New System.Drawing.Point(3, 2)
        Button411.Name = "Button411"
        Button411.Size = New System.Drawing.Size(42, 24)
        Button411.TabIndex = 148
        Button411.Text = "51"
        Button411.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        ListBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        ListBox2.ContextMenuStrip = ContextMenuStripForKeys
        ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ListBox2.FormattingEnabled = True
        ListBox2.HorizontalScrollbar = True
        ListBox2.ItemHeight = 16
        ListBox2.Items.AddRange(New Object() {"TM001", "TM002", "TM003", "TM004", "TM005", "TM006", "TM007", "TM008", "TM009", "TM010", "TM011", "TM012", "TM013"})
        ListBox2.Location = New System.Drawing.Point(6, 339)
        ListBox2.Name = "ListBox2"
        ListBox2.Size = New System.Drawing.Size(192, 212)
        ListBox2.TabIndex = 113
        '
        'Panel5
        '
        Panel5.BackColor = System.Drawing.SystemColors.Window
        Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel5.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Panel5.Controls.Add(Button412)
        Panel5.Controls.Add(Button413)
        Panel5.Controls.Add(Button414)
        Panel5.Controls.Add(Button415)
        Panel5.Controls.Add(Button416)
        Panel5.Controls.Add(Button417)
        Panel5.Controls.Add(Button418)
        Panel5.Controls.Add(Button419)
        Panel5.Controls.Add(Button420)
        Panel5.Controls.Add(Button421)
        Panel5.Controls.Add(Button422)
        Panel5.Controls.Add(Button423)
        Panel5.Controls.Add(Button424)
        Panel5.Controls.Add(Button425)
        Panel5.Controls.Add(Button426)
        Panel5.Controls.Add(Button427)
        Panel5.Controls.Add(Button428)
        Panel5.Controls.Add(Button429)
        Panel5.Controls.Add(Button430)
        Panel5.Controls.Add(Button431)
        Panel5.Controls.Add(Button432)
        Panel5.Controls.Add(Button433)
        Panel5.Controls.Add(Button434)
        Panel5.Controls.Add(Button435)
        Panel5.Controls.Add(Button436)
        Panel5.Controls.Add(Button437)
        Panel5.Controls.Add(Button438)
        Panel5.Controls.Add(Button439)
        Panel5.Controls.Add(Button440)
        Panel5.Controls.Add(Button441)
        Panel5.Controls.Add(Button442)
        Panel5.Controls.Add(Button443)
        Panel5.Controls.Add(Button444)
        Panel5.Controls.Add(Button445)
        Panel5.Controls.Add(Button446)
        Panel5.Controls.Add(Button447)
        Panel5.Controls.Add(Button448)
        Panel5.Controls.Add(Button449)
        Panel5.Controls.Add(Button450)
        Panel5.Controls.Add(Button451)
        Panel5.Controls.Add(Button452)
        Panel5.Controls.Add(Button453)
        Panel5.Controls.Add(Button454)
        Panel5.Controls.Add(Button455)
        Panel5.Controls.Add(Button456)
        Panel5.Controls.Add(Button457)
        Panel5.Controls.Add(Button458)
        Panel5.Controls.Add(Button459)
        Panel5.Controls.Add(Button460)
        Panel5.Controls.Add(Button461)
        Panel5.Location = New System.Drawing.Point(6, 27)
        Panel5.Margin = New System.Windows.Forms.Padding(5)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(275, 264)
        Panel5.TabIndex = 166
        '
        'Button412
        '
        Button412.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button412.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button412.Location = New System.Drawing.Point(224, 233)
        Button412.Name = "Button412"
        Button412.Size = New System.Drawing.Size(42, 24)
        Button412.TabIndex = 147
        Button412.Text = "50"
        Button412.UseVisualStyleBackColor = True
        '
        'Button413
        '
        Button413.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button413.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button413.Location = New System.Drawing.Point(224, 207)
        Button413.Name = "Button413"
        Button413.Size = New System.Drawing.Size(42, 24)
        Button413.TabIndex = 146
        Button413.Text = "49"
        Button413.UseVisualStyleBackColor = True
        '
        'Button414
        '
        Button414.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button414.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button414.Location = New System.Drawing.Point(224, 181)
        Button414.Name = "Button414"
        Button414.Size = New System.Drawing.Size(42, 24)
        Button414.TabIndex = 145
        Button414.Text = "48"
        Button414.UseVisualStyleBackColor = True
        '
        'Button415
        '
        Button415.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button415.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button415.Location = New System.Drawing.Point(224, 155)
        Button415.Name = "Button415"
        Button415.Size = New System.Drawing.Size(42, 24)
        Button415.TabIndex = 144
        Button415.Text = "47"
        Button415.UseVisualStyleBackColor = True
        '
        'Button416
        '
        Button416.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button416.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button416.Location = New System.Drawing.Point(224, 129)
        Button416.Name = "Button416"
        Button416.Size = New System.Drawing.Size(42, 24)
        Button416.TabIndex = 143
        Button416.Text = "46"
        Button416.UseVisualStyleBackColor = True
        '
        'Button417
        '
        Button417.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button417.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button417.Location = New System.Drawing.Point(224, 104)
        Button417.Name = "Button417"
        Button417.Size = New System.Drawing.Size(42, 24)
        Button417.TabIndex = 142
        Button417.Text = "45"
        Button417.UseVisualStyleBackColor = True
        '
        'Button418
        '
        Button418.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button418.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button418.Location = New System.Drawing.Point(224, 79)
        Button418.Name = "Button418"
        Button418.Size = New System.Drawing.Size(42, 24)
        Button418.TabIndex = 141
        Button418.Text = "44"
        Button418.UseVisualStyleBackColor = True
        '
        'Button419
        '
        Button419.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button419.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button419.Location = New System.Drawing.Point(224, 53)
        Button419.Name = "Button419"
        Button419.Size = New System.Drawing.Size(42, 24)
        Button419.TabIndex = 140
        Button419.Text = "43"
        Button419.UseVisualStyleBackColor = True
        '
        'Button420
        '
        Button420.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button420.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button420.Location = New System.Drawing.Point(224, 27)
        Button420.Name = "Button420"
        Button420.Size = New System.Drawing.Size(42, 24)
        Button420.TabIndex = 139
        Button420.Text = "42"
        Button420.UseVisualStyleBackColor = True
        '
        'Button421
        '
        Button421.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button421.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button421.Location = New System.Drawing.Point(224, 2)
        Button421.Name = "Button421"
        Button421.Size = New System.Drawing.Size(42, 24)
        Button421.TabIndex = 138
        Button421.Text = "41"
        Button421.UseVisualStyleBackColor = True
        '
        'Button422
        '
        Button422.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button422.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button422.Location = New System.Drawing.Point(169, 233)
        Button422.Name = "Button422"
        Button422.Size = New System.Drawing.Size(42, 24)
        Button422.TabIndex = 137
        Button422.Text = "40"
        Button422.UseVisualStyleBackColor = True
        '
        'Button423
        '
        Button423.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button423.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button423.Location = New System.Drawing.Point(169, 206)
        Button423.Name = "Button423"
        Button423.Size = New System.Drawing.Size(42, 24)
        Button423.TabIndex = 136
        Button423.Text = "39"
        Button423.UseVisualStyleBackColor = True
        '
        'Button424
        '
        Button424.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button424.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button424.Location = New System.Drawing.Point(169, 180)
        Button424.Name = "Button424"
        Button424.Size = New System.Drawing.Size(42, 24)
        Button424.TabIndex = 135
        Button424.Text = "38"
        Button424.UseVisualStyleBackColor = True
        '
        'Button425
        '
        Button425.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button425.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button425.Location = New System.Drawing.Point(169, 154)
        Button425.Name = "Button425"
        Button425.Size = New System.Drawing.Size(42, 24)
        Button425.TabIndex = 134
        Button425.Text = "37"
        Button425.UseVisualStyleBackColor = True
        '
        'Button426
        '
        Button426.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button426.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button426.Location = New System.Drawing.Point(169, 128)
        Button426.Name = "Button426"
        Button426.Size = New System.Drawing.Size(42, 24)
        Button426.TabIndex = 133
        Button426.Text = "36"
        Button426.UseVisualStyleBackColor = True
        '
        'Button427
        '
        Button427.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button427.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button427.Location = New System.Drawing.Point(169, 103)
        Button427.Name = "Button427"
        Button427.Size = New System.Drawing.Size(42, 24)
        Button427.TabIndex = 132
        Button427.Text = "35"
        Button427.UseVisualStyleBackColor = True
        '
        'Button428
        '
        Button428.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button428.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button428.Location = New System.Drawing.Point(169, 78)
        Button428.Name = "Button428"
        Button428.Size = New System.Drawing.Size(42, 24)
        Button428.TabIndex = 131
        Button428.Text = "34"
        Button428.UseVisualStyleBackColor = True
        '
        'Button429
        '
        Button429.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button429.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button429.Location = New System.Drawing.Point(169, 51)
        Button429.Name = "Button429"
        Button429.Size = New System.Drawing.Size(42, 24)
        Button429.TabIndex = 130
        Button429.Text = "33"
        Button429.UseVisualStyleBackColor = True
        '
        'Button430
        '
        Button430.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button430.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button430.Location = New System.Drawing.Point(169, 25)
        Button430.Name = "Button430"
        Button430.Size = New System.Drawing.Size(42, 24)
        Button430.TabIndex = 129
        Button430.Text = "32"
        Button430.UseVisualStyleBackColor = True
        '
        'Button431
        '
        Button431.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button431.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button431.Location = New System.Drawing.Point(169, 2)
        Button431.Name = "Button431"
        Button431.Size = New System.Drawing.Size(42, 24)
        Button431.TabIndex = 128
        Button431.Text = "31"
        Button431.UseVisualStyleBackColor = True
        '
        'Button432
        '
        Button432.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button432.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button432.Location = New System.Drawing.Point(115, 233)
        Button432.Name = "Button432"
        Button432.Size = New System.Drawing.Size(42, 24)
        Button432.TabIndex = 127
        Button432.Text = "30"
        Button432.UseVisualStyleBackColor = True
        '
        'Button433
        '
        Button433.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button433.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button433.Location = New System.Drawing.Point(115, 207)
        Button433.Name = "Button433"
        Button433.Size = New System.Drawing.Size(42, 24)
        Button433.TabIndex = 126
        Button433.Text = "29"
        Button433.UseVisualStyleBackColor = True
        '
        'Button434
        '
        Button434.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button434.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button434.Location = New System.Drawing.Point(115, 181)
        Button434.Name = "Button434"
        Button434.Size = New System.Drawing.Size(42, 24)
        Button434.TabIndex = 125
        Button434.Text = "28"
        Button434.UseVisualStyleBackColor = True
        '
        'Button435
        '
        Button435.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button435.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button435.Location = New System.Drawing.Point(115, 155)
        Button435.Name = "Button435"
        Button435.Size = New System.Drawing.Size(42, 24)
        Button435.TabIndex = 124
        Button435.Text = "27"
        Button435.UseVisualStyleBackColor = True
        '
        'Button436
        '
        Button436.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button436.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button436.Location = New System.Drawing.Point(115, 129)
        Button436.Name = "Button436"
        Button436.Size = New System.Drawing.Size(42, 24)
        Button436.TabIndex = 123
        Button436.Text = "26"
        Button436.UseVisualStyleBackColor = True
        '
        'Button437
        '
        Button437.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button437.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button437.Location = New System.Drawing.Point(115, 104)
        Button437.Name = "Button437"
        Button437.Size = New System.Drawing.Size(42, 24)
        Button437.TabIndex = 122
        Button437.Text = "25"
        Button437.UseVisualStyleBackColor = True
        '
        'Button438
        '
        Button438.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button438.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button438.Location = New System.Drawing.Point(115, 78)
        Button438.Name = "Button438"
        Button438.Size = New System.Drawing.Size(42, 24)
        Button438.TabIndex = 121
        Button438.Text = "24"
        Button438.UseVisualStyleBackColor = True
        '
        'Button439
        '
        Button439.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button439.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button439.Location = New System.Drawing.Point(115, 52)
        Button439.Name = "Button439"
        Button439.Size = New System.Drawing.Size(42, 24)
        Button439.TabIndex = 120
        Button439.Text = "23"
        Button439.UseVisualStyleBackColor = True
        '
        'Button440
        '
        Button440.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button440.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button440.Location = New System.Drawing.Point(115, 26)
        Button440.Name = "Button440"
        Button440.Size = New System.Drawing.Size(42, 24)
        Button440.TabIndex = 119
        Button440.Text = "22"
        Button440.UseVisualStyleBackColor = True
        '
        'Button441
        '
        Button441.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button441.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button441.Location = New System.Drawing.Point(115, 2)
        Button441.Name = "Button441"
        Button441.Size = New System.Drawing.Size(42, 24)
        Button441.TabIndex = 118
        Button441.Text = "21"
        Button441.UseVisualStyleBackColor = True
        '
        'Button442
        '
        Button442.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button442.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button442.Location = New System.Drawing.Point(60, 233)
        Button442.Name = "Button442"
        Button442.Size = New System.Drawing.Size(42, 24)
        Button442.TabIndex = 117
        Button442.Text = "20"
        Button442.UseVisualStyleBackColor = True
        '
        'Button443
        '
        Button443.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button443.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button443.Location = New System.Drawing.Point(60, 208)
        Button443.Name = "Button443"
        Button443.Size = New System.Drawing.Size(42, 24)
        Button443.TabIndex = 116
        Button443.Text = "19"
        Button443.UseVisualStyleBackColor = True
        '
        'Button444
        '
        Button444.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button444.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button444.Location = New System.Drawing.Point(60, 183)
        Button444.Name = "Button444"
        Button444.Size = New System.Drawing.Size(42, 24)
        Button444.TabIndex = 115
        Button444.Text = "18"
        Button444.UseVisualStyleBackColor = True
        '
        'Button445
        '
        Button445.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button445.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button445.Location = New System.Drawing.Point(60, 157)
        Button445.Name = "Button445"
        Button445.Size = New System.Drawing.Size(42, 24)
        Button445.TabIndex = 114
        Button445.Text = "17"
        Button445.UseVisualStyleBackColor = True
        '
        'Button446
        '
        Button446.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button446.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button446.Location = New System.Drawing.Point(60, 131)
        Button446.Name = "Button446"
        Button446.Size = New System.Drawing.Size(42, 24)
        Button446.TabIndex = 113
        Button446.Text = "16"
        Button446.UseVisualStyleBackColor = True
        '
        'Button447
        '
        Button447.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button447.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button447.Location = New System.Drawing.Point(60, 105)
        Button447.Name = "Button447"
        Button447.Size = New System.Drawing.Size(42, 24)
        Button447.TabIndex = 112
        Button447.Text = "15"
        Button447.UseVisualStyleBackColor = True
        '
        'Button448
        '
        Button448.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button448.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button448.Location = New System.Drawing.Point(60, 79)
        Button448.Name = "Button448"
        Button448.Size = New System.Drawing.Size(42, 24)
        Button448.TabIndex = 111
        Button448.Text = "14"
        Button448.UseVisualStyleBackColor = True
        '
        'Button449
        '
        Button449.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button449.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button449.Location = New System.Drawing.Point(60, 53)
        Button449.Name = "Button449"
        Button449.Size = New System.Drawing.Size(42, 24)
        Button449.TabIndex = 110
        Button449.Text = "13"
        Button449.UseVisualStyleBackColor = True
        '
        'Button450
        '
        Button450.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button450.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button450.Location = New System.Drawing.Point(60, 27)
        Button450.Name = "Button450"
        Button450.Size = New System.Drawing.Size(42, 24)
        Button450.TabIndex = 109
        Button450.Text = "12"
        Button450.UseVisualStyleBackColor = True
        '
        'Button451
        '
        Button451.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button451.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button451.Location = New System.Drawing.Point(60, 2)
        Button451.Name = "Button451"
        Button451.Size = New System.Drawing.Size(42, 24)
        Button451.TabIndex = 108
        Button451.Text = "11"
        Button451.UseVisualStyleBackColor = True
        '
        'Button452
        '
        Button452.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button452.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button452.Location = New System.Drawing.Point(4, 233)
        Button452.Name = "Button452"
        Button452.Size = New System.Drawing.Size(42, 24)
        Button452.TabIndex = 107
        Button452.Text = "10"
        Button452.UseVisualStyleBackColor = True
        '
        'Button453
        '
        Button453.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button453.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button453.Location = New System.Drawing.Point(4, 208)
        Button453.Name = "Button453"
        Button453.Size = New System.Drawing.Size(42, 24)
        Button453.TabIndex = 106
        Button453.Text = "9"
        Button453.UseVisualStyleBackColor = True
        '
        'Button454
        '
        Button454.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button454.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button454.Location = New System.Drawing.Point(4, 183)
        Button454.Name = "Button454"
        Button454.Size = New System.Drawing.Size(42, 24)
        Button454.TabIndex = 105
        Button454.Text = "8"
        Button454.UseVisualStyleBackColor = True
        '
        'Button455
        '
        Button455.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button455.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button455.Location = New System.Drawing.Point(4, 157)
        Button455.Name = "Button455"
        Button455.Size = New System.Drawing.Size(42, 24)
        Button455.TabIndex = 104
        Button455.Text = "7"
        Button455.UseVisualStyleBackColor = True
        '
        'Button456
        '
        Button456.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button456.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button456.Location = New System.Drawing.Point(4, 131)
        Button456.Name = "Button456"
        Button456.Size = New System.Drawing.Size(42, 24)
        Button456.TabIndex = 103
        Button456.Text = "6"
        Button456.UseVisualStyleBackColor = True
        '
        'Button457
        '
        Button457.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button457.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button457.Location = New System.Drawing.Point(4, 105)
        Button457.Name = "Button457"
        Button457.Size = New System.Drawing.Size(42, 24)
        Button457.TabIndex = 102
        Button457.Text = "5"
        Button457.UseVisualStyleBackColor = True
        '
        'Button458
        '
        Button458.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button458.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button458.Location = New System.Drawing.Point(4, 79)
        Button458.Name = "Button458"
        Button458.Size = New System.Drawing.Size(42, 24)
        Button458.TabIndex = 101
        Button458.Text = "4"
        Button458.UseVisualStyleBackColor = True
        '
        'Button459
        '
        Button459.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button459.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button459.Location = New System.Drawing.Point(4, 53)
        Button459.Name = "Button459"
        Button459.Size = New System.Drawing.Size(42, 24)
        Button459.TabIndex = 100
        Button459.Text = "3"
        Button459.UseVisualStyleBackColor = True
        '
        'Button460
        '
        Button460.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button460.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button460.Location = New System.Drawing.Point(4, 27)
        Button460.Name = "Button460"
        Button460.Size = New System.Drawing.Size(42, 24)
        Button460.TabIndex = 99
        Button460.Text = "2"
        Button460.UseVisualStyleBackColor = True
        '
        'Button461
        '
        Button461.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Button461.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Button461.Location = New System.Drawing.Point(4, 2)
        Button461.Name = "Button461"
        Button461.Size = New System.Drawing.Size(42, 24)
        Button461.TabIndex = 98
        Button461.Text = "1"
        Button461.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Label7.Location = New System.Drawing.Point(8, 3)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(117, 20)
        Label7.TabIndex = 165
        Label7.Text = "Каналы индикации"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Label8.Location = New System.Drawing.Point(8, 301)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(45, 20)
        Label8.TabIndex = 153
        Label8.Text = "Ключи"
        '
        'Panel10
        '
        Panel10.BackColor = System.Drawing.SystemColors.Window
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.ContextMenuStrip = ContextMenuStripForChnIndKeyMy
        Panel10.Controls.Add(Button462)
        Panel10.Controls.Add(Button463)
        Panel10.Controls.Add(Button514)
        Panel10.Controls.Add(Button565)
        Panel10.Controls.Add(Button666)
        Panel10.Controls.Add(Button667)
        Panel10.Controls.Add(Button668)
        Panel10.Controls.Add(Button669)
        Panel10.Controls.Add(Button670)
        Panel10.Controls.Add(Button671)
        Panel10.Controls.Add(Button672)
        Panel10.Controls.Add(Button673)
        Panel10.Controls.Add(Button674)
        Panel10.Controls.Add(Button675)
        Panel10.Controls.Add(Button676)
        Panel10.Controls.Add(Button677)
        Panel10.Controls.Add(Button678)
        Panel10.Controls.Add(Button679)
        Panel10.Controls.Add(Button680)
        Panel10.Controls.Add(Button681)
        Panel10.Controls.Add(Button682)
        Panel10.Controls.Add(Button683)
        Panel10.Controls.Add(Button684)
        Panel10.Controls.Add(Button685)
        Panel10.Controls.Add(Button686)
        Panel10.Controls.Add(Button687)
        Panel10.Controls.Add(Button688)
        Panel10.Controls.Add(Button689)
        Panel10.Controls.Add(Button690)
        Panel10.Controls.Add(Button691)
    End Sub

End Class
