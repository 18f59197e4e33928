Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'CI_1
        '
        Me.CI_1.Size = New System.Drawing.Size(42, 26)
        Me.CI_1.TabIndex = 98
        Me.CI_1.Text = "1"
        Me.CI_1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 18)
        Me.Label3.TabIndex = 165
        Me.Label3.Text = "Каналы индикации"
        '
        'lbKey
        '
        Me.lbKey.AutoSize = True
        Me.lbKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbKey.Location = New System.Drawing.Point(8, 324)
        Me.lbKey.Name = "lbKey"
        Me.lbKey.Size = New System.Drawing.Size(54, 18)
        Me.lbKey.TabIndex = 153
        Me.lbKey.Text = "Ключи"
        '
        'listKey
        '
        Me.listKey.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listKey.ContextMenuStrip = Me.ContextMenuStripForKeys
        Me.listKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listKey.FormattingEnabled = True
        Me.listKey.HorizontalScrollbar = True
        Me.listKey.ItemHeight = 16
        Me.listKey.Location = New System.Drawing.Point(6, 360)
        Me.listKey.Name = "listKey"
        Me.listKey.Size = New System.Drawing.Size(267, 212)
        Me.listKey.TabIndex = 113
        '
        'ContextMenuStripForKeys
        '
        Me.ContextMenuStripForKeys.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDelKey, Me.ДобавитьКлючToolStripMenuItem, Me.ЗадатьНаименованиеToolStripMenuItem})
        Me.ContextMenuStripForKeys.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ContextMenuStripForKeys.Name = "ContextMenuStripForRichEditMy"
        Me.ContextMenuStripForKeys.Size = New System.Drawing.Size(190, 70)
        Me.ContextMenuStripForKeys.Text = "Каналы Индикации"
        '
        'ToolStripMenuItemDelKey
        '
        Me.ToolStripMenuItemDelKey.Name = "ToolStripMenuItemDelKey"
        Me.ToolStripMenuItemDelKey.Size = New System.Drawing.Size(189, 22)
        Me.ToolStripMenuItemDelKey.Text = "Удалить ключ"
        '
        'ДобавитьКлючToolStripMenuItem
        '
        Me.ДобавитьКлючToolStripMenuItem.Name = "ДобавитьКлючToolStripMenuItem"
        Me.ДобавитьКлючToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ДобавитьКлючToolStripMenuItem.Text = "Добавить ключ"
        '
        'ЗадатьНаименованиеToolStripMenuItem
        '
        Me.ЗадатьНаименованиеToolStripMenuItem.Name = "ЗадатьНаименованиеToolStripMenuItem"
        Me.ЗадатьНаименованиеToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ЗадатьНаименованиеToolStripMenuItem.Text = "Задать собственника"
        '
        'tabLinkPOO_Device
        '
        Me.tabLinkPOO_Device.BackColor = System.Drawing.Color.Transparent
        Me.tabLinkPOO_Device.Controls.Add(Me.btnUnlinkPOO)
        Me.tabLinkPOO_Device.Controls.Add(Me.btnLinkPOO)
        Me.tabLinkPOO_Device.Controls.Add(Me.lbDevNotLinkPOO)
        Me.tabLinkPOO_Device.Controls.Add(Me.listAddrDevUnlink)
        Me.tabLinkPOO_Device.Controls.Add(Me.lbDevLinkPOO)
        Me.tabLinkPOO_Device.Controls.Add(Me.listAddrDevLink)
        Me.tabLinkPOO_Device.Controls.Add(Me.typeVectorAlertsLincks)
        Me.tabLinkPOO_Device.Controls.Add(Me.typeVector2015Lincks)
        Me.tabLinkPOO_Device.Controls.Add(Me.listAddrPOOFLink)
        Me.tabLinkPOO_Device.Controls.Add(Me.lbPOO)
        Me.tabLinkPOO_Device.Controls.Add(Me.typePOOLincks)
        Me.tabLinkPOO_Device.Location = New System.Drawing.Point(4, 27)
        Me.tabLinkPOO_Device.Name = "tabLinkPOO_Device"
        Me.tabLinkPOO_Device.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLinkPOO_Device.Size = New System.Drawing.Size(1258, 592)
        Me.tabLinkPOO_Device.TabIndex = 8
        Me.tabLinkPOO_Device.Text = "Привязка к ПОО"
        Me.tabLinkPOO_Device.UseVisualStyleBackColor = True
        '
        'btnUnlinkPOO
        '
        Me.btnUnlinkPOO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnUnlinkPOO.Location = New System.Drawing.Point(617, 252)
        Me.btnUnlinkPOO.Name = "btnUnlinkPOO"
        Me.btnUnlinkPOO.Size = New System.Drawing.Size(123, 38)
        Me.btnUnlinkPOO.TabIndex = 187
        Me.btnUnlinkPOO.Text = "Отвязать"
        Me.btnUnlinkPOO.UseVisualStyleBackColor = True
        '
        'btnLinkPOO
        '
        Me.btnLinkPOO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLinkPOO.Location = New System.Drawing.Point(987, 255)
        Me.btnLinkPOO.Name = "btnLinkPOO"
        Me.btnLinkPOO.Size = New System.Drawing.Size(124, 38)
        Me.btnLinkPOO.TabIndex = 186
        Me.btnLinkPOO.Text = "Привязать"
        Me.btnLinkPOO.UseVisualStyleBackColor = True
        '
        'lbDevNotLinkPOO
        '
        Me.lbDevNotLinkPOO.AutoSize = True
        Me.lbDevNotLinkPOO.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbDevNotLinkPOO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbDevNotLinkPOO.Location = New System.Drawing.Point(768, 30)
        Me.lbDevNotLinkPOO.Name = "lbDevNotLinkPOO"
        Me.lbDevNotLinkPOO.Size = New System.Drawing.Size(204, 16)
        Me.lbDevNotLinkPOO.TabIndex = 184
        Me.lbDevNotLinkPOO.Text = "Не привязанные к ПОО приборы"
        '
        'listAddrDevUnlink
        '
        Me.listAddrDevUnlink.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listAddrDevUnlink.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.listAddrDevUnlink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listAddrDevUnlink.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listAddrDevUnlink.FormattingEnabled = True
        Me.listAddrDevUnlink.HorizontalScrollbar = True
        Me.listAddrDevUnlink.ItemHeight = 16
        Me.listAddrDevUnlink.Location = New System.Drawing.Point(768, 57)
        Me.listAddrDevUnlink.Name = "listAddrDevUnlink"
        Me.listAddrDevUnlink.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.listAddrDevUnlink.Size = New System.Drawing.Size(343, 194)
        Me.listAddrDevUnlink.TabIndex = 183
        '
        'lbDevLinkPOO
        '
        Me.lbDevLinkPOO.AutoSize = True
        Me.lbDevLinkPOO.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbDevLinkPOO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbDevLinkPOO.Location = New System.Drawing.Point(394, 28)
        Me.lbDevLinkPOO.Name = "lbDevLinkPOO"
        Me.lbDevLinkPOO.Size = New System.Drawing.Size(186, 16)
        Me.lbDevLinkPOO.TabIndex = 180
        Me.lbDevLinkPOO.Text = "Привязанные к ПОО приборы"
        '
        'listAddrDevLink
        '
        Me.listAddrDevLink.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.listAddrDevLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listAddrDevLink.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listAddrDevLink.FormattingEnabled = True
        Me.listAddrDevLink.HorizontalScrollbar = True
        Me.listAddrDevLink.ItemHeight = 16
        Me.listAddrDevLink.Location = New System.Drawing.Point(397, 55)
        Me.listAddrDevLink.Name = "listAddrDevLink"
        Me.listAddrDevLink.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.listAddrDevLink.Size = New System.Drawing.Size(343, 194)
        Me.listAddrDevLink.TabIndex = 179
        '
        'typeVectorAlertsLincks
        '
        Me.typeVectorAlertsLincks.BackColor = System.Drawing.SystemColors.ControlLight
        Me.typeVectorAlertsLincks.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.typeVectorAlertsLincks.Location = New System.Drawing.Point(753, 17)
        Me.typeVectorAlertsLincks.Name = "typeVectorAlertsLincks"
        Me.typeVectorAlertsLincks.Size = New System.Drawing.Size(371, 281)
        Me.typeVectorAlertsLincks.TabIndex = 176
        Me.typeVectorAlertsLincks.UseVisualStyleBackColor = False
        '
        'typeVector2015Lincks
        '
        Me.typeVector2015Lincks.BackColor = System.Drawing.SystemColors.ControlLight
        Me.typeVector2015Lincks.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.typeVector2015Lincks.Location = New System.Drawing.Point(383, 17)
        Me.typeVector2015Lincks.Name = "typeVector2015Lincks"
        Me.typeVector2015Lincks.Size = New System.Drawing.Size(371, 281)
        Me.typeVector2015Lincks.TabIndex = 175
        Me.typeVector2015Lincks.UseVisualStyleBackColor = False
        '
        'listAddrPOOFLink
        '
        Me.listAddrPOOFLink.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.listAddrPOOFLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listAddrPOOFLink.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listAddrPOOFLink.FormattingEnabled = True
        Me.listAddrPOOFLink.HorizontalScrollbar = True
        Me.listAddrPOOFLink.ItemHeight = 16
        Me.listAddrPOOFLink.Location = New System.Drawing.Point(32, 57)
        Me.listAddrPOOFLink.Name = "listAddrPOOFLink"
        Me.listAddrPOOFLink.Size = New System.Drawing.Size(343, 194)
        Me.listAddrPOOFLink.TabIndex = 172
        '
        'lbPOO
        '
        Me.lbPOO.AutoSize = True
        Me.lbPOO.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbPOO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbPOO.Location = New System.Drawing.Point(38, 27)
        Me.lbPOO.Name = "lbPOO"
        Me.lbPOO.Size = New System.Drawing.Size(233, 16)
        Me.lbPOO.TabIndex = 171
        Me.lbPOO.Text = "ПОО (прибор оконечный объектовый)"
        '
        'typePOOLincks
        '
        Me.typePOOLincks.BackColor = System.Drawing.SystemColors.ControlLight
        Me.typePOOLincks.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.typePOOLincks.Location = New System.Drawing.Point(18, 17)
        Me.typePOOLincks.Name = "typePOOLincks"
        Me.typePOOLincks.Size = New System.Drawing.Size(367, 281)
        Me.typePOOLincks.TabIndex = 170
        Me.typePOOLincks.UseVisualStyleBackColor = False
        '
        'tabReadWriteConf
        '
        Me.tabReadWriteConf.BackColor = System.Drawing.Color.Transparent
        Me.tabReadWriteConf.Controls.Add(Me.cbCheckConf)
        Me.tabReadWriteConf.Controls.Add(Me.panelForNLineCryptWait)
        Me.tabReadWriteConf.Controls.Add(Me.lblbCurrentTime)
        Me.tabReadWriteConf.Controls.Add(Me.lbTimeDevice)
        Me.tabReadWriteConf.Controls.Add(Me.lbCurDateTime)
        Me.tabReadWriteConf.Controls.Add(Me.btnRecording)
        Me.tabReadWriteConf.Controls.Add(Me.lbCurrentTime)
        Me.tabReadWriteConf.Controls.Add(Me.btnReading)
        Me.tabReadWriteConf.Controls.Add(Me.setTimeDevice)
        Me.tabReadWriteConf.Location = New System.Drawing.Point(4, 27)
        Me.tabReadWriteConf.Name = "tabReadWriteConf"
        Me.tabReadWriteConf.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReadWriteConf.Size = New System.Drawing.Size(1258, 592)
        Me.tabReadWriteConf.TabIndex = 5
        Me.tabReadWriteConf.Text = "Чтение и запись конфигурации пульта"
        Me.tabReadWriteConf.UseVisualStyleBackColor = True
        '
        'cbCheckConf
        '
        Me.cbCheckConf.AutoSize = True
        Me.cbCheckConf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbCheckConf.Location = New System.Drawing.Point(222, 114)
        Me.cbCheckConf.Name = "cbCheckConf"
        Me.cbCheckConf.Size = New System.Drawing.Size(373, 21)
        Me.cbCheckConf.TabIndex = 25
        Me.cbCheckConf.Text = "Проверить конфигурацию перед записью в панель"
        Me.cbCheckConf.UseVisualStyleBackColor = True
        Me.cbCheckConf.Visible = False
        '
        'panelForNLineCryptWait
        '
        Me.panelForNLineCryptWait.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panelForNLineCryptWait.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelForNLineCryptWait.Controls.Add(Me.panelWait)
        Me.panelForNLineCryptWait.Controls.Add(Me.panelSelNLine)
        Me.panelForNLineCryptWait.Controls.Add(Me.cbIsCrypt)
        Me.panelForNLineCryptWait.Controls.Add(Me.lbSetLineCryptWait)
        Me.panelForNLineCryptWait.Controls.Add(Me.btnWriteNLineCryptWait)
        Me.panelForNLineCryptWait.Location = New System.Drawing.Point(863, 22)
        Me.panelForNLineCryptWait.Name = "panelForNLineCryptWait"
        Me.panelForNLineCryptWait.Size = New System.Drawing.Size(368, 198)
        Me.panelForNLineCryptWait.TabIndex = 24
        Me.panelForNLineCryptWait.Visible = False
        '
        'panelWait
        '
        Me.panelWait.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelWait.Controls.Add(Me.rbWait200ms)
        Me.panelWait.Controls.Add(Me.rbWait50ms)
        Me.panelWait.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.panelWait.Location = New System.Drawing.Point(247, 54)
        Me.panelWait.Name = "panelWait"
        Me.panelWait.Size = New System.Drawing.Size(111, 40)
        Me.panelWait.TabIndex = 18
        '
        'rbWait200ms
        '
        Me.rbWait200ms.AutoSize = True
        Me.rbWait200ms.Location = New System.Drawing.Point(58, 9)
        Me.rbWait200ms.Name = "rbWait200ms"
        Me.rbWait200ms.Size = New System.Drawing.Size(47, 20)
        Me.rbWait200ms.TabIndex = 1
        Me.rbWait200ms.TabStop = True
        Me.rbWait200ms.Text = "200"
        Me.rbWait200ms.UseVisualStyleBackColor = True
        '
        'rbWait50ms
        '
        Me.rbWait50ms.AutoSize = True
        Me.rbWait50ms.Location = New System.Drawing.Point(6, 9)
        Me.rbWait50ms.Name = "rbWait50ms"
        Me.rbWait50ms.Size = New System.Drawing.Size(40, 20)
        Me.rbWait50ms.TabIndex = 0
        Me.rbWait50ms.TabStop = True
        Me.rbWait50ms.Text = "50"
        Me.rbWait50ms.UseVisualStyleBackColor = True
        '
        'panelSelNLine
        '
        Me.panelSelNLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSelNLine.Controls.Add(Me.rbNlineIs2)
        Me.panelSelNLine.Controls.Add(Me.rbNlineIs1)
        Me.panelSelNLine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.panelSelNLine.Location = New System.Drawing.Point(12, 54)
        Me.panelSelNLine.Name = "panelSelNLine"
        Me.panelSelNLine.Size = New System.Drawing.Size(96, 40)
        Me.panelSelNLine.TabIndex = 17
        '
        'rbNlineIs2
        '
        Me.rbNlineIs2.AutoSize = True
        Me.rbNlineIs2.Location = New System.Drawing.Point(56, 9)
        Me.rbNlineIs2.Name = "rbNlineIs2"
        Me.rbNlineIs2.Size = New System.Drawing.Size(33, 20)
        Me.rbNlineIs2.TabIndex = 1
        Me.rbNlineIs2.TabStop = True
        Me.rbNlineIs2.Text = "2"
        Me.rbNlineIs2.UseVisualStyleBackColor = True
        '
        'rbNlineIs1
        '
        Me.rbNlineIs1.AutoSize = True
        Me.rbNlineIs1.Location = New System.Drawing.Point(7, 9)
        Me.rbNlineIs1.Name = "rbNlineIs1"
        Me.rbNlineIs1.Size = New System.Drawing.Size(33, 20)
        Me.rbNlineIs1.TabIndex = 0
        Me.rbNlineIs1.TabStop = True
        Me.rbNlineIs1.Text = "1"
        Me.rbNlineIs1.UseVisualStyleBackColor = True
        '
        'cbIsCrypt
        '
        Me.cbIsCrypt.AutoSize = True
        Me.cbIsCrypt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbIsCrypt.Location = New System.Drawing.Point(144, 64)
        Me.cbIsCrypt.Name = "cbIsCrypt"
        Me.cbIsCrypt.Size = New System.Drawing.Size(89, 20)
        Me.cbIsCrypt.TabIndex = 16
        Me.cbIsCrypt.Text = "Шифрация"
        Me.cbIsCrypt.UseVisualStyleBackColor = True
        '
        'lbSetLineCryptWait
        '
        Me.lbSetLineCryptWait.AutoSize = True
        Me.lbSetLineCryptWait.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbSetLineCryptWait.Location = New System.Drawing.Point(5, 8)
        Me.lbSetLineCryptWait.Name = "lbSetLineCryptWait"
        Me.lbSetLineCryptWait.Size = New System.Drawing.Size(336, 16)
        Me.lbSetLineCryptWait.TabIndex = 15
        Me.lbSetLineCryptWait.Text = "Число магистралей       Шифрация               Ожидание"
        '
        'btnWriteNLineCryptWait
        '
        Me.btnWriteNLineCryptWait.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWriteNLineCryptWait.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnWriteNLineCryptWait.Location = New System.Drawing.Point(115, 134)
        Me.btnWriteNLineCryptWait.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnWriteNLineCryptWait.Name = "btnWriteNLineCryptWait"
        Me.btnWriteNLineCryptWait.Size = New System.Drawing.Size(149, 44)
        Me.btnWriteNLineCryptWait.TabIndex = 14
        Me.btnWriteNLineCryptWait.Text = "Записать значения"
        Me.btnWriteNLineCryptWait.UseVisualStyleBackColor = True
        '
        'lblbCurrentTime
        '
        Me.lblbCurrentTime.AutoSize = True
        Me.lblbCurrentTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblbCurrentTime.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblbCurrentTime.Location = New System.Drawing.Point(27, 216)
        Me.lblbCurrentTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblbCurrentTime.Name = "lblbCurrentTime"
        Me.lblbCurrentTime.Size = New System.Drawing.Size(278, 17)
        Me.lblbCurrentTime.TabIndex = 18
        Me.lblbCurrentTime.Text = "Установленное время основной панели"
        '
        'lbTimeDevice
        '
        Me.lbTimeDevice.AutoSize = True
        Me.lbTimeDevice.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbTimeDevice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTimeDevice.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbTimeDevice.Location = New System.Drawing.Point(23, 247)
        Me.lbTimeDevice.Margin = New System.Windows.Forms.Padding(0)
        Me.lbTimeDevice.MinimumSize = New System.Drawing.Size(284, 40)
        Me.lbTimeDevice.Name = "lbTimeDevice"
        Me.lbTimeDevice.Size = New System.Drawing.Size(284, 40)
        Me.lbTimeDevice.TabIndex = 16
        Me.lbTimeDevice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbCurDateTime
        '
        Me.lbCurDateTime.AutoSize = True
        Me.lbCurDateTime.BackColor = System.Drawing.SystemColors.Control
        Me.lbCurDateTime.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbCurDateTime.Location = New System.Drawing.Point(27, 296)
        Me.lbCurDateTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCurDateTime.Name = "lbCurDateTime"
        Me.lbCurDateTime.Size = New System.Drawing.Size(151, 17)
        Me.lbCurDateTime.TabIndex = 19
        Me.lbCurDateTime.Text = "Текущее время, дата"
        '
        'btnRecording
        '
        Me.btnRecording.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecording.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRecording.Location = New System.Drawing.Point(23, 114)
        Me.btnRecording.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRecording.Name = "btnRecording"
        Me.btnRecording.Size = New System.Drawing.Size(155, 44)
        Me.btnRecording.TabIndex = 14
        Me.btnRecording.Text = "Записать  конфигурацию"
        Me.btnRecording.UseVisualStyleBackColor = True
        '
        'lbCurrentTime
        '
        Me.lbCurrentTime.AutoSize = True
        Me.lbCurrentTime.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbCurrentTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbCurrentTime.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbCurrentTime.Location = New System.Drawing.Point(23, 324)
        Me.lbCurrentTime.Margin = New System.Windows.Forms.Padding(0)
        Me.lbCurrentTime.MinimumSize = New System.Drawing.Size(284, 40)
        Me.lbCurrentTime.Name = "lbCurrentTime"
        Me.lbCurrentTime.Size = New System.Drawing.Size(284, 40)
        Me.lbCurrentTime.TabIndex = 17
        Me.lbCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReading
        '
        Me.btnReading.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReading.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnReading.Location = New System.Drawing.Point(23, 40)
        Me.btnReading.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnReading.Name = "btnReading"
        Me.btnReading.Size = New System.Drawing.Size(155, 44)
        Me.btnReading.TabIndex = 13
        Me.btnReading.Text = "Прочитать конфигурацию"
        Me.btnReading.UseVisualStyleBackColor = True
        '
        'setTimeDevice
        '
        Me.setTimeDevice.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.setTimeDevice.Location = New System.Drawing.Point(386, 323)
        Me.setTimeDevice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.setTimeDevice.Name = "setTimeDevice"
        Me.setTimeDevice.Size = New System.Drawing.Size(155, 44)
        Me.setTimeDevice.TabIndex = 15
        Me.setTimeDevice.Text = "Установить время"
        Me.setTimeDevice.UseVisualStyleBackColor = True
        '
        'tabCtrlConf
        '
        Me.tabCtrlConf.BackColor = System.Drawing.Color.Transparent
        Me.tabCtrlConf.Controls.Add(Me.numZoneSelectLast)
        Me.tabCtrlConf.Controls.Add(Me.curNumZone)
        Me.tabCtrlConf.Controls.Add(Me.curAdrDev)
        Me.tabCtrlConf.Controls.Add(Me.Label1)
        Me.tabCtrlConf.Controls.Add(Me.panelZones)
        Me.tabCtrlConf.Controls.Add(Me.showLinkDevZoneWithChInd)
        Me.tabCtrlConf.Controls.Add(Me.showLinkChIndWithDevZone)
        Me.tabCtrlConf.Controls.Add(Me.labAddrDevice)
        Me.tabCtrlConf.Controls.Add(Me.Panel1)
        Me.tabCtrlConf.Controls.Add(Me.btnUnpinAllZones)
        Me.tabCtrlConf.Controls.Add(Me.totalForChInd)
        Me.tabCtrlConf.Controls.Add(Me.labZonaVectorAR)
        Me.tabCtrlConf.Controls.Add(Me.AddPanel2)
        Me.tabCtrlConf.Controls.Add(Me.AddPanel3)
        Me.tabCtrlConf.Controls.Add(Me.lbDevices)
        Me.tabCtrlConf.Controls.Add(Me.totalForDev)
        Me.tabCtrlConf.Controls.Add(Me.AddPanel1)
        Me.tabCtrlConf.Controls.Add(Me.listAdrTypDevMask)
        Me.tabCtrlConf.Controls.Add(Me.mainAddPanel)
        Me.tabCtrlConf.Controls.Add(Me.lbChainInd)
        Me.tabCtrlConf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tabCtrlConf.Location = New System.Drawing.Point(4, 27)
        Me.tabCtrlConf.Name = "tabCtrlConf"
        Me.tabCtrlConf.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCtrlConf.Size = New System.Drawing.Size(1258, 592)
        Me.tabCtrlConf.TabIndex = 0
        Me.tabCtrlConf.Text = "Конфигурирование каналов индикации"
        Me.tabCtrlConf.UseVisualStyleBackColor = True
        '
        'numZoneSelectLast
        '
        Me.numZoneSelectLast.AutoSize = True
        Me.numZoneSelectLast.Location = New System.Drawing.Point(1050, 445)
        Me.numZoneSelectLast.Name = "numZoneSelectLast"
        Me.numZoneSelectLast.Size = New System.Drawing.Size(0, 17)
        Me.numZoneSelectLast.TabIndex = 185
        Me.numZoneSelectLast.Visible = False
        '
        'curNumZone
        '
        Me.curNumZone.AutoSize = True
        Me.curNumZone.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.curNumZone.Location = New System.Drawing.Point(882, 442)
        Me.curNumZone.Name = "curNumZone"
        Me.curNumZone.Size = New System.Drawing.Size(184, 18)
        Me.curNumZone.TabIndex = 184
        Me.curNumZone.Text = "Текущий №зоны прибора"
        Me.curNumZone.Visible = False
        '
        'curAdrDev
        '
        Me.curAdrDev.AutoSize = True
        Me.curAdrDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.curAdrDev.Location = New System.Drawing.Point(881, 407)
        Me.curAdrDev.Name = "curAdrDev"
        Me.curAdrDev.Size = New System.Drawing.Size(174, 18)
        Me.curAdrDev.TabIndex = 183
        Me.curAdrDev.Text = "Текущий адрес прибора"
        Me.curAdrDev.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(367, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 18)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "Список зон приборов"
        '
        'panelZones
        '
        Me.panelZones.BackColor = System.Drawing.SystemColors.Control
        Me.panelZones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelZones.Controls.Add(Me.zn51Vc2015_)
        Me.panelZones.Controls.Add(Me.zn50Vc2015_)
        Me.panelZones.Controls.Add(Me.zn48Vc2015_)
        Me.panelZones.Controls.Add(Me.zn44Vc2015_)
        Me.panelZones.Controls.Add(Me.zn47Vc2015_)
        Me.panelZones.Controls.Add(Me.zn43Vc2015_)
        Me.panelZones.Controls.Add(Me.zn46Vc2015_)
        Me.panelZones.Controls.Add(Me.zn42Vc2015_)
        Me.panelZones.Controls.Add(Me.zn49Vc2015_)
        Me.panelZones.Controls.Add(Me.zn45Vc2015_)
        Me.panelZones.Controls.Add(Me.zn41Vc2015_)
        Me.panelZones.Controls.Add(Me.zn40Vc2015_)
        Me.panelZones.Controls.Add(Me.zn38Vc2015_)
        Me.panelZones.Controls.Add(Me.zn34Vc2015_)
        Me.panelZones.Controls.Add(Me.zn37Vc2015_)
        Me.panelZones.Controls.Add(Me.zn33Vc2015_)
        Me.panelZones.Controls.Add(Me.zn36Vc2015_)
        Me.panelZones.Controls.Add(Me.zn32Vc2015_)
        Me.panelZones.Controls.Add(Me.zn39Vc2015_)
        Me.panelZones.Controls.Add(Me.zn35Vc2015_)
        Me.panelZones.Controls.Add(Me.zn31Vc2015_)
        Me.panelZones.Controls.Add(Me.zn30Vc2015_)
        Me.panelZones.Controls.Add(Me.zn28Vc2015_)
        Me.panelZones.Controls.Add(Me.zn24Vc2015_)
        Me.panelZones.Controls.Add(Me.zn27Vc2015_)
        Me.panelZones.Controls.Add(Me.zn23Vc2015_)
        Me.panelZones.Controls.Add(Me.zn26Vc2015_)
        Me.panelZones.Controls.Add(Me.zn22Vc2015_)
        Me.panelZones.Controls.Add(Me.zn29Vc2015_)
        Me.panelZones.Controls.Add(Me.zn25Vc2015_)
        Me.panelZones.Controls.Add(Me.zn21Vc2015_)
        Me.panelZones.Controls.Add(Me.zn20Vc2015_)
        Me.panelZones.Controls.Add(Me.zn19Vc2015_)
        Me.panelZones.Controls.Add(Me.zn18Vc2015_)
        Me.panelZones.Controls.Add(Me.zn16Vc2015_)
        Me.panelZones.Controls.Add(Me.zn12Vc2015_)
        Me.panelZones.Controls.Add(Me.zn8Vc2015_)
        Me.panelZones.Controls.Add(Me.zn4Vc2015_)
        Me.panelZones.Controls.Add(Me.zn15Vc2015_)
        Me.panelZones.Controls.Add(Me.zn11Vc2015_)
        Me.panelZones.Controls.Add(Me.zn7Vc2015_)
        Me.panelZones.Controls.Add(Me.zn3Vc2015_)
        Me.panelZones.Controls.Add(Me.zn14Vc2015_)
        Me.panelZones.Controls.Add(Me.zn10Vc2015_)
        Me.panelZones.Controls.Add(Me.zn6Vc2015_)
        Me.panelZones.Controls.Add(Me.zn2Vc2015_)
        Me.panelZones.Controls.Add(Me.zn17Vc2015_)
        Me.panelZones.Controls.Add(Me.zn13Vc2015_)
        Me.panelZones.Controls.Add(Me.zn9Vc2015_)
        Me.panelZones.Controls.Add(Me.zn5Vc2015_)
        Me.panelZones.Controls.Add(Me.zn1Vc2015_)
        Me.panelZones.Controls.Add(Me.zn0Vc2015_)
        Me.panelZones.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.panelZones.Location = New System.Drawing.Point(367, 372)
        Me.panelZones.Name = "panelZones"
        Me.panelZones.Size = New System.Drawing.Size(476, 204)
        Me.panelZones.TabIndex = 181
        '
        'zn51Vc2015_
        '
        Me.zn51Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn51Vc2015_.Location = New System.Drawing.Point(52, 171)
        Me.zn51Vc2015_.Name = "zn51Vc2015_"
        Me.zn51Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn51Vc2015_.TabIndex = 179
        Me.zn51Vc2015_.Text = "51"
        Me.zn51Vc2015_.UseVisualStyleBackColor = True
        Me.zn51Vc2015_.Visible = False
        '
        'zn50Vc2015_
        '
        Me.zn50Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn50Vc2015_.Location = New System.Drawing.Point(4, 171)
        Me.zn50Vc2015_.Name = "zn50Vc2015_"
        Me.zn50Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn50Vc2015_.TabIndex = 178
        Me.zn50Vc2015_.Text = "50"
        Me.zn50Vc2015_.UseVisualStyleBackColor = True
        Me.zn50Vc2015_.Visible = False
        '
        'zn48Vc2015_
        '
        Me.zn48Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn48Vc2015_.Location = New System.Drawing.Point(380, 139)
        Me.zn48Vc2015_.Name = "zn48Vc2015_"
        Me.zn48Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn48Vc2015_.TabIndex = 177
        Me.zn48Vc2015_.Text = "48"
        Me.zn48Vc2015_.UseVisualStyleBackColor = True
        Me.zn48Vc2015_.Visible = False
        '
        'zn44Vc2015_
        '
        Me.zn44Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn44Vc2015_.Location = New System.Drawing.Point(192, 139)
        Me.zn44Vc2015_.Name = "zn44Vc2015_"
        Me.zn44Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn44Vc2015_.TabIndex = 176
        Me.zn44Vc2015_.Text = "44"
        Me.zn44Vc2015_.UseVisualStyleBackColor = True
        Me.zn44Vc2015_.Visible = False
        '
        'zn47Vc2015_
        '
        Me.zn47Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn47Vc2015_.Location = New System.Drawing.Point(334, 139)
        Me.zn47Vc2015_.Name = "zn47Vc2015_"
        Me.zn47Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn47Vc2015_.TabIndex = 175
        Me.zn47Vc2015_.Text = "47"
        Me.zn47Vc2015_.UseVisualStyleBackColor = True
        Me.zn47Vc2015_.Visible = False
        '
        'zn43Vc2015_
        '
        Me.zn43Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn43Vc2015_.Location = New System.Drawing.Point(146, 139)
        Me.zn43Vc2015_.Name = "zn43Vc2015_"
        Me.zn43Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn43Vc2015_.TabIndex = 174
        Me.zn43Vc2015_.Text = addPanl3_2
        Me.zn43Vc2015_.UseVisualStyleBackColor = True
        Me.zn43Vc2015_.Visible = False
        '
        'zn46Vc2015_
        '
        Me.zn46Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn46Vc2015_.Location = New System.Drawing.Point(286, 139)
        Me.zn46Vc2015_.Name = "zn46Vc2015_"
        Me.zn46Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn46Vc2015_.TabIndex = 173
        Me.zn46Vc2015_.Text = "46"
        Me.zn46Vc2015_.UseVisualStyleBackColor = True
        Me.zn46Vc2015_.Visible = False
        '
        'zn42Vc2015_
        '
        Me.zn42Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn42Vc2015_.Location = New System.Drawing.Point(98, 139)
        Me.zn42Vc2015_.Name = "zn42Vc2015_"
        Me.zn42Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn42Vc2015_.TabIndex = 172
        Me.zn42Vc2015_.Text = addPanl2_2
        Me.zn42Vc2015_.UseVisualStyleBackColor = True
        Me.zn42Vc2015_.Visible = False
        '
        'zn49Vc2015_
        '
        Me.zn49Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn49Vc2015_.Location = New System.Drawing.Point(427, 139)
        Me.zn49Vc2015_.Name = "zn49Vc2015_"
        Me.zn49Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn49Vc2015_.TabIndex = 171
        Me.zn49Vc2015_.Text = "49"
        Me.zn49Vc2015_.UseVisualStyleBackColor = True
        Me.zn49Vc2015_.Visible = False
        '
        'zn45Vc2015_
        '
        Me.zn45Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn45Vc2015_.Location = New System.Drawing.Point(239, 139)
        Me.zn45Vc2015_.Name = "zn45Vc2015_"
        Me.zn45Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn45Vc2015_.TabIndex = 170
        Me.zn45Vc2015_.Text = "45"
        Me.zn45Vc2015_.UseVisualStyleBackColor = True
        Me.zn45Vc2015_.Visible = False
        '
        'zn41Vc2015_
        '
        Me.zn41Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn41Vc2015_.Location = New System.Drawing.Point(51, 139)
        Me.zn41Vc2015_.Name = "zn41Vc2015_"
        Me.zn41Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn41Vc2015_.TabIndex = 169
        Me.zn41Vc2015_.Text = addPanl1_2
        Me.zn41Vc2015_.UseVisualStyleBackColor = True
        Me.zn41Vc2015_.Visible = False
        '
        'zn40Vc2015_
        '
        Me.zn40Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn40Vc2015_.Location = New System.Drawing.Point(4, 139)
        Me.zn40Vc2015_.Name = "zn40Vc2015_"
        Me.zn40Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn40Vc2015_.TabIndex = 168
        Me.zn40Vc2015_.Text = "40"
        Me.zn40Vc2015_.UseVisualStyleBackColor = True
        Me.zn40Vc2015_.Visible = False
        '
        'zn38Vc2015_
        '
        Me.zn38Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn38Vc2015_.Location = New System.Drawing.Point(380, 106)
        Me.zn38Vc2015_.Name = "zn38Vc2015_"
        Me.zn38Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn38Vc2015_.TabIndex = 167
        Me.zn38Vc2015_.Text = "38"
        Me.zn38Vc2015_.UseVisualStyleBackColor = True
        Me.zn38Vc2015_.Visible = False
        '
        'zn34Vc2015_
        '
        Me.zn34Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn34Vc2015_.Location = New System.Drawing.Point(192, 106)
        Me.zn34Vc2015_.Name = "zn34Vc2015_"
        Me.zn34Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn34Vc2015_.TabIndex = 166
        Me.zn34Vc2015_.Text = "34"
        Me.zn34Vc2015_.UseVisualStyleBackColor = True
        Me.zn34Vc2015_.Visible = False
        '
        'zn37Vc2015_
        '
        Me.zn37Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn37Vc2015_.Location = New System.Drawing.Point(334, 106)
        Me.zn37Vc2015_.Name = "zn37Vc2015_"
        Me.zn37Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn37Vc2015_.TabIndex = 165
        Me.zn37Vc2015_.Text = "37"
        Me.zn37Vc2015_.UseVisualStyleBackColor = True
        Me.zn37Vc2015_.Visible = False
        '
        'zn33Vc2015_
        '
        Me.zn33Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn33Vc2015_.Location = New System.Drawing.Point(146, 106)
        Me.zn33Vc2015_.Name = "zn33Vc2015_"
        Me.zn33Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn33Vc2015_.TabIndex = 164
        Me.zn33Vc2015_.Text = "33"
        Me.zn33Vc2015_.UseVisualStyleBackColor = True
        Me.zn33Vc2015_.Visible = False
        '
        'zn36Vc2015_
        '
        Me.zn36Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn36Vc2015_.Location = New System.Drawing.Point(286, 106)
        Me.zn36Vc2015_.Name = "zn36Vc2015_"
        Me.zn36Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn36Vc2015_.TabIndex = 163
        Me.zn36Vc2015_.Text = "36"
        Me.zn36Vc2015_.UseVisualStyleBackColor = True
        Me.zn36Vc2015_.Visible = False
        '
        'zn32Vc2015_
        '
        Me.zn32Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn32Vc2015_.Location = New System.Drawing.Point(98, 106)
        Me.zn32Vc2015_.Name = "zn32Vc2015_"
        Me.zn32Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn32Vc2015_.TabIndex = 162
        Me.zn32Vc2015_.Text = "32"
        Me.zn32Vc2015_.UseVisualStyleBackColor = True
        Me.zn32Vc2015_.Visible = False
        '
        'zn39Vc2015_
        '
        Me.zn39Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn39Vc2015_.Location = New System.Drawing.Point(427, 106)
        Me.zn39Vc2015_.Name = "zn39Vc2015_"
        Me.zn39Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn39Vc2015_.TabIndex = 161
        Me.zn39Vc2015_.Text = "39"
        Me.zn39Vc2015_.UseVisualStyleBackColor = True
        Me.zn39Vc2015_.Visible = False
        '
        'zn35Vc2015_
        '
        Me.zn35Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn35Vc2015_.Location = New System.Drawing.Point(239, 106)
        Me.zn35Vc2015_.Name = "zn35Vc2015_"
        Me.zn35Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn35Vc2015_.TabIndex = 160
        Me.zn35Vc2015_.Text = "35"
        Me.zn35Vc2015_.UseVisualStyleBackColor = True
        Me.zn35Vc2015_.Visible = False
        '
        'zn31Vc2015_
        '
        Me.zn31Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn31Vc2015_.Location = New System.Drawing.Point(51, 106)
        Me.zn31Vc2015_.Name = "zn31Vc2015_"
        Me.zn31Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn31Vc2015_.TabIndex = 159
        Me.zn31Vc2015_.Text = "31"
        Me.zn31Vc2015_.UseVisualStyleBackColor = True
        Me.zn31Vc2015_.Visible = False
        '
        'zn30Vc2015_
        '
        Me.zn30Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn30Vc2015_.Location = New System.Drawing.Point(4, 106)
        Me.zn30Vc2015_.Name = "zn30Vc2015_"
        Me.zn30Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn30Vc2015_.TabIndex = 158
        Me.zn30Vc2015_.Text = "30"
        Me.zn30Vc2015_.UseVisualStyleBackColor = True
        Me.zn30Vc2015_.Visible = False
        '
        'zn28Vc2015_
        '
        Me.zn28Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn28Vc2015_.Location = New System.Drawing.Point(380, 73)
        Me.zn28Vc2015_.Name = "zn28Vc2015_"
        Me.zn28Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn28Vc2015_.TabIndex = 157
        Me.zn28Vc2015_.Text = "28"
        Me.zn28Vc2015_.UseVisualStyleBackColor = True
        Me.zn28Vc2015_.Visible = False
        '
        'zn24Vc2015_
        '
        Me.zn24Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn24Vc2015_.Location = New System.Drawing.Point(192, 73)
        Me.zn24Vc2015_.Name = "zn24Vc2015_"
        Me.zn24Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn24Vc2015_.TabIndex = 156
        Me.zn24Vc2015_.Text = "24"
        Me.zn24Vc2015_.UseVisualStyleBackColor = True
        Me.zn24Vc2015_.Visible = False
        '
        'zn27Vc2015_
        '
        Me.zn27Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn27Vc2015_.Location = New System.Drawing.Point(334, 73)
        Me.zn27Vc2015_.Name = "zn27Vc2015_"
        Me.zn27Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn27Vc2015_.TabIndex = 155
        Me.zn27Vc2015_.Text = "27"
        Me.zn27Vc2015_.UseVisualStyleBackColor = True
        Me.zn27Vc2015_.Visible = False
        '
        'zn23Vc2015_
        '
        Me.zn23Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn23Vc2015_.Location = New System.Drawing.Point(146, 73)
        Me.zn23Vc2015_.Name = "zn23Vc2015_"
        Me.zn23Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn23Vc2015_.TabIndex = 154
        Me.zn23Vc2015_.Text = "23"
        Me.zn23Vc2015_.UseVisualStyleBackColor = True
        Me.zn23Vc2015_.Visible = False
        '
        'zn26Vc2015_
        '
        Me.zn26Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn26Vc2015_.Location = New System.Drawing.Point(286, 73)
        Me.zn26Vc2015_.Name = "zn26Vc2015_"
        Me.zn26Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn26Vc2015_.TabIndex = 153
        Me.zn26Vc2015_.Text = "26"
        Me.zn26Vc2015_.UseVisualStyleBackColor = True
        Me.zn26Vc2015_.Visible = False
        '
        'zn22Vc2015_
        '
        Me.zn22Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn22Vc2015_.Location = New System.Drawing.Point(98, 73)
        Me.zn22Vc2015_.Name = "zn22Vc2015_"
        Me.zn22Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn22Vc2015_.TabIndex = 152
        Me.zn22Vc2015_.Text = "22"
        Me.zn22Vc2015_.UseVisualStyleBackColor = True
        Me.zn22Vc2015_.Visible = False
        '
        'zn29Vc2015_
        '
        Me.zn29Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn29Vc2015_.Location = New System.Drawing.Point(427, 73)
        Me.zn29Vc2015_.Name = "zn29Vc2015_"
        Me.zn29Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn29Vc2015_.TabIndex = 151
        Me.zn29Vc2015_.Text = "29"
        Me.zn29Vc2015_.UseVisualStyleBackColor = True
        Me.zn29Vc2015_.Visible = False
        '
        'zn25Vc2015_
        '
        Me.zn25Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn25Vc2015_.Location = New System.Drawing.Point(239, 73)
        Me.zn25Vc2015_.Name = "zn25Vc2015_"
        Me.zn25Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn25Vc2015_.TabIndex = 150
        Me.zn25Vc2015_.Text = "25"
        Me.zn25Vc2015_.UseVisualStyleBackColor = True
        Me.zn25Vc2015_.Visible = False
        '
        'zn21Vc2015_
        '
        Me.zn21Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn21Vc2015_.Location = New System.Drawing.Point(51, 73)
        Me.zn21Vc2015_.Name = "zn21Vc2015_"
        Me.zn21Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn21Vc2015_.TabIndex = 149
        Me.zn21Vc2015_.Text = "21"
        Me.zn21Vc2015_.UseVisualStyleBackColor = True
        Me.zn21Vc2015_.Visible = False
        '
        'zn20Vc2015_
        '
        Me.zn20Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn20Vc2015_.Location = New System.Drawing.Point(4, 73)
        Me.zn20Vc2015_.Name = "zn20Vc2015_"
        Me.zn20Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn20Vc2015_.TabIndex = 148
        Me.zn20Vc2015_.Text = "20"
        Me.zn20Vc2015_.UseVisualStyleBackColor = True
        Me.zn20Vc2015_.Visible = False
        '
        'zn19Vc2015_
        '
        Me.zn19Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn19Vc2015_.Location = New System.Drawing.Point(426, 39)
        Me.zn19Vc2015_.Name = "zn19Vc2015_"
        Me.zn19Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn19Vc2015_.TabIndex = 147
        Me.zn19Vc2015_.Text = "19"
        Me.zn19Vc2015_.UseVisualStyleBackColor = True
        Me.zn19Vc2015_.Visible = False
        '
        'zn18Vc2015_
        '
        Me.zn18Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn18Vc2015_.Location = New System.Drawing.Point(380, 39)
        Me.zn18Vc2015_.Name = "zn18Vc2015_"
        Me.zn18Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn18Vc2015_.TabIndex = 146
        Me.zn18Vc2015_.Text = "18"
        Me.zn18Vc2015_.UseVisualStyleBackColor = True
        Me.zn18Vc2015_.Visible = False
        '
        'zn16Vc2015_
        '
        Me.zn16Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn16Vc2015_.Location = New System.Drawing.Point(287, 39)
        Me.zn16Vc2015_.Name = "zn16Vc2015_"
        Me.zn16Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn16Vc2015_.TabIndex = 145
        Me.zn16Vc2015_.Text = "16"
        Me.zn16Vc2015_.UseVisualStyleBackColor = True
        Me.zn16Vc2015_.Visible = False
        '
        'zn12Vc2015_
        '
        Me.zn12Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn12Vc2015_.Location = New System.Drawing.Point(98, 39)
        Me.zn12Vc2015_.Name = "zn12Vc2015_"
        Me.zn12Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn12Vc2015_.TabIndex = 144
        Me.zn12Vc2015_.Text = "12"
        Me.zn12Vc2015_.UseVisualStyleBackColor = True
        Me.zn12Vc2015_.Visible = False
        '
        'zn8Vc2015_
        '
        Me.zn8Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn8Vc2015_.Location = New System.Drawing.Point(380, 5)
        Me.zn8Vc2015_.Name = "zn8Vc2015_"
        Me.zn8Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn8Vc2015_.TabIndex = 143
        Me.zn8Vc2015_.Text = "8"
        Me.zn8Vc2015_.UseVisualStyleBackColor = True
        Me.zn8Vc2015_.Visible = False
        '
        'zn4Vc2015_
        '
        Me.zn4Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn4Vc2015_.Location = New System.Drawing.Point(192, 5)
        Me.zn4Vc2015_.Name = "zn4Vc2015_"
        Me.zn4Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn4Vc2015_.TabIndex = 142
        Me.zn4Vc2015_.Text = "4"
        Me.zn4Vc2015_.UseVisualStyleBackColor = True
        Me.zn4Vc2015_.Visible = False
        '
        'zn15Vc2015_
        '
        Me.zn15Vc2015_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zn15Vc2015_.Location = New System.Drawing.Point(239, 39)
        Me.zn15Vc2015_.Name = "zn15Vc2015_"
        Me.zn15Vc2015_.Size = New System.Drawing.Size(42, 26)
        Me.zn15Vc2015_.TabIndex = 136
        Me.zn15Vc2015_.Text = "15"
        Me.zn15Vc2015_.UseVisualStyleBackColor = True
        Me.zn15Vc2015_.Visible = False
    End Sub

End Class
