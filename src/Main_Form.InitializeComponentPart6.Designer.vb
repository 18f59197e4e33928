Imports System.ComponentModel

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'zn11Vc2015_
        '
        Me.zn11Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn11Vc2015_.Location = New System.Drawing.Point(52, 39)
        Me.zn11Vc2015_.Name = "zn11Vc2015_"
        Me.zn11Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn11Vc2015_.TabIndex = 135
        Me.zn11Vc2015_.Text = "11"
        Me.zn11Vc2015_.UseVisualStyleBackColor = True
        Me.zn11Vc2015_.Visible = False
        '
        'zn7Vc2015_
        '
        Me.zn7Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn7Vc2015_.Location = New System.Drawing.Point(334, 5)
        Me.zn7Vc2015_.Name = "zn7Vc2015_"
        Me.zn7Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn7Vc2015_.TabIndex = 134
        Me.zn7Vc2015_.Text = "7"
        Me.zn7Vc2015_.UseVisualStyleBackColor = True
        Me.zn7Vc2015_.Visible = False
        '
        'zn3Vc2015_
        '
        Me.zn3Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn3Vc2015_.Location = New System.Drawing.Point(146, 5)
        Me.zn3Vc2015_.Name = "zn3Vc2015_"
        Me.zn3Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn3Vc2015_.TabIndex = 133
        Me.zn3Vc2015_.Text = "3"
        Me.zn3Vc2015_.UseVisualStyleBackColor = True
        Me.zn3Vc2015_.Visible = False
        '
        'zn14Vc2015_
        '
        Me.zn14Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn14Vc2015_.Location = New System.Drawing.Point(193, 39)
        Me.zn14Vc2015_.Name = "zn14Vc2015_"
        Me.zn14Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn14Vc2015_.TabIndex = 129
        Me.zn14Vc2015_.Text = "14"
        Me.zn14Vc2015_.UseVisualStyleBackColor = True
        Me.zn14Vc2015_.Visible = False
        '
        'zn10Vc2015_
        '
        Me.zn10Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn10Vc2015_.Location = New System.Drawing.Point(4, 39)
        Me.zn10Vc2015_.Name = "zn10Vc2015_"
        Me.zn10Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn10Vc2015_.TabIndex = 128
        Me.zn10Vc2015_.Text = "10"
        Me.zn10Vc2015_.UseVisualStyleBackColor = True
        Me.zn10Vc2015_.Visible = False
        '
        'zn6Vc2015_
        '
        Me.zn6Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn6Vc2015_.Location = New System.Drawing.Point(286, 5)
        Me.zn6Vc2015_.Name = "zn6Vc2015_"
        Me.zn6Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn6Vc2015_.TabIndex = 127
        Me.zn6Vc2015_.Text = "6"
        Me.zn6Vc2015_.UseVisualStyleBackColor = True
        Me.zn6Vc2015_.Visible = False
        '
        'zn2Vc2015_
        '
        Me.zn2Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn2Vc2015_.Location = New System.Drawing.Point(98, 5)
        Me.zn2Vc2015_.Name = "zn2Vc2015_"
        Me.zn2Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn2Vc2015_.TabIndex = 126
        Me.zn2Vc2015_.Text = "2"
        Me.zn2Vc2015_.UseVisualStyleBackColor = True
        Me.zn2Vc2015_.Visible = False
        '
        'zn17Vc2015_
        '
        Me.zn17Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn17Vc2015_.Location = New System.Drawing.Point(335, 39)
        Me.zn17Vc2015_.Name = "zn17Vc2015_"
        Me.zn17Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn17Vc2015_.TabIndex = 120
        Me.zn17Vc2015_.Text = "17"
        Me.zn17Vc2015_.UseVisualStyleBackColor = True
        Me.zn17Vc2015_.Visible = False
        '
        'zn13Vc2015_
        '
        Me.zn13Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn13Vc2015_.Location = New System.Drawing.Point(146, 39)
        Me.zn13Vc2015_.Name = "zn13Vc2015_"
        Me.zn13Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn13Vc2015_.TabIndex = 119
        Me.zn13Vc2015_.Text = "13"
        Me.zn13Vc2015_.UseVisualStyleBackColor = True
        Me.zn13Vc2015_.Visible = False
        '
        'zn9Vc2015_
        '
        Me.zn9Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn9Vc2015_.Location = New System.Drawing.Point(427, 5)
        Me.zn9Vc2015_.Name = "zn9Vc2015_"
        Me.zn9Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn9Vc2015_.TabIndex = 118
        Me.zn9Vc2015_.Text = "9"
        Me.zn9Vc2015_.UseVisualStyleBackColor = True
        Me.zn9Vc2015_.Visible = False
        '
        'zn5Vc2015_
        '
        Me.zn5Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn5Vc2015_.Location = New System.Drawing.Point(239, 5)
        Me.zn5Vc2015_.Name = "zn5Vc2015_"
        Me.zn5Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn5Vc2015_.TabIndex = 117
        Me.zn5Vc2015_.Text = "5"
        Me.zn5Vc2015_.UseVisualStyleBackColor = True
        Me.zn5Vc2015_.Visible = False
        '
        'zn1Vc2015_
        '
        Me.zn1Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn1Vc2015_.Location = New System.Drawing.Point(51, 5)
        Me.zn1Vc2015_.Name = "zn1Vc2015_"
        Me.zn1Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn1Vc2015_.TabIndex = 116
        Me.zn1Vc2015_.Text = "1"
        Me.zn1Vc2015_.UseVisualStyleBackColor = True
        Me.zn1Vc2015_.Visible = False
        '
        'zn0Vc2015_
        '
        Me.zn0Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn0Vc2015_.Location = New System.Drawing.Point(4, 5)
        Me.zn0Vc2015_.Name = "zn0Vc2015_"
        Me.zn0Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn0Vc2015_.TabIndex = 115
        Me.zn0Vc2015_.Text = "0"
        Me.zn0Vc2015_.UseVisualStyleBackColor = True
        Me.zn0Vc2015_.Visible = False
        '
        'labAddrDevice
        '
        Me.labAddrDevice.AutoSize = True
        Me.labAddrDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labAddrDevice.Location = New System.Drawing.Point(928, 525)
        Me.labAddrDevice.Name = "labAddrDevice"
        Me.labAddrDevice.Size = New System.Drawing.Size(48, 20)
        Me.labAddrDevice.TabIndex = 161
        Me.labAddrDevice.Text = "D001"
        Me.labAddrDevice.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.selTypPOO)
        Me.Panel1.Controls.Add(Me.selTypMosk)
        Me.Panel1.Controls.Add(Me.selTypVectAlerts)
        Me.Panel1.Controls.Add(Me.selTypVectAR)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Panel1.Location = New System.Drawing.Point(806, 554)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(450, 33)
        Me.Panel1.TabIndex = 172
        Me.Panel1.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(4, 8)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(55, 24)
        Me.RadioButton1.TabIndex = 180
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Все"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'selTypPOO
        '
        Me.selTypPOO.AutoSize = True
        Me.selTypPOO.Location = New System.Drawing.Point(395, 8)
        Me.selTypPOO.Name = "selTypPOO"
        Me.selTypPOO.Size = New System.Drawing.Size(63, 24)
        Me.selTypPOO.TabIndex = 179
        Me.selTypPOO.TabStop = True
        Me.selTypPOO.Text = "ПОО"
        Me.selTypPOO.UseVisualStyleBackColor = True
        '
        'selTypMosk
        '
        Me.selTypMosk.AutoSize = True
        Me.selTypMosk.Location = New System.Drawing.Point(334, 8)
        Me.selTypMosk.Name = "selTypMosk"
        Me.selTypMosk.Size = New System.Drawing.Size(75, 24)
        Me.selTypMosk.TabIndex = 178
        Me.selTypMosk.TabStop = True
        Me.selTypMosk.Text = "Макет"
        Me.selTypMosk.UseVisualStyleBackColor = True
        '
        'selTypVectAlerts
        '
        Me.selTypVectAlerts.AutoSize = True
        Me.selTypVectAlerts.Location = New System.Drawing.Point(169, 8)
        Me.selTypVectAlerts.Name = "selTypVectAlerts"
        Me.selTypVectAlerts.Size = New System.Drawing.Size(233, 24)
        Me.selTypVectAlerts.TabIndex = 177
        Me.selTypVectAlerts.TabStop = True
        Me.selTypVectAlerts.Text = "ВС-ПК Вектор оповещение"
        Me.selTypVectAlerts.UseVisualStyleBackColor = True
        '
        'selTypVectAR
        '
        Me.selTypVectAR.AutoSize = True
        Me.selTypVectAR.Location = New System.Drawing.Point(52, 8)
        Me.selTypVectAR.Name = "selTypVectAR"
        Me.selTypVectAR.Size = New System.Drawing.Size(160, 24)
        Me.selTypVectAR.TabIndex = 176
        Me.selTypVectAR.TabStop = True
        Me.selTypVectAR.Text = "ВС-ПК Вектор АР"
        Me.selTypVectAR.UseVisualStyleBackColor = True
        '
        'btnUnpinAllZones
        '
        Me.btnUnpinAllZones.Enabled = False
        Me.btnUnpinAllZones.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnUnpinAllZones.Location = New System.Drawing.Point(869, 484)
        Me.btnUnpinAllZones.Name = "btnUnpinAllZones"
        Me.btnUnpinAllZones.Size = New System.Drawing.Size(192, 38)
        Me.btnUnpinAllZones.TabIndex = 177
        Me.btnUnpinAllZones.Text = "Отвязать все зоны"
        Me.btnUnpinAllZones.UseVisualStyleBackColor = True
        '
        'totalForChInd
        '
        Me.totalForChInd.AutoSize = True
        Me.totalForChInd.BackColor = System.Drawing.SystemColors.Window
        Me.totalForChInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totalForChInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.totalForChInd.ForeColor = System.Drawing.Color.Black
        Me.totalForChInd.Location = New System.Drawing.Point(179, 11)
        Me.totalForChInd.MinimumSize = New System.Drawing.Size(470, 24)
        Me.totalForChInd.Name = "totalForChInd"
        Me.totalForChInd.Size = New System.Drawing.Size(470, 24)
        Me.totalForChInd.TabIndex = 178
        Me.totalForChInd.Text = "Канал Инд. + Прибор + N Зоны"
        '
        'labZonaVectorAR
        '
        Me.labZonaVectorAR.AutoSize = True
        Me.labZonaVectorAR.BackColor = System.Drawing.SystemColors.Control
        Me.labZonaVectorAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labZonaVectorAR.Location = New System.Drawing.Point(1114, 15)
        Me.labZonaVectorAR.Name = "labZonaVectorAR"
        Me.labZonaVectorAR.Size = New System.Drawing.Size(22, 20)
        Me.labZonaVectorAR.TabIndex = 177
        Me.labZonaVectorAR.Text = " 1"
        Me.labZonaVectorAR.Visible = False
        '
        'AddPanel2
        '
        Me.AddPanel2.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanel2.Controls.Add(Me.CI150)
        Me.AddPanel2.Controls.Add(Me.CI149)
        Me.AddPanel2.Controls.Add(Me.CI148)
        Me.AddPanel2.Controls.Add(Me.CI147)
        Me.AddPanel2.Controls.Add(Me.CI146)
        Me.AddPanel2.Controls.Add(Me.CI145)
        Me.AddPanel2.Controls.Add(Me.CI144)
        Me.AddPanel2.Controls.Add(Me.CI143)
        Me.AddPanel2.Controls.Add(Me.CI142)
        Me.AddPanel2.Controls.Add(Me.CI141)
        Me.AddPanel2.Controls.Add(Me.CI140)
        Me.AddPanel2.Controls.Add(Me.CI139)
        Me.AddPanel2.Controls.Add(Me.CI138)
        Me.AddPanel2.Controls.Add(Me.CI137)
        Me.AddPanel2.Controls.Add(Me.CI136)
        Me.AddPanel2.Controls.Add(Me.CI135)
        Me.AddPanel2.Controls.Add(Me.CI134)
        Me.AddPanel2.Controls.Add(Me.CI133)
        Me.AddPanel2.Controls.Add(Me.CI132)
        Me.AddPanel2.Controls.Add(Me.CI131)
        Me.AddPanel2.Controls.Add(Me.CI130)
        Me.AddPanel2.Controls.Add(Me.CI129)
        Me.AddPanel2.Controls.Add(Me.CI128)
        Me.AddPanel2.Controls.Add(Me.CI127)
        Me.AddPanel2.Controls.Add(Me.CI126)
        Me.AddPanel2.Controls.Add(Me.CI125)
        Me.AddPanel2.Controls.Add(Me.CI124)
        Me.AddPanel2.Controls.Add(Me.CI123)
        Me.AddPanel2.Controls.Add(Me.CI122)
        Me.AddPanel2.Controls.Add(Me.CI121)
        Me.AddPanel2.Controls.Add(Me.CI120)
        Me.AddPanel2.Controls.Add(Me.CI119)
        Me.AddPanel2.Controls.Add(Me.CI118)
        Me.AddPanel2.Controls.Add(Me.CI117)
        Me.AddPanel2.Controls.Add(Me.CI116)
        Me.AddPanel2.Controls.Add(Me.CI115)
        Me.AddPanel2.Controls.Add(Me.CI114)
        Me.AddPanel2.Controls.Add(Me.CI113)
        Me.AddPanel2.Controls.Add(Me.CI112)
        Me.AddPanel2.Controls.Add(Me.CI111)
        Me.AddPanel2.Controls.Add(Me.CI110)
        Me.AddPanel2.Controls.Add(Me.CI109)
        Me.AddPanel2.Controls.Add(Me.CI108)
        Me.AddPanel2.Controls.Add(Me.CI107)
        Me.AddPanel2.Controls.Add(Me.CI106)
        Me.AddPanel2.Controls.Add(Me.CI105)
        Me.AddPanel2.Controls.Add(Me.CI104)
        Me.AddPanel2.Controls.Add(Me.CI103)
        Me.AddPanel2.Controls.Add(Me.CI102)
        Me.AddPanel2.Controls.Add(Me.CI101)
        Me.AddPanel2.Enabled = False
        Me.AddPanel2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanel2.Location = New System.Drawing.Point(556, 44)
        Me.AddPanel2.Name = "AddPanel2"
        Me.AddPanel2.Size = New System.Drawing.Size(275, 281)
        Me.AddPanel2.TabIndex = 132
        '
        'CI150
        '
        Me.CI150.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI150.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI150.Location = New System.Drawing.Point(227, 250)
        Me.CI150.Name = "CI150"
        Me.CI150.Size = New System.Drawing.Size(42, 26)
        Me.CI150.TabIndex = 197
        Me.CI150.Text = "150"
        Me.CI150.UseVisualStyleBackColor = True
        '
        'ContextMenuStripChanelIndic
        '
        Me.ContextMenuStripChanelIndic.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemUndock, Me.ToolStripMenuItemFix, Me.ToolStripMenuItemUndockAllZones})
        Me.ContextMenuStripChanelIndic.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ContextMenuStripChanelIndic.Name = "ContextMenuStripForRichEditMy"
        Me.ContextMenuStripChanelIndic.Size = New System.Drawing.Size(226, 70)
        Me.ContextMenuStripChanelIndic.Text = "Каналы Индикации"
        '
        'ToolStripMenuItemUndock
        '
        Me.ToolStripMenuItemUndock.Name = "ToolStripMenuItemUndock"
        Me.ToolStripMenuItemUndock.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItemUndock.Text = "Отвязать"
        '
        'ToolStripMenuItemFix
        '
        Me.ToolStripMenuItemFix.Name = "ToolStripMenuItemFix"
        Me.ToolStripMenuItemFix.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItemFix.Text = "Привязать"
        '
        'ToolStripMenuItemUndockAllZones
        '
        Me.ToolStripMenuItemUndockAllZones.Name = "ToolStripMenuItemUndockAllZones"
        Me.ToolStripMenuItemUndockAllZones.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItemUndockAllZones.Text = "Отвязать все зоны прибора"
        Me.ToolStripMenuItemUndockAllZones.Visible = False
        '
        'CI149
        '
        Me.CI149.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI149.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI149.Location = New System.Drawing.Point(227, 222)
        Me.CI149.Name = "CI149"
        Me.CI149.Size = New System.Drawing.Size(42, 26)
        Me.CI149.TabIndex = 196
        Me.CI149.Text = "149"
        Me.CI149.UseVisualStyleBackColor = True
        '
        'CI148
        '
        Me.CI148.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI148.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI148.Location = New System.Drawing.Point(227, 194)
        Me.CI148.Name = "CI148"
        Me.CI148.Size = New System.Drawing.Size(42, 26)
        Me.CI148.TabIndex = 195
        Me.CI148.Text = "148"
        Me.CI148.UseVisualStyleBackColor = True
        '
        'CI147
        '
        Me.CI147.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI147.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI147.Location = New System.Drawing.Point(227, 167)
        Me.CI147.Name = "CI147"
        Me.CI147.Size = New System.Drawing.Size(42, 26)
        Me.CI147.TabIndex = 194
        Me.CI147.Text = "147"
        Me.CI147.UseVisualStyleBackColor = True
        '
        'CI146
        '
        Me.CI146.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI146.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI146.Location = New System.Drawing.Point(227, 139)
        Me.CI146.Name = "CI146"
        Me.CI146.Size = New System.Drawing.Size(42, 26)
        Me.CI146.TabIndex = 193
        Me.CI146.Text = "146"
        Me.CI146.UseVisualStyleBackColor = True
        '
        'CI145
        '
        Me.CI145.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI145.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI145.Location = New System.Drawing.Point(227, 112)
        Me.CI145.Name = "CI145"
        Me.CI145.Size = New System.Drawing.Size(42, 26)
        Me.CI145.TabIndex = 192
        Me.CI145.Text = "145"
        Me.CI145.UseVisualStyleBackColor = True
        '
        'CI144
        '
        Me.CI144.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI144.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI144.Location = New System.Drawing.Point(227, 85)
        Me.CI144.Name = "CI144"
        Me.CI144.Size = New System.Drawing.Size(42, 26)
        Me.CI144.TabIndex = 191
        Me.CI144.Text = "144"
        Me.CI144.UseVisualStyleBackColor = True
        '
        'CI143
        '
        Me.CI143.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI143.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI143.Location = New System.Drawing.Point(227, 58)
        Me.CI143.Name = "CI143"
        Me.CI143.Size = New System.Drawing.Size(42, 26)
        Me.CI143.TabIndex = 190
        Me.CI143.Text = "143"
        Me.CI143.UseVisualStyleBackColor = True
        '
        'CI142
        '
        Me.CI142.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI142.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI142.Location = New System.Drawing.Point(227, 30)
        Me.CI142.Name = "CI142"
        Me.CI142.Size = New System.Drawing.Size(42, 26)
        Me.CI142.TabIndex = 189
        Me.CI142.Text = "142"
        Me.CI142.UseVisualStyleBackColor = True
        '
        'CI141
        '
        Me.CI141.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI141.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI141.Location = New System.Drawing.Point(227, 3)
        Me.CI141.Name = "CI141"
        Me.CI141.Size = New System.Drawing.Size(42, 26)
        Me.CI141.TabIndex = 188
        Me.CI141.Text = "141"
        Me.CI141.UseVisualStyleBackColor = True
        '
        'CI140
        '
        Me.CI140.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI140.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI140.Location = New System.Drawing.Point(171, 250)
        Me.CI140.Name = "CI140"
        Me.CI140.Size = New System.Drawing.Size(42, 26)
        Me.CI140.TabIndex = 187
        Me.CI140.Text = "140"
        Me.CI140.UseVisualStyleBackColor = True
        '
        'CI139
        '
        Me.CI139.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI139.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI139.Location = New System.Drawing.Point(171, 222)
        Me.CI139.Name = "CI139"
        Me.CI139.Size = New System.Drawing.Size(42, 26)
        Me.CI139.TabIndex = 186
        Me.CI139.Text = "139"
        Me.CI139.UseVisualStyleBackColor = True
        '
        'CI138
        '
        Me.CI138.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI138.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI138.Location = New System.Drawing.Point(171, 194)
        Me.CI138.Name = "CI138"
        Me.CI138.Size = New System.Drawing.Size(42, 26)
        Me.CI138.TabIndex = 185
        Me.CI138.Text = "138"
        Me.CI138.UseVisualStyleBackColor = True
        '
        'CI137
        '
        Me.CI137.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI137.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI137.Location = New System.Drawing.Point(171, 167)
        Me.CI137.Name = "CI137"
        Me.CI137.Size = New System.Drawing.Size(42, 26)
        Me.CI137.TabIndex = 184
        Me.CI137.Text = "137"
        Me.CI137.UseVisualStyleBackColor = True
        '
        'CI136
        '
        Me.CI136.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI136.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI136.Location = New System.Drawing.Point(171, 139)
        Me.CI136.Name = "CI136"
        Me.CI136.Size = New System.Drawing.Size(42, 26)
        Me.CI136.TabIndex = 183
        Me.CI136.Text = "136"
        Me.CI136.UseVisualStyleBackColor = True
        '
        'CI135
        '
        Me.CI135.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI135.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI135.Location = New System.Drawing.Point(171, 112)
        Me.CI135.Name = "CI135"
        Me.CI135.Size = New System.Drawing.Size(42, 26)
        Me.CI135.TabIndex = 182
        Me.CI135.Text = "135"
        Me.CI135.UseVisualStyleBackColor = True
        '
        'CI134
        '
        Me.CI134.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI134.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI134.Location = New System.Drawing.Point(171, 85)
        Me.CI134.Name = "CI134"
        Me.CI134.Size = New System.Drawing.Size(42, 26)
        Me.CI134.TabIndex = 181
        Me.CI134.Text = "134"
        Me.CI134.UseVisualStyleBackColor = True
        '
        'CI133
        '
        Me.CI133.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI133.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI133.Location = New System.Drawing.Point(171, 58)
        Me.CI133.Name = "CI133"
        Me.CI133.Size = New System.Drawing.Size(42, 26)
        Me.CI133.TabIndex = 180
        Me.CI133.Text = "133"
        Me.CI133.UseVisualStyleBackColor = True
        '
        'CI132
        '
        Me.CI132.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI132.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI132.Location = New System.Drawing.Point(171, 30)
        Me.CI132.Name = "CI132"
        Me.CI132.Size = New System.Drawing.Size(42, 26)
        Me.CI132.TabIndex = 179
        Me.CI132.Text = "132"
        Me.CI132.UseVisualStyleBackColor = True
        '
        'CI131
        '
        Me.CI131.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI131.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI131.Location = New System.Drawing.Point(171, 3)
        Me.CI131.Name = "CI131"
        Me.CI131.Size = New System.Drawing.Size(42, 26)
        Me.CI131.TabIndex = 178
        Me.CI131.Text = "131"
        Me.CI131.UseVisualStyleBackColor = True
        '
        'CI130
        '
        Me.CI130.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI130.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI130.Location = New System.Drawing.Point(116, 250)
        Me.CI130.Name = "CI130"
        Me.CI130.Size = New System.Drawing.Size(42, 26)
        Me.CI130.TabIndex = 177
        Me.CI130.Text = "130"
        Me.CI130.UseVisualStyleBackColor = True
        '
        'CI129
        '
        Me.CI129.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI129.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI129.Location = New System.Drawing.Point(116, 222)
        Me.CI129.Name = "CI129"
        Me.CI129.Size = New System.Drawing.Size(42, 26)
        Me.CI129.TabIndex = 176
        Me.CI129.Text = "129"
        Me.CI129.UseVisualStyleBackColor = True
        '
        'CI128
        '
        Me.CI128.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI128.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI128.Location = New System.Drawing.Point(116, 194)
        Me.CI128.Name = "CI128"
        Me.CI128.Size = New System.Drawing.Size(42, 26)
        Me.CI128.TabIndex = 175
        Me.CI128.Text = "128"
        Me.CI128.UseVisualStyleBackColor = True
        '
        'CI127
        '
        Me.CI127.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI127.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI127.Location = New System.Drawing.Point(116, 167)
        Me.CI127.Name = "CI127"
        Me.CI127.Size = New System.Drawing.Size(42, 26)
        Me.CI127.TabIndex = 174
        Me.CI127.Text = "127"
        Me.CI127.UseVisualStyleBackColor = True
        '
        'CI126
        '
        Me.CI126.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI126.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI126.Location = New System.Drawing.Point(116, 139)
        Me.CI126.Name = "CI126"
        Me.CI126.Size = New System.Drawing.Size(42, 26)
        Me.CI126.TabIndex = 173
        Me.CI126.Text = "126"
        Me.CI126.UseVisualStyleBackColor = True
        '
        'CI125
        '
        Me.CI125.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI125.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI125.Location = New System.Drawing.Point(116, 112)
        Me.CI125.Name = "CI125"
        Me.CI125.Size = New System.Drawing.Size(42, 26)
        Me.CI125.TabIndex = 172
        Me.CI125.Text = "125"
        Me.CI125.UseVisualStyleBackColor = True
        '
        'CI124
        '
        Me.CI124.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI124.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI124.Location = New System.Drawing.Point(116, 85)
        Me.CI124.Name = "CI124"
        Me.CI124.Size = New System.Drawing.Size(42, 26)
        Me.CI124.TabIndex = 171
        Me.CI124.Text = "124"
        Me.CI124.UseVisualStyleBackColor = True
        '
        'CI123
        '
        Me.CI123.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI123.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI123.Location = New System.Drawing.Point(116, 58)
        Me.CI123.Name = "CI123"
        Me.CI123.Size = New System.Drawing.Size(42, 26)
        Me.CI123.TabIndex = 170
        Me.CI123.Text = "123"
        Me.CI123.UseVisualStyleBackColor = True
        '
        'CI122
        '
        Me.CI122.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI122.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI122.Location = New System.Drawing.Point(116, 30)
        Me.CI122.Name = "CI122"
        Me.CI122.Size = New System.Drawing.Size(42, 26)
        Me.CI122.TabIndex = 169
        Me.CI122.Text = "122"
        Me.CI122.UseVisualStyleBackColor = True
        '
        'CI121
        '
        Me.CI121.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI121.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI121.Location = New System.Drawing.Point(116, 3)
        Me.CI121.Name = "CI121"
        Me.CI121.Size = New System.Drawing.Size(42, 26)
        Me.CI121.TabIndex = 168
        Me.CI121.Text = "121"
        Me.CI121.UseVisualStyleBackColor = True
        '
        'CI120
        '
        Me.CI120.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI120.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI120.Location = New System.Drawing.Point(60, 250)
        Me.CI120.Name = "CI120"
        Me.CI120.Size = New System.Drawing.Size(42, 26)
        Me.CI120.TabIndex = 167
        Me.CI120.Text = "120"
        Me.CI120.UseVisualStyleBackColor = True
        '
        'CI119
        '
        Me.CI119.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI119.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI119.Location = New System.Drawing.Point(60, 222)
        Me.CI119.Name = "CI119"
        Me.CI119.Size = New System.Drawing.Size(42, 26)
        Me.CI119.TabIndex = 166
        Me.CI119.Text = "119"
        Me.CI119.UseVisualStyleBackColor = True
        '
        'CI118
        '
        Me.CI118.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI118.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI118.Location = New System.Drawing.Point(60, 194)
        Me.CI118.Name = "CI118"
        Me.CI118.Size = New System.Drawing.Size(42, 26)
        Me.CI118.TabIndex = 165
        Me.CI118.Text = "118"
        Me.CI118.UseVisualStyleBackColor = True
        '
        'CI117
        '
        Me.CI117.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI117.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI117.Location = New System.Drawing.Point(60, 167)
        Me.CI117.Name = "CI117"
        Me.CI117.Size = New System.Drawing.Size(42, 26)
        Me.CI117.TabIndex = 164
        Me.CI117.Text = "117"
        Me.CI117.UseVisualStyleBackColor = True
        '
        'CI116
        '
        Me.CI116.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI116.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI116.Location = New System.Drawing.Point(60, 139)
        Me.CI116.Name = "CI116"
        Me.CI116.Size = New System.Drawing.Size(42, 26)
        Me.CI116.TabIndex = 163
        Me.CI116.Text = "116"
        Me.CI116.UseVisualStyleBackColor = True
        '
        'CI115
        '
        Me.CI115.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI115.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI115.Location = New System.Drawing.Point(60, 112)
        Me.CI115.Name = "CI115"
        Me.CI115.Size = New System.Drawing.Size(42, 26)
        Me.CI115.TabIndex = 162
        Me.CI115.Text = "115"
        Me.CI115.UseVisualStyleBackColor = True
        '
        'CI114
        '
        Me.CI114.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI114.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI114.Location = New System.Drawing.Point(60, 85)
        Me.CI114.Name = "CI114"
        Me.CI114.Size = New System.Drawing.Size(42, 26)
        Me.CI114.TabIndex = 161
        Me.CI114.Text = "114"
        Me.CI114.UseVisualStyleBackColor = True
        '
        'CI113
        '
        Me.CI113.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI113.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI113.Location = New System.Drawing.Point(60, 58)
        Me.CI113.Name = "CI113"
        Me.CI113.Size = New System.Drawing.Size(42, 26)
        Me.CI113.TabIndex = 160
        Me.CI113.Text = "113"
        Me.CI113.UseVisualStyleBackColor = True
        '
        'CI112
        '
        Me.CI112.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI112.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI112.Location = New System.Drawing.Point(60, 30)
        Me.CI112.Name = "CI112"
        Me.CI112.Size = New System.Drawing.Size(42, 26)
        Me.CI112.TabIndex = 159
        Me.CI112.Text = "112"
        Me.CI112.UseVisualStyleBackColor = True
        '
        'CI111
        '
        Me.CI111.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI111.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI111.Location = New System.Drawing.Point(60, 3)
        Me.CI111.Name = "CI111"
        Me.CI111.Size = New System.Drawing.Size(41, 26)
        Me.CI111.TabIndex = 158
        Me.CI111.Text = "111"
        Me.CI111.UseVisualStyleBackColor = True
        '
        'CI110
        '
        Me.CI110.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI110.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI110.Location = New System.Drawing.Point(4, 250)
        Me.CI110.Name = "CI110"
        Me.CI110.Size = New System.Drawing.Size(42, 26)
        Me.CI110.TabIndex = 157
        Me.CI110.Text = "110"
        Me.CI110.UseVisualStyleBackColor = True
        '
        'CI109
        '
        Me.CI109.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI109.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI109.Location = New System.Drawing.Point(4, 222)
        Me.CI109.Name = "CI109"
        Me.CI109.Size = New System.Drawing.Size(42, 26)
        Me.CI109.TabIndex = 156
        Me.CI109.Text = "109"
        Me.CI109.UseVisualStyleBackColor = True
        '
        'CI108
        '
        Me.CI108.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI108.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI108.Location = New System.Drawing.Point(4, 194)
        Me.CI108.Name = "CI108"
        Me.CI108.Size = New System.Drawing.Size(42, 26)
        Me.CI108.TabIndex = 155
        Me.CI108.Text = "108"
        Me.CI108.UseVisualStyleBackColor = True
        '
        'CI107
        '
        Me.CI107.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI107.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI107.Location = New System.Drawing.Point(4, 167)
        Me.CI107.Name = "CI107"
        Me.CI107.Size = New System.Drawing.Size(42, 26)
        Me.CI107.TabIndex = 154
        Me.CI107.Text = "107"
        Me.CI107.UseVisualStyleBackColor = True
        '
        'CI106
        '
        Me.CI106.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI106.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI106.Location = New System.Drawing.Point(4, 139)
        Me.CI106.Name = "CI106"
        Me.CI106.Size = New System.Drawing.Size(42, 26)
        Me.CI106.TabIndex = 153
        Me.CI106.Text = "106"
        Me.CI106.UseVisualStyleBackColor = True
        '
        'CI105
        '
        Me.CI105.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI105.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI105.Location = New System.Drawing.Point(4, 112)
        Me.CI105.Name = "CI105"
        Me.CI105.Size = New System.Drawing.Size(42, 26)
        Me.CI105.TabIndex = 152
        Me.CI105.Text = "105"
        Me.CI105.UseVisualStyleBackColor = True
        '
        'CI104
        '
        Me.CI104.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI104.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI104.Location = New System.Drawing.Point(4, 85)
        Me.CI104.Name = "CI104"
        Me.CI104.Size = New System.Drawing.Size(42, 26)
        Me.CI104.TabIndex = 151
        Me.CI104.Text = "104"
        Me.CI104.UseVisualStyleBackColor = True
        '
        'CI103
        '
        Me.CI103.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI103.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI103.Location = New System.Drawing.Point(4, 58)
        Me.CI103.Name = "CI103"
        Me.CI103.Size = New System.Drawing.Size(42, 26)
        Me.CI103.TabIndex = 150
        Me.CI103.Text = "103"
        Me.CI103.UseVisualStyleBackColor = True
        '
        'CI102
        '
        Me.CI102.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI102.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI102.Location = New System.Drawing.Point(4, 30)
        Me.CI102.Name = "CI102"
        Me.CI102.Size = New System.Drawing.Size(42, 26)
        Me.CI102.TabIndex = 149
        Me.CI102.Text = "102"
        Me.CI102.UseVisualStyleBackColor = True
        '
        'CI101
        '
        Me.CI101.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI101.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI101.Location = New System.Drawing.Point(4, 3)
        Me.CI101.Name = "CI101"
        Me.CI101.Size = New System.Drawing.Size(42, 26)
        Me.CI101.TabIndex = 148
        Me.CI101.Text = "101"
        Me.CI101.UseVisualStyleBackColor = True
        '
        'AddPanel3
        '
        Me.AddPanel3.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanel3.Controls.Add(Me.CI200)
        Me.AddPanel3.Controls.Add(Me.CI199)
        Me.AddPanel3.Controls.Add(Me.CI198)
        Me.AddPanel3.Controls.Add(Me.CI197)
        Me.AddPanel3.Controls.Add(Me.CI196)
        Me.AddPanel3.Controls.Add(Me.CI195)
        Me.AddPanel3.Controls.Add(Me.CI194)
        Me.AddPanel3.Controls.Add(Me.CI193)
        Me.AddPanel3.Controls.Add(Me.CI192)
        Me.AddPanel3.Controls.Add(Me.CI191)
        Me.AddPanel3.Controls.Add(Me.CI190)
        Me.AddPanel3.Controls.Add(Me.CI189)
        Me.AddPanel3.Controls.Add(Me.CI188)
        Me.AddPanel3.Controls.Add(Me.CI187)
        Me.AddPanel3.Controls.Add(Me.CI186)
        Me.AddPanel3.Controls.Add(Me.CI185)
        Me.AddPanel3.Controls.Add(Me.CI184)
        Me.AddPanel3.Controls.Add(Me.CI183)
        Me.AddPanel3.Controls.Add(Me.CI182)
        Me.AddPanel3.Controls.Add(Me.CI181)
        Me.AddPanel3.Controls.Add(Me.CI180)
        Me.AddPanel3.Controls.Add(Me.CI179)
        Me.AddPanel3.Controls.Add(Me.CI178)
        Me.AddPanel3.Controls.Add(Me.CI177)
        Me.AddPanel3.Controls.Add(Me.CI176)
        Me.AddPanel3.Controls.Add(Me.CI175)
        Me.AddPanel3.Controls.Add(Me.CI174)
        Me.AddPanel3.Controls.Add(Me.CI173)
        Me.AddPanel3.Controls.Add(Me.CI172)
        Me.AddPanel3.Controls.Add(Me.CI171)
        Me.AddPanel3.Controls.Add(Me.CI170)
        Me.AddPanel3.Controls.Add(Me.CI169)
        Me.AddPanel3.Controls.Add(Me.CI168)
        Me.AddPanel3.Controls.Add(Me.CI167)
        Me.AddPanel3.Controls.Add(Me.CI166)
        Me.AddPanel3.Controls.Add(Me.CI165)
        Me.AddPanel3.Controls.Add(Me.CI164)
        Me.AddPanel3.Controls.Add(Me.CI163)
        Me.AddPanel3.Controls.Add(Me.CI162)
        Me.AddPanel3.Controls.Add(Me.CI161)
        Me.AddPanel3.Controls.Add(Me.CI160)
        Me.AddPanel3.Controls.Add(Me.CI159)
        Me.AddPanel3.Controls.Add(Me.CI158)
        Me.AddPanel3.Controls.Add(Me.CI157)
        Me.AddPanel3.Controls.Add(Me.CI156)
        Me.AddPanel3.Controls.Add(Me.CI155)
        Me.AddPanel3.Controls.Add(Me.CI154)
        Me.AddPanel3.Controls.Add(Me.CI153)
        Me.AddPanel3.Controls.Add(Me.CI152)
        Me.AddPanel3.Controls.Add(Me.CI151)
        Me.AddPanel3.Enabled = False
        Me.AddPanel3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanel3.Location = New System.Drawing.Point(831, 44)
        Me.AddPanel3.Name = "AddPanel3"
        Me.AddPanel3.Size = New System.Drawing.Size(275, 281)
        Me.AddPanel3.TabIndex = 131
        '
        'CI200
        '
        Me.CI200.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI200.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI200.Location = New System.Drawing.Point(227, 250)
        Me.CI200.Name = "CI200"
        Me.CI200.Size = New System.Drawing.Size(42, 26)
        Me.CI200.TabIndex = 197
        Me.CI200.Text = "200"
        Me.CI200.UseVisualStyleBackColor = True
        '
        'CI199
        '
        Me.CI199.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI199.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI199.Location = New System.Drawing.Point(227, 222)
        Me.CI199.Name = "CI199"
        Me.CI199.Size = New System.Drawing.Size(42, 26)
        Me.CI199.TabIndex = 196
        Me.CI199.Text = "199"
        Me.CI199.UseVisualStyleBackColor = True
        '
        'CI198
        '
        Me.CI198.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI198.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI198.Location = New System.Drawing.Point(227, 194)
        Me.CI198.Name = "CI198"
        Me.CI198.Size = New System.Drawing.Size(42, 26)
        Me.CI198.TabIndex = 195
        Me.CI198.Text = "198"
        Me.CI198.UseVisualStyleBackColor = True
        '
        'CI197
        '
        Me.CI197.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI197.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI197.Location = New System.Drawing.Point(227, 167)
        Me.CI197.Name = "CI197"
        Me.CI197.Size = New System.Drawing.Size(42, 26)
        Me.CI197.TabIndex = 194
        Me.CI197.Text = "197"
        Me.CI197.UseVisualStyleBackColor = True
        '
        'CI196
        '
        Me.CI196.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI196.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI196.Location = New System.Drawing.Point(227, 139)
        Me.CI196.Name = "CI196"
        Me.CI196.Size = New System.Drawing.Size(42, 26)
        Me.CI196.TabIndex = 193
        Me.CI196.Text = "196"
        Me.CI196.UseVisualStyleBackColor = True
        '
        'CI195
        '
        Me.CI195.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI195.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI195.Location = New System.Drawing.Point(227, 112)
        Me.CI195.Name = "CI195"
        Me.CI195.Size = New System.Drawing.Size(42, 26)
        Me.CI195.TabIndex = 192
        Me.CI195.Text = "195"
        Me.CI195.UseVisualStyleBackColor = True
        '
        'CI194
        '
        Me.CI194.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI194.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI194.Location = New System.Drawing.Point(227, 85)
        Me.CI194.Name = "CI194"
        Me.CI194.Size = New System.Drawing.Size(42, 26)
        Me.CI194.TabIndex = 191
        Me.CI194.Text = "194"
        Me.CI194.UseVisualStyleBackColor = True
        '
        'CI193
        '
        Me.CI193.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI193.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI193.Location = New System.Drawing.Point(227, 58)
        Me.CI193.Name = "CI193"
        Me.CI193.Size = New System.Drawing.Size(42, 26)
        Me.CI193.TabIndex = 190
        Me.CI193.Text = "193"
        Me.CI193.UseVisualStyleBackColor = True
        '
        'CI192
        '
        Me.CI192.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI192.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI192.Location = New System.Drawing.Point(227, 30)
        Me.CI192.Name = "CI192"
        Me.CI192.Size = New System.Drawing.Size(42, 26)
        Me.CI192.TabIndex = 189
        Me.CI192.Text = "192"
        Me.CI192.UseVisualStyleBackColor = True
        '
        'CI191
        '
        Me.CI191.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI191.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI191.Location = New System.Drawing.Point(227, 3)
        Me.CI191.Name = "CI191"
        Me.CI191.Size = New System.Drawing.Size(42, 26)
        Me.CI191.TabIndex = 188
        Me.CI191.Text = "191"
        Me.CI191.UseVisualStyleBackColor = True
        '
        'CI190
        '
        Me.CI190.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI190.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI190.Location = New System.Drawing.Point(171, 250)
        Me.CI190.Name = "CI190"
        Me.CI190.Size = New System.Drawing.Size(42, 26)
        Me.CI190.TabIndex = 187
        Me.CI190.Text = "190"
        Me.CI190.UseVisualStyleBackColor = True
        '
        'CI189
        '
        Me.CI189.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI189.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI189.Location = New System.Drawing.Point(171, 222)
        Me.CI189.Name = "CI189"
        Me.CI189.Size = New System.Drawing.Size(42, 26)
        Me.CI189.TabIndex = 186
        Me.CI189.Text = "189"
        Me.CI189.UseVisualStyleBackColor = True
    End Sub

End Class
