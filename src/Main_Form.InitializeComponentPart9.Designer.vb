Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.npdOperatingTimeCC.Location = New System.Drawing.Point(2, 13)
        Me.npdOperatingTimeCC.Maximum = New Decimal(New Integer() {maxNpdOperatingTimeCC, 0, 0, 0})
        Me.npdOperatingTimeCC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.npdOperatingTimeCC.Name = "npdOperatingTimeCC"
        Me.npdOperatingTimeCC.Size = New System.Drawing.Size(103, 21)
        Me.npdOperatingTimeCC.TabIndex = 213
        Me.npdOperatingTimeCC.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chbConstWorkCC
        '
        Me.chbConstWorkCC.AutoSize = True
        Me.chbConstWorkCC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chbConstWorkCC.Location = New System.Drawing.Point(91, 36)
        Me.chbConstWorkCC.Name = "chbConstWorkCC"
        Me.chbConstWorkCC.Size = New System.Drawing.Size(381, 20)
        Me.chbConstWorkCC.TabIndex = 223
        Me.chbConstWorkCC.Text = "                             Постоянная работа Канала Коммутации"
        Me.chbConstWorkCC.UseVisualStyleBackColor = True
        '
        'lbOperatingTimeCC
        '
        Me.lbOperatingTimeCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbOperatingTimeCC.AutoSize = True
        Me.lbOperatingTimeCC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbOperatingTimeCC.Location = New System.Drawing.Point(178, 13)
        Me.lbOperatingTimeCC.Name = "lbOperatingTimeCC"
        Me.lbOperatingTimeCC.Size = New System.Drawing.Size(288, 16)
        Me.lbOperatingTimeCC.TabIndex = 218
        Me.lbOperatingTimeCC.Text = "Длительность работы Канала Коммутации, сек"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(993, 607)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(0, 18)
        Me.Label22.TabIndex = 221
        Me.Label22.Visible = False
        '
        'listChComLinkChnInd
        '
        Me.listChComLinkChnInd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listChComLinkChnInd.FormattingEnabled = True
        Me.listChComLinkChnInd.HorizontalScrollbar = True
        Me.listChComLinkChnInd.ItemHeight = 18
        Me.listChComLinkChnInd.Location = New System.Drawing.Point(1106, 13)
        Me.listChComLinkChnInd.Name = "listChComLinkChnInd"
        Me.listChComLinkChnInd.Size = New System.Drawing.Size(144, maxKey)
        Me.listChComLinkChnInd.TabIndex = 220
        Me.listChComLinkChnInd.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(1083, -7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(194, 13)
        Me.Label9.TabIndex = 219
        Me.Label9.Text = "Все Кан. Инд. связанные с Кан.Ком."
        Me.Label9.Visible = False
        '
        'listboxTypeCC
        '
        Me.listboxTypeCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listboxTypeCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listboxTypeCC.FormattingEnabled = True
        Me.listboxTypeCC.ItemHeight = 16
        Me.listboxTypeCC.Items.AddRange(New Object() {"1 - КК не используется;", "2 - все назначенные КИ в состоянии ДЕЖУРНЫЙ;", "3 - есть КИ в состоянии СНЯТ;", "4 - есть КИ в состоянии ТРЕВОГА;", "5 - есть КИ в состоянии ПОЖАР;", "6 - нет КИ в состоянии НЕИСПРАВНОСТЬ;", "7 - есть назначенные КИ в состоянии НЕ СНЯТЫ;", "8 - есть назначенные КИ в состоянии ПУСК (пожарного оповещения)."})
        Me.listboxTypeCC.Location = New System.Drawing.Point(625, 352)
        Me.listboxTypeCC.Name = "listboxTypeCC"
        Me.listboxTypeCC.Size = New System.Drawing.Size(476, 116)
        Me.listboxTypeCC.TabIndex = 215
        '
        'lbTypeCC
        '
        Me.lbTypeCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbTypeCC.AutoSize = True
        Me.lbTypeCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbTypeCC.Location = New System.Drawing.Point(625, 332)
        Me.lbTypeCC.Name = "lbTypeCC"
        Me.lbTypeCC.Size = New System.Drawing.Size(294, 16)
        Me.lbTypeCC.TabIndex = 216
        Me.lbTypeCC.Text = "Условие срабатывания канала коммутации"
        '
        'listboxFreeCC
        '
        Me.listboxFreeCC.AllowDrop = True
        Me.listboxFreeCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listboxFreeCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listboxFreeCC.FormattingEnabled = True
        Me.listboxFreeCC.HorizontalScrollbar = True
        Me.listboxFreeCC.ItemHeight = 16
        Me.listboxFreeCC.Location = New System.Drawing.Point(7, 352)
        Me.listboxFreeCC.Name = "listboxFreeCC"
        Me.listboxFreeCC.Size = New System.Drawing.Size(295, 228)
        Me.listboxFreeCC.Sorted = True
        Me.listboxFreeCC.TabIndex = 211
        '
        'lbAnchoredCC
        '
        Me.lbAnchoredCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbAnchoredCC.AutoSize = True
        Me.lbAnchoredCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbAnchoredCC.Location = New System.Drawing.Point(321, 332)
        Me.lbAnchoredCC.Name = "lbAnchoredCC"
        Me.lbAnchoredCC.Size = New System.Drawing.Size(288, 16)
        Me.lbAnchoredCC.TabIndex = 212
        Me.lbAnchoredCC.Text = "Сконфигурированные каналы коммутации"
        '
        'lbFreeCC
        '
        Me.lbFreeCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbFreeCC.AutoSize = True
        Me.lbFreeCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbFreeCC.Location = New System.Drawing.Point(4, 332)
        Me.lbFreeCC.Name = "lbFreeCC"
        Me.lbFreeCC.Size = New System.Drawing.Size(304, 16)
        Me.lbFreeCC.TabIndex = 210
        Me.lbFreeCC.Text = "Несконфигурированные каналы коммутации"
        '
        'AddPanelForCC2
        '
        Me.AddPanelForCC2.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanelForCC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanelForCC2.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.AddPanelForCC2.Controls.Add(Me.CI_150_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_149_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_148_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_147_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_146_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_145_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_144_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_143_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_142_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_141_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_140_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_139_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_138_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_137_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_136_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_135_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_134_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_133_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_132_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_131_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_130_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_129_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_128_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_127_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_126_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_125_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_124_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_123_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_122_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_121_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_120_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_119_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_118_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_117_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_116_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_115_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_114_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_113_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_112_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_111_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_110_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_109_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_108_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_107_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_106_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_105_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_104_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_103_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_102_)
        Me.AddPanelForCC2.Controls.Add(Me.CI_101_)
        Me.AddPanelForCC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanelForCC2.Location = New System.Drawing.Point(555, 33)
        Me.AddPanelForCC2.Name = "AddPanelForCC2"
        Me.AddPanelForCC2.Size = New System.Drawing.Size(273, 284)
        Me.AddPanelForCC2.TabIndex = 208
        '
        'ContextMenuStripForChsComms
        '
        Me.ContextMenuStripForChsComms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fixChanCommWithRele, Me.undockChanCommWithRele})
        Me.ContextMenuStripForChsComms.Name = "ContextMenuStripForChsComms"
        Me.ContextMenuStripForChsComms.Size = New System.Drawing.Size(132, 48)
        '
        'fixChanCommWithRele
        '
        Me.fixChanCommWithRele.Name = "fixChanCommWithRele"
        Me.fixChanCommWithRele.Size = New System.Drawing.Size(131, 22)
        Me.fixChanCommWithRele.Text = "Привязать"
        '
        'undockChanCommWithRele
        '
        Me.undockChanCommWithRele.Name = "undockChanCommWithRele"
        Me.undockChanCommWithRele.Size = New System.Drawing.Size(131, 22)
        Me.undockChanCommWithRele.Text = "Отвязать"
        '
        'CI_150_
        '
        Me.CI_150_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_150_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_150_.Location = New System.Drawing.Point(226, 252)
        Me.CI_150_.Name = "CI_150_"
        Me.CI_150_.Size = New System.Drawing.Size(42, 26)
        Me.CI_150_.TabIndex = 197
        Me.CI_150_.Text = "150"
        Me.CI_150_.UseVisualStyleBackColor = True
        '
        'CI_149_
        '
        Me.CI_149_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_149_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_149_.Location = New System.Drawing.Point(226, 224)
        Me.CI_149_.Name = "CI_149_"
        Me.CI_149_.Size = New System.Drawing.Size(42, 26)
        Me.CI_149_.TabIndex = 196
        Me.CI_149_.Text = "149"
        Me.CI_149_.UseVisualStyleBackColor = True
        '
        'CI_148_
        '
        Me.CI_148_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_148_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_148_.Location = New System.Drawing.Point(226, 196)
        Me.CI_148_.Name = "CI_148_"
        Me.CI_148_.Size = New System.Drawing.Size(42, 26)
        Me.CI_148_.TabIndex = 195
        Me.CI_148_.Text = "148"
        Me.CI_148_.UseVisualStyleBackColor = True
        '
        'CI_147_
        '
        Me.CI_147_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_147_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_147_.Location = New System.Drawing.Point(226, 168)
        Me.CI_147_.Name = "CI_147_"
        Me.CI_147_.Size = New System.Drawing.Size(42, 26)
        Me.CI_147_.TabIndex = 194
        Me.CI_147_.Text = "147"
        Me.CI_147_.UseVisualStyleBackColor = True
        '
        'CI_146_
        '
        Me.CI_146_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_146_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_146_.Location = New System.Drawing.Point(226, 140)
        Me.CI_146_.Name = "CI_146_"
        Me.CI_146_.Size = New System.Drawing.Size(42, 26)
        Me.CI_146_.TabIndex = 193
        Me.CI_146_.Text = "146"
        Me.CI_146_.UseVisualStyleBackColor = True
        '
        'CI_145_
        '
        Me.CI_145_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_145_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_145_.Location = New System.Drawing.Point(226, 112)
        Me.CI_145_.Name = "CI_145_"
        Me.CI_145_.Size = New System.Drawing.Size(42, 26)
        Me.CI_145_.TabIndex = 192
        Me.CI_145_.Text = "145"
        Me.CI_145_.UseVisualStyleBackColor = True
        '
        'CI_144_
        '
        Me.CI_144_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_144_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_144_.Location = New System.Drawing.Point(226, 85)
        Me.CI_144_.Name = "CI_144_"
        Me.CI_144_.Size = New System.Drawing.Size(42, 26)
        Me.CI_144_.TabIndex = 191
        Me.CI_144_.Text = "144"
        Me.CI_144_.UseVisualStyleBackColor = True
        '
        'CI_143_
        '
        Me.CI_143_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_143_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_143_.Location = New System.Drawing.Point(226, 57)
        Me.CI_143_.Name = "CI_143_"
        Me.CI_143_.Size = New System.Drawing.Size(42, 26)
        Me.CI_143_.TabIndex = 190
        Me.CI_143_.Text = "143"
        Me.CI_143_.UseVisualStyleBackColor = True
        '
        'CI_142_
        '
        Me.CI_142_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_142_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_142_.Location = New System.Drawing.Point(226, 29)
        Me.CI_142_.Name = "CI_142_"
        Me.CI_142_.Size = New System.Drawing.Size(42, 26)
        Me.CI_142_.TabIndex = 189
        Me.CI_142_.Text = "142"
        Me.CI_142_.UseVisualStyleBackColor = True
        '
        'CI_141_
        '
        Me.CI_141_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_141_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_141_.Location = New System.Drawing.Point(226, 2)
        Me.CI_141_.Name = "CI_141_"
        Me.CI_141_.Size = New System.Drawing.Size(42, 26)
        Me.CI_141_.TabIndex = 188
        Me.CI_141_.Text = "141"
        Me.CI_141_.UseVisualStyleBackColor = True
        '
        'CI_140_
        '
        Me.CI_140_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_140_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_140_.Location = New System.Drawing.Point(171, 252)
        Me.CI_140_.Name = "CI_140_"
        Me.CI_140_.Size = New System.Drawing.Size(42, 26)
        Me.CI_140_.TabIndex = 187
        Me.CI_140_.Text = "140"
        Me.CI_140_.UseVisualStyleBackColor = True
        '
        'CI_139_
        '
        Me.CI_139_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_139_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_139_.Location = New System.Drawing.Point(171, 224)
        Me.CI_139_.Name = "CI_139_"
        Me.CI_139_.Size = New System.Drawing.Size(42, 26)
        Me.CI_139_.TabIndex = 186
        Me.CI_139_.Text = "139"
        Me.CI_139_.UseVisualStyleBackColor = True
        '
        'CI_138_
        '
        Me.CI_138_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_138_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_138_.Location = New System.Drawing.Point(171, 196)
        Me.CI_138_.Name = "CI_138_"
        Me.CI_138_.Size = New System.Drawing.Size(42, 26)
        Me.CI_138_.TabIndex = 185
        Me.CI_138_.Text = "138"
        Me.CI_138_.UseVisualStyleBackColor = True
        '
        'CI_137_
        '
        Me.CI_137_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_137_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_137_.Location = New System.Drawing.Point(171, 168)
        Me.CI_137_.Name = "CI_137_"
        Me.CI_137_.Size = New System.Drawing.Size(42, 26)
        Me.CI_137_.TabIndex = 184
        Me.CI_137_.Text = "137"
        Me.CI_137_.UseVisualStyleBackColor = True
        '
        'CI_136_
        '
        Me.CI_136_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_136_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_136_.Location = New System.Drawing.Point(171, 140)
        Me.CI_136_.Name = "CI_136_"
        Me.CI_136_.Size = New System.Drawing.Size(42, 26)
        Me.CI_136_.TabIndex = 183
        Me.CI_136_.Text = "136"
        Me.CI_136_.UseVisualStyleBackColor = True
        '
        'CI_135_
        '
        Me.CI_135_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_135_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_135_.Location = New System.Drawing.Point(171, 112)
        Me.CI_135_.Name = "CI_135_"
        Me.CI_135_.Size = New System.Drawing.Size(42, 26)
        Me.CI_135_.TabIndex = 182
        Me.CI_135_.Text = "135"
        Me.CI_135_.UseVisualStyleBackColor = True
        '
        'CI_134_
        '
        Me.CI_134_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_134_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_134_.Location = New System.Drawing.Point(171, 85)
        Me.CI_134_.Name = "CI_134_"
        Me.CI_134_.Size = New System.Drawing.Size(42, 26)
        Me.CI_134_.TabIndex = 181
        Me.CI_134_.Text = "134"
        Me.CI_134_.UseVisualStyleBackColor = True
        '
        'CI_133_
        '
        Me.CI_133_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_133_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_133_.Location = New System.Drawing.Point(171, 57)
        Me.CI_133_.Name = "CI_133_"
        Me.CI_133_.Size = New System.Drawing.Size(42, 26)
        Me.CI_133_.TabIndex = 180
        Me.CI_133_.Text = "133"
        Me.CI_133_.UseVisualStyleBackColor = True
        '
        'CI_132_
        '
        Me.CI_132_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_132_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_132_.Location = New System.Drawing.Point(171, 29)
        Me.CI_132_.Name = "CI_132_"
        Me.CI_132_.Size = New System.Drawing.Size(42, 26)
        Me.CI_132_.TabIndex = 179
        Me.CI_132_.Text = "132"
        Me.CI_132_.UseVisualStyleBackColor = True
        '
        'CI_131_
        '
        Me.CI_131_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_131_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_131_.Location = New System.Drawing.Point(171, 2)
        Me.CI_131_.Name = "CI_131_"
        Me.CI_131_.Size = New System.Drawing.Size(42, 26)
        Me.CI_131_.TabIndex = 178
        Me.CI_131_.Text = "131"
        Me.CI_131_.UseVisualStyleBackColor = True
        '
        'CI_130_
        '
        Me.CI_130_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_130_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_130_.Location = New System.Drawing.Point(115, 252)
        Me.CI_130_.Name = "CI_130_"
        Me.CI_130_.Size = New System.Drawing.Size(42, 26)
        Me.CI_130_.TabIndex = 177
        Me.CI_130_.Text = "130"
        Me.CI_130_.UseVisualStyleBackColor = True
        '
        'CI_129_
        '
        Me.CI_129_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_129_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_129_.Location = New System.Drawing.Point(115, 224)
        Me.CI_129_.Name = "CI_129_"
        Me.CI_129_.Size = New System.Drawing.Size(42, 26)
        Me.CI_129_.TabIndex = 176
        Me.CI_129_.Text = "129"
        Me.CI_129_.UseVisualStyleBackColor = True
        '
        'CI_128_
        '
        Me.CI_128_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_128_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_128_.Location = New System.Drawing.Point(115, 196)
        Me.CI_128_.Name = "CI_128_"
        Me.CI_128_.Size = New System.Drawing.Size(42, 26)
        Me.CI_128_.TabIndex = 175
        Me.CI_128_.Text = "128"
        Me.CI_128_.UseVisualStyleBackColor = True
        '
        'CI_127_
        '
        Me.CI_127_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_127_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_127_.Location = New System.Drawing.Point(115, 168)
        Me.CI_127_.Name = "CI_127_"
        Me.CI_127_.Size = New System.Drawing.Size(42, 26)
        Me.CI_127_.TabIndex = 174
        Me.CI_127_.Text = "127"
        Me.CI_127_.UseVisualStyleBackColor = True
        '
        'CI_126_
        '
        Me.CI_126_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_126_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_126_.Location = New System.Drawing.Point(115, 140)
        Me.CI_126_.Name = "CI_126_"
        Me.CI_126_.Size = New System.Drawing.Size(42, 26)
        Me.CI_126_.TabIndex = 173
        Me.CI_126_.Text = "126"
        Me.CI_126_.UseVisualStyleBackColor = True
        '
        'CI_125_
        '
        Me.CI_125_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_125_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_125_.Location = New System.Drawing.Point(115, 112)
        Me.CI_125_.Name = "CI_125_"
        Me.CI_125_.Size = New System.Drawing.Size(42, 26)
        Me.CI_125_.TabIndex = 172
        Me.CI_125_.Text = "125"
        Me.CI_125_.UseVisualStyleBackColor = True
        '
        'CI_124_
        '
        Me.CI_124_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_124_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_124_.Location = New System.Drawing.Point(115, 85)
        Me.CI_124_.Name = "CI_124_"
        Me.CI_124_.Size = New System.Drawing.Size(42, 26)
        Me.CI_124_.TabIndex = 171
        Me.CI_124_.Text = "124"
        Me.CI_124_.UseVisualStyleBackColor = True
        '
        'CI_123_
        '
        Me.CI_123_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_123_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_123_.Location = New System.Drawing.Point(115, 57)
        Me.CI_123_.Name = "CI_123_"
        Me.CI_123_.Size = New System.Drawing.Size(42, 26)
        Me.CI_123_.TabIndex = 170
        Me.CI_123_.Text = "123"
        Me.CI_123_.UseVisualStyleBackColor = True
        '
        'CI_122_
        '
        Me.CI_122_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_122_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_122_.Location = New System.Drawing.Point(115, 29)
        Me.CI_122_.Name = "CI_122_"
        Me.CI_122_.Size = New System.Drawing.Size(42, 26)
        Me.CI_122_.TabIndex = 169
        Me.CI_122_.Text = "122"
        Me.CI_122_.UseVisualStyleBackColor = True
        '
        'CI_121_
        '
        Me.CI_121_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_121_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_121_.Location = New System.Drawing.Point(115, 2)
        Me.CI_121_.Name = "CI_121_"
        Me.CI_121_.Size = New System.Drawing.Size(42, 26)
        Me.CI_121_.TabIndex = 168
        Me.CI_121_.Text = "121"
        Me.CI_121_.UseVisualStyleBackColor = True
        '
        'CI_120_
        '
        Me.CI_120_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_120_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_120_.Location = New System.Drawing.Point(60, 252)
        Me.CI_120_.Name = "CI_120_"
        Me.CI_120_.Size = New System.Drawing.Size(42, 26)
        Me.CI_120_.TabIndex = 167
        Me.CI_120_.Text = "120"
        Me.CI_120_.UseVisualStyleBackColor = True
        '
        'CI_119_
        '
        Me.CI_119_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_119_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_119_.Location = New System.Drawing.Point(60, 224)
        Me.CI_119_.Name = "CI_119_"
        Me.CI_119_.Size = New System.Drawing.Size(42, 26)
        Me.CI_119_.TabIndex = 166
        Me.CI_119_.Text = "119"
        Me.CI_119_.UseVisualStyleBackColor = True
        '
        'CI_118_
        '
        Me.CI_118_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_118_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_118_.Location = New System.Drawing.Point(60, 196)
        Me.CI_118_.Name = "CI_118_"
        Me.CI_118_.Size = New System.Drawing.Size(42, 26)
        Me.CI_118_.TabIndex = 165
        Me.CI_118_.Text = "118"
        Me.CI_118_.UseVisualStyleBackColor = True
        '
        'CI_117_
        '
        Me.CI_117_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_117_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_117_.Location = New System.Drawing.Point(60, 168)
        Me.CI_117_.Name = "CI_117_"
        Me.CI_117_.Size = New System.Drawing.Size(42, 26)
        Me.CI_117_.TabIndex = 164
        Me.CI_117_.Text = "117"
        Me.CI_117_.UseVisualStyleBackColor = True
        '
        'CI_116_
        '
        Me.CI_116_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_116_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_116_.Location = New System.Drawing.Point(60, 140)
        Me.CI_116_.Name = "CI_116_"
        Me.CI_116_.Size = New System.Drawing.Size(42, 26)
        Me.CI_116_.TabIndex = 163
        Me.CI_116_.Text = "116"
        Me.CI_116_.UseVisualStyleBackColor = True
        '
        'CI_115_
        '
        Me.CI_115_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_115_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_115_.Location = New System.Drawing.Point(60, 112)
        Me.CI_115_.Name = "CI_115_"
        Me.CI_115_.Size = New System.Drawing.Size(42, 26)
        Me.CI_115_.TabIndex = 162
        Me.CI_115_.Text = "115"
        Me.CI_115_.UseVisualStyleBackColor = True
        '
        'CI_114_
        '
        Me.CI_114_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_114_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_114_.Location = New System.Drawing.Point(60, 85)
        Me.CI_114_.Name = "CI_114_"
        Me.CI_114_.Size = New System.Drawing.Size(42, 26)
        Me.CI_114_.TabIndex = 161
        Me.CI_114_.Text = "114"
        Me.CI_114_.UseVisualStyleBackColor = True
        '
        'CI_113_
        '
        Me.CI_113_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_113_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_113_.Location = New System.Drawing.Point(60, 57)
        Me.CI_113_.Name = "CI_113_"
        Me.CI_113_.Size = New System.Drawing.Size(42, 26)
        Me.CI_113_.TabIndex = 160
        Me.CI_113_.Text = "113"
        Me.CI_113_.UseVisualStyleBackColor = True
        '
        'CI_112_
        '
        Me.CI_112_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_112_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_112_.Location = New System.Drawing.Point(60, 29)
        Me.CI_112_.Name = "CI_112_"
        Me.CI_112_.Size = New System.Drawing.Size(42, 26)
        Me.CI_112_.TabIndex = 159
        Me.CI_112_.Text = "112"
        Me.CI_112_.UseVisualStyleBackColor = True
        '
        'CI_111_
        '
        Me.CI_111_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_111_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_111_.Location = New System.Drawing.Point(60, 2)
        Me.CI_111_.Name = "CI_111_"
        Me.CI_111_.Size = New System.Drawing.Size(42, 26)
        Me.CI_111_.TabIndex = 158
        Me.CI_111_.Text = "111"
        Me.CI_111_.UseVisualStyleBackColor = True
        '
        'CI_110_
        '
        Me.CI_110_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_110_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_110_.Location = New System.Drawing.Point(4, 252)
        Me.CI_110_.Name = "CI_110_"
        Me.CI_110_.Size = New System.Drawing.Size(42, 26)
        Me.CI_110_.TabIndex = 157
        Me.CI_110_.Text = "110"
        Me.CI_110_.UseVisualStyleBackColor = True
        '
        'CI_109_
        '
        Me.CI_109_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_109_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_109_.Location = New System.Drawing.Point(4, 224)
        Me.CI_109_.Name = "CI_109_"
        Me.CI_109_.Size = New System.Drawing.Size(42, 26)
        Me.CI_109_.TabIndex = 156
        Me.CI_109_.Text = "109"
        Me.CI_109_.UseVisualStyleBackColor = True
        '
        'CI_108_
        '
        Me.CI_108_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_108_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_108_.Location = New System.Drawing.Point(4, 196)
        Me.CI_108_.Name = "CI_108_"
        Me.CI_108_.Size = New System.Drawing.Size(42, 26)
        Me.CI_108_.TabIndex = 155
        Me.CI_108_.Text = "108"
        Me.CI_108_.UseVisualStyleBackColor = True
        '
        'CI_107_
        '
        Me.CI_107_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_107_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_107_.Location = New System.Drawing.Point(4, 168)
        Me.CI_107_.Name = "CI_107_"
        Me.CI_107_.Size = New System.Drawing.Size(42, 26)
        Me.CI_107_.TabIndex = 154
        Me.CI_107_.Text = "107"
        Me.CI_107_.UseVisualStyleBackColor = True
        '
        'CI_106_
        '
        Me.CI_106_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_106_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_106_.Location = New System.Drawing.Point(4, 140)
        Me.CI_106_.Name = "CI_106_"
        Me.CI_106_.Size = New System.Drawing.Size(42, 26)
        Me.CI_106_.TabIndex = 153
        Me.CI_106_.Text = "106"
        Me.CI_106_.UseVisualStyleBackColor = True
        '
        'CI_105_
        '
        Me.CI_105_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_105_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_105_.Location = New System.Drawing.Point(4, 112)
        Me.CI_105_.Name = "CI_105_"
        Me.CI_105_.Size = New System.Drawing.Size(42, 26)
        Me.CI_105_.TabIndex = 152
        Me.CI_105_.Text = "105"
        Me.CI_105_.UseVisualStyleBackColor = True
        '
        'CI_104_
        '
        Me.CI_104_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_104_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_104_.Location = New System.Drawing.Point(4, 85)
        Me.CI_104_.Name = "CI_104_"
        Me.CI_104_.Size = New System.Drawing.Size(42, 26)
        Me.CI_104_.TabIndex = 151
        Me.CI_104_.Text = "104"
        Me.CI_104_.UseVisualStyleBackColor = True
        '
        'CI_103_
        '
        Me.CI_103_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_103_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_103_.Location = New System.Drawing.Point(4, 57)
        Me.CI_103_.Name = "CI_103_"
        Me.CI_103_.Size = New System.Drawing.Size(42, 26)
        Me.CI_103_.TabIndex = 150
        Me.CI_103_.Text = "103"
        Me.CI_103_.UseVisualStyleBackColor = True
        '
        'CI_102_
        '
        Me.CI_102_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_102_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_102_.Location = New System.Drawing.Point(4, 29)
        Me.CI_102_.Name = "CI_102_"
        Me.CI_102_.Size = New System.Drawing.Size(42, 26)
        Me.CI_102_.TabIndex = 149
        Me.CI_102_.Text = "102"
        Me.CI_102_.UseVisualStyleBackColor = True
        '
        'CI_101_
        '
        Me.CI_101_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_101_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_101_.Location = New System.Drawing.Point(4, 2)
        Me.CI_101_.Name = "CI_101_"
        Me.CI_101_.Size = New System.Drawing.Size(42, 26)
        Me.CI_101_.TabIndex = 148
        Me.CI_101_.Text = "101"
        Me.CI_101_.UseVisualStyleBackColor = True
        '
        'AddPanelForCC3
        '
        Me.AddPanelForCC3.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanelForCC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanelForCC3.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.AddPanelForCC3.Controls.Add(Me.CI_200_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_199_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_198_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_197_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_196_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_195_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_194_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_193_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_192_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_191_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_190_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_189_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_188_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_187_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_186_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_185_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_184_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_183_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_182_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_181_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_180_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_179_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_178_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_177_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_176_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_175_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_174_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_173_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_172_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_171_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_170_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_169_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_168_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_167_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_166_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_165_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_164_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_163_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_162_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_161_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_160_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_159_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_158_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_157_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_156_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_155_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_154_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_153_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_152_)
        Me.AddPanelForCC3.Controls.Add(Me.CI_151_)
        Me.AddPanelForCC3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanelForCC3.Location = New System.Drawing.Point(828, 33)
        Me.AddPanelForCC3.Name = "AddPanelForCC3"
        Me.AddPanelForCC3.Size = New System.Drawing.Size(273, 284)
        Me.AddPanelForCC3.TabIndex = 207
        '
        'CI_200_
        '
        Me.CI_200_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_200_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_200_.Location = New System.Drawing.Point(226, 252)
        Me.CI_200_.Name = "CI_200_"
        Me.CI_200_.Size = New System.Drawing.Size(42, 26)
        Me.CI_200_.TabIndex = 197
        Me.CI_200_.Text = "200"
        Me.CI_200_.UseVisualStyleBackColor = True
        '
        'CI_199_
        '
        Me.CI_199_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_199_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_199_.Location = New System.Drawing.Point(226, 224)
        Me.CI_199_.Name = "CI_199_"
        Me.CI_199_.Size = New System.Drawing.Size(42, 26)
        Me.CI_199_.TabIndex = 196
        Me.CI_199_.Text = "199"
        Me.CI_199_.UseVisualStyleBackColor = True
        '
        'CI_198_
        '
        Me.CI_198_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_198_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_198_.Location = New System.Drawing.Point(226, 196)
        Me.CI_198_.Name = "CI_198_"
        Me.CI_198_.Size = New System.Drawing.Size(42, 26)
        Me.CI_198_.TabIndex = 195
        Me.CI_198_.Text = "198"
        Me.CI_198_.UseVisualStyleBackColor = True
        '
        'CI_197_
        '
        Me.CI_197_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_197_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_197_.Location = New System.Drawing.Point(226, 168)
        Me.CI_197_.Name = "CI_197_"
        Me.CI_197_.Size = New System.Drawing.Size(42, 26)
        Me.CI_197_.TabIndex = 194
        Me.CI_197_.Text = "197"
        Me.CI_197_.UseVisualStyleBackColor = True
        '
        'CI_196_
        '
        Me.CI_196_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_196_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_196_.Location = New System.Drawing.Point(226, 140)
        Me.CI_196_.Name = "CI_196_"
        Me.CI_196_.Size = New System.Drawing.Size(42, 26)
        Me.CI_196_.TabIndex = 193
        Me.CI_196_.Text = "196"
        Me.CI_196_.UseVisualStyleBackColor = True
        '
        'CI_195_
        '
        Me.CI_195_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_195_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_195_.Location = New System.Drawing.Point(226, 112)
        Me.CI_195_.Name = "CI_195_"
        Me.CI_195_.Size = New System.Drawing.Size(42, 26)
        Me.CI_195_.TabIndex = 192
        Me.CI_195_.Text = "195"
        Me.CI_195_.UseVisualStyleBackColor = True
        '
        'CI_194_
        '
        Me.CI_194_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_194_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_194_.Location = New System.Drawing.Point(226, 85)
        Me.CI_194_.Name = "CI_194_"
        Me.CI_194_.Size = New System.Drawing.Size(42, 26)
        Me.CI_194_.TabIndex = 191
        Me.CI_194_.Text = "194"
        Me.CI_194_.UseVisualStyleBackColor = True
        '
        'CI_193_
        '
        Me.CI_193_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_193_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_193_.Location = New System.Drawing.Point(226, 57)
        Me.CI_193_.Name = "CI_193_"
        Me.CI_193_.Size = New System.Drawing.Size(42, 26)
        Me.CI_193_.TabIndex = 190
        Me.CI_193_.Text = "193"
        Me.CI_193_.UseVisualStyleBackColor = True
        '
        'CI_192_
        '
        Me.CI_192_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_192_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_192_.Location = New System.Drawing.Point(226, 29)
        Me.CI_192_.Name = "CI_192_"
        Me.CI_192_.Size = New System.Drawing.Size(42, 26)
        Me.CI_192_.TabIndex = 189
        Me.CI_192_.Text = "192"
        Me.CI_192_.UseVisualStyleBackColor = True
        '
        'CI_191_
        '
        Me.CI_191_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_191_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_191_.Location = New System.Drawing.Point(226, 2)
        Me.CI_191_.Name = "CI_191_"
        Me.CI_191_.Size = New System.Drawing.Size(42, 26)
        Me.CI_191_.TabIndex = 188
        Me.CI_191_.Text = "191"
        Me.CI_191_.UseVisualStyleBackColor = True
        '
        'CI_190_
        '
        Me.CI_190_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_190_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_190_.Location = New System.Drawing.Point(170, 252)
        Me.CI_190_.Name = "CI_190_"
        Me.CI_190_.Size = New System.Drawing.Size(42, 26)
        Me.CI_190_.TabIndex = 187
        Me.CI_190_.Text = "190"
        Me.CI_190_.UseVisualStyleBackColor = True
        '
        'CI_189_
        '
        Me.CI_189_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_189_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_189_.Location = New System.Drawing.Point(170, 224)
        Me.CI_189_.Name = "CI_189_"
        Me.CI_189_.Size = New System.Drawing.Size(42, 26)
        Me.CI_189_.TabIndex = 186
        Me.CI_189_.Text = "189"
        Me.CI_189_.UseVisualStyleBackColor = True
        '
        'CI_188_
        '
        Me.CI_188_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_188_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_188_.Location = New System.Drawing.Point(170, 196)
        Me.CI_188_.Name = "CI_188_"
        Me.CI_188_.Size = New System.Drawing.Size(42, 26)
        Me.CI_188_.TabIndex = 185
        Me.CI_188_.Text = "188"
        Me.CI_188_.UseVisualStyleBackColor = True
        '
        'CI_187_
        '
        Me.CI_187_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_187_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_187_.Location = New System.Drawing.Point(170, 168)
        Me.CI_187_.Name = "CI_187_"
        Me.CI_187_.Size = New System.Drawing.Size(42, 26)
        Me.CI_187_.TabIndex = 184
        Me.CI_187_.Text = "187"
        Me.CI_187_.UseVisualStyleBackColor = True
        '
        'CI_186_
        '
        Me.CI_186_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_186_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_186_.Location = New System.Drawing.Point(170, 140)
        Me.CI_186_.Name = "CI_186_"
        Me.CI_186_.Size = New System.Drawing.Size(42, 26)
        Me.CI_186_.TabIndex = 183
        Me.CI_186_.Text = "186"
        Me.CI_186_.UseVisualStyleBackColor = True
        '
        'CI_185_
        '
        Me.CI_185_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_185_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_185_.Location = New System.Drawing.Point(170, 112)
        Me.CI_185_.Name = "CI_185_"
        Me.CI_185_.Size = New System.Drawing.Size(42, 26)
        Me.CI_185_.TabIndex = 182
        Me.CI_185_.Text = "185"
        Me.CI_185_.UseVisualStyleBackColor = True
        '
        'CI_184_
        '
        Me.CI_184_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_184_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_184_.Location = New System.Drawing.Point(170, 85)
        Me.CI_184_.Name = "CI_184_"
        Me.CI_184_.Size = New System.Drawing.Size(42, 26)
        Me.CI_184_.TabIndex = 181
        Me.CI_184_.Text = "184"
        Me.CI_184_.UseVisualStyleBackColor = True
        '
        'CI_183_
        '
        Me.CI_183_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_183_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_183_.Location = New System.Drawing.Point(170, 57)
        Me.CI_183_.Name = "CI_183_"
        Me.CI_183_.Size = New System.Drawing.Size(42, 26)
        Me.CI_183_.TabIndex = 180
        Me.CI_183_.Text = "183"
        Me.CI_183_.UseVisualStyleBackColor = True
        '
        'CI_182_
        '
        Me.CI_182_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_182_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_182_.Location = New System.Drawing.Point(170, 29)
        Me.CI_182_.Name = "CI_182_"
        Me.CI_182_.Size = New System.Drawing.Size(42, 26)
        Me.CI_182_.TabIndex = 179
        Me.CI_182_.Text = "182"
        Me.CI_182_.UseVisualStyleBackColor = True
        '
        'CI_181_
        '
        Me.CI_181_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_181_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_181_.Location = New System.Drawing.Point(170, 2)
        Me.CI_181_.Name = "CI_181_"
        Me.CI_181_.Size = New System.Drawing.Size(42, 26)
        Me.CI_181_.TabIndex = 178
        Me.CI_181_.Text = "181"
        Me.CI_181_.UseVisualStyleBackColor = True
    End Sub
End Class
