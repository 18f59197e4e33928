Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Me.Button829.Size = New System.Drawing.Size(42, 24)
        Me.Button829.TabIndex = 130
        Me.Button829.Text = "33"
        Me.Button829.UseVisualStyleBackColor = True
        Me.Button830.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button830.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button830.Location = New System.Drawing.Point(169, 25)
        Me.Button830.Name = "Button830"
        Me.Button830.Size = New System.Drawing.Size(42, 24)
        Me.Button830.TabIndex = 129
        Me.Button830.Text = "32"
        Me.Button830.UseVisualStyleBackColor = True
        Me.Button831.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button831.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button831.Location = New System.Drawing.Point(169, 2)
        Me.Button831.Name = "Button831"
        Me.Button831.Size = New System.Drawing.Size(42, 24)
        Me.Button831.TabIndex = 128
        Me.Button831.Text = "31"
        Me.Button831.UseVisualStyleBackColor = True
        Me.Button832.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button832.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button832.Location = New System.Drawing.Point(115, 233)
        Me.Button832.Name = "Button832"
        Me.Button832.Size = New System.Drawing.Size(42, 24)
        Me.Button832.TabIndex = 127
        Me.Button832.Text = "30"
        Me.Button832.UseVisualStyleBackColor = True
        Me.Button833.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button833.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button833.Location = New System.Drawing.Point(115, 207)
        Me.Button833.Name = "Button833"
        Me.Button833.Size = New System.Drawing.Size(42, 24)
        Me.Button833.TabIndex = 126
        Me.Button833.Text = "29"
        Me.Button833.UseVisualStyleBackColor = True
        Me.Button834.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button834.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button834.Location = New System.Drawing.Point(115, 181)
        Me.Button834.Name = "Button834"
        Me.Button834.Size = New System.Drawing.Size(42, 24)
        Me.Button834.TabIndex = 125
        Me.Button834.Text = "28"
        Me.Button834.UseVisualStyleBackColor = True
        Me.Button835.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button835.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button835.Location = New System.Drawing.Point(115, 155)
        Me.Button835.Name = "Button835"
        Me.Button835.Size = New System.Drawing.Size(42, 24)
        Me.Button835.TabIndex = 124
        Me.Button835.Text = "27"
        Me.Button835.UseVisualStyleBackColor = True
        Me.Button836.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button836.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button836.Location = New System.Drawing.Point(115, 129)
        Me.Button836.Name = "Button836"
        Me.Button836.Size = New System.Drawing.Size(42, 24)
        Me.Button836.TabIndex = 123
        Me.Button836.Text = "26"
        Me.Button836.UseVisualStyleBackColor = True
        Me.Button837.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button837.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button837.Location = New System.Drawing.Point(115, 104)
        Me.Button837.Name = "Button837"
        Me.Button837.Size = New System.Drawing.Size(42, 24)
        Me.Button837.TabIndex = 122
        Me.Button837.Text = "25"
        Me.Button837.UseVisualStyleBackColor = True
        Me.Button838.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button838.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button838.Location = New System.Drawing.Point(115, 78)
        Me.Button838.Name = "Button838"
        Me.Button838.Size = New System.Drawing.Size(42, 24)
        Me.Button838.TabIndex = 121
        Me.Button838.Text = "24"
        Me.Button838.UseVisualStyleBackColor = True
        Me.Button839.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button839.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button839.Location = New System.Drawing.Point(115, 52)
        Me.Button839.Name = "Button839"
        Me.Button839.Size = New System.Drawing.Size(42, 24)
        Me.Button839.TabIndex = 120
        Me.Button839.Text = "23"
        Me.Button839.UseVisualStyleBackColor = True
        Me.Button840.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button840.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button840.Location = New System.Drawing.Point(115, 26)
        Me.Button840.Name = "Button840"
        Me.Button840.Size = New System.Drawing.Size(42, 24)
        Me.Button840.TabIndex = 119
        Me.Button840.Text = "22"
        Me.Button840.UseVisualStyleBackColor = True
        Me.Button841.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button841.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button841.Location = New System.Drawing.Point(115, 2)
        Me.Button841.Name = "Button841"
        Me.Button841.Size = New System.Drawing.Size(42, 24)
        Me.Button841.TabIndex = 118
        Me.Button841.Text = "21"
        Me.Button841.UseVisualStyleBackColor = True
        Me.Button842.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button842.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button842.Location = New System.Drawing.Point(60, 233)
        Me.Button842.Name = "Button842"
        Me.Button842.Size = New System.Drawing.Size(42, 24)
        Me.Button842.TabIndex = 117
        Me.Button842.Text = "20"
        Me.Button842.UseVisualStyleBackColor = True
        Me.Button843.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button843.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button843.Location = New System.Drawing.Point(60, 208)
        Me.Button843.Name = "Button843"
        Me.Button843.Size = New System.Drawing.Size(42, 24)
        Me.Button843.TabIndex = 116
        Me.Button843.Text = "19"
        Me.Button843.UseVisualStyleBackColor = True
        Me.Button844.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button844.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button844.Location = New System.Drawing.Point(60, 183)
        Me.Button844.Name = "Button844"
        Me.Button844.Size = New System.Drawing.Size(42, 24)
        Me.Button844.TabIndex = 115
        Me.Button844.Text = "18"
        Me.Button844.UseVisualStyleBackColor = True
        Me.Button845.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button845.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button845.Location = New System.Drawing.Point(60, 157)
        Me.Button845.Name = "Button845"
        Me.Button845.Size = New System.Drawing.Size(42, 24)
        Me.Button845.TabIndex = 114
        Me.Button845.Text = "17"
        Me.Button845.UseVisualStyleBackColor = True
        Me.Button846.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button846.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button846.Location = New System.Drawing.Point(60, 131)
        Me.Button846.Name = "Button846"
        Me.Button846.Size = New System.Drawing.Size(42, 24)
        Me.Button846.TabIndex = 113
        Me.Button846.Text = "16"
        Me.Button846.UseVisualStyleBackColor = True
        Me.Button847.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button847.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button847.Location = New System.Drawing.Point(60, 105)
        Me.Button847.Name = "Button847"
        Me.Button847.Size = New System.Drawing.Size(42, 24)
        Me.Button847.TabIndex = 112
        Me.Button847.Text = "15"
        Me.Button847.UseVisualStyleBackColor = True
        Me.Button848.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button848.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button848.Location = New System.Drawing.Point(60, 79)
        Me.Button848.Name = "Button848"
        Me.Button848.Size = New System.Drawing.Size(42, 24)
        Me.Button848.TabIndex = 111
        Me.Button848.Text = "14"
        Me.Button848.UseVisualStyleBackColor = True
        Me.Button849.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button849.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button849.Location = New System.Drawing.Point(60, 53)
        Me.Button849.Name = "Button849"
        Me.Button849.Size = New System.Drawing.Size(42, 24)
        Me.Button849.TabIndex = 110
        Me.Button849.Text = "13"
        Me.Button849.UseVisualStyleBackColor = True
        Me.Button850.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button850.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button850.Location = New System.Drawing.Point(60, 27)
        Me.Button850.Name = "Button850"
        Me.Button850.Size = New System.Drawing.Size(42, 24)
        Me.Button850.TabIndex = 109
        Me.Button850.Text = "12"
        Me.Button850.UseVisualStyleBackColor = True
        Me.Button851.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button851.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button851.Location = New System.Drawing.Point(60, 2)
        Me.Button851.Name = "Button851"
        Me.Button851.Size = New System.Drawing.Size(42, 24)
        Me.Button851.TabIndex = 108
        Me.Button851.Text = "11"
        Me.Button851.UseVisualStyleBackColor = True
        Me.Button852.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button852.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button852.Location = New System.Drawing.Point(4, 233)
        Me.Button852.Name = "Button852"
        Me.Button852.Size = New System.Drawing.Size(42, 24)
        Me.Button852.TabIndex = 107
        Me.Button852.Text = "10"
        Me.Button852.UseVisualStyleBackColor = True
        Me.Button853.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button853.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button853.Location = New System.Drawing.Point(4, 208)
        Me.Button853.Name = "Button853"
        Me.Button853.Size = New System.Drawing.Size(42, 24)
        Me.Button853.TabIndex = 106
        Me.Button853.Text = "9"
        Me.Button853.UseVisualStyleBackColor = True
        Me.Button854.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button854.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button854.Location = New System.Drawing.Point(4, 183)
        Me.Button854.Name = "Button854"
        Me.Button854.Size = New System.Drawing.Size(42, 24)
        Me.Button854.TabIndex = 105
        Me.Button854.Text = "8"
        Me.Button854.UseVisualStyleBackColor = True
        Me.Button855.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button855.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button855.Location = New System.Drawing.Point(4, 157)
        Me.Button855.Name = "Button855"
        Me.Button855.Size = New System.Drawing.Size(42, 24)
        Me.Button855.TabIndex = 104
        Me.Button855.Text = "7"
        Me.Button855.UseVisualStyleBackColor = True
        Me.Button856.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button856.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button856.Location = New System.Drawing.Point(4, 131)
        Me.Button856.Name = "Button856"
        Me.Button856.Size = New System.Drawing.Size(42, 24)
        Me.Button856.TabIndex = 103
        Me.Button856.Text = "6"
        Me.Button856.UseVisualStyleBackColor = True
        Me.Button857.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button857.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button857.Location = New System.Drawing.Point(4, 105)
        Me.Button857.Name = "Button857"
        Me.Button857.Size = New System.Drawing.Size(42, 24)
        Me.Button857.TabIndex = 102
        Me.Button857.Text = "5"
        Me.Button857.UseVisualStyleBackColor = True
        Me.Button858.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button858.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button858.Location = New System.Drawing.Point(4, 79)
        Me.Button858.Name = "Button858"
        Me.Button858.Size = New System.Drawing.Size(42, 24)
        Me.Button858.TabIndex = 101
        Me.Button858.Text = "4"
        Me.Button858.UseVisualStyleBackColor = True
        Me.Button859.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button859.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button859.Location = New System.Drawing.Point(4, 53)
        Me.Button859.Name = "Button859"
        Me.Button859.Size = New System.Drawing.Size(42, 24)
        Me.Button859.TabIndex = 100
        Me.Button859.Text = "3"
        Me.Button859.UseVisualStyleBackColor = True
        Me.Button860.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button860.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button860.Location = New System.Drawing.Point(4, 27)
        Me.Button860.Name = "Button860"
        Me.Button860.Size = New System.Drawing.Size(42, 24)
        Me.Button860.TabIndex = 99
        Me.Button860.Text = "2"
        Me.Button860.UseVisualStyleBackColor = True
        Me.Button861.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button861.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button861.Location = New System.Drawing.Point(4, 2)
        Me.Button861.Name = "Button861"
        Me.Button861.Size = New System.Drawing.Size(42, 24)
        Me.Button861.TabIndex = 98
        Me.Button861.Text = "1"
        Me.Button861.UseVisualStyleBackColor = True
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 20)
        Me.Label10.TabIndex = 204
        Me.Label10.Text = "Каналы индикации"
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 20)
        Me.Label13.TabIndex = 203
        Me.Label13.Text = "Ключи"
        Me.Timer_IsLinkDevice.Interval = 1000
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1269, 705)
        Me.Controls.Add(Me.StatusStripMy)
        Me.Controls.Add(Me.tlstrMenuTop)
        Me.Controls.Add(Me.tabCtrl_)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = DirectCast(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Программа конфигурирования прибора пультового ВЕТТА – КП"
        Me.StatusStripMy.ResumeLayout(False)
        Me.StatusStripMy.PerformLayout()
        Me.tlstrMenuTop.ResumeLayout(False)
        Me.tlstrMenuTop.PerformLayout()
        Me.tabHelp.ResumeLayout(False)
        Me.tabCtrlJrnEvnt.ResumeLayout(False)
        Me.tabKey.ResumeLayout(False)
        Me.tabKey.PerformLayout()
        Me.AddPanelForKeys2.ResumeLayout(False)
        Me.ContextMenuStripForChnIndKeyMy.ResumeLayout(False)
        Me.AddPanelForKeys3.ResumeLayout(False)
        Me.AddPanelForKeys1.ResumeLayout(False)
        Me.MainPanelForKeys.ResumeLayout(False)
        Me.ContextMenuStripForKeys.ResumeLayout(False)
        Me.tabLinkPOO_Device.ResumeLayout(False)
        Me.tabLinkPOO_Device.PerformLayout()
        Me.tabReadWriteConf.ResumeLayout(False)
        Me.tabReadWriteConf.PerformLayout()
        Me.panelForNLineCryptWait.ResumeLayout(False)
        Me.panelForNLineCryptWait.PerformLayout()
        Me.panelWait.ResumeLayout(False)
        Me.panelWait.PerformLayout()
        Me.panelSelNLine.ResumeLayout(False)
        Me.panelSelNLine.PerformLayout()
        Me.tabCtrlConf.ResumeLayout(False)
        Me.tabCtrlConf.PerformLayout()
        Me.panelZones.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.AddPanel2.ResumeLayout(False)
        Me.ContextMenuStripChanelIndic.ResumeLayout(False)
        Me.AddPanel3.ResumeLayout(False)
        Me.AddPanel1.ResumeLayout(False)
        Me.ContextMenuStripForDevice.ResumeLayout(False)
        Me.mainAddPanel.ResumeLayout(False)
        Me.tabCtrl_.ResumeLayout(False)
        Me.tabGroupsAlerts.ResumeLayout(False)
        Me.tabGroupsAlerts.PerformLayout()
        Me.tabRele.ResumeLayout(False)
        Me.tabRele.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.npdDelayOperationCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbWorkCC.ResumeLayout(False)
        Me.grbWorkCC.PerformLayout()
        CType(Me.npdOperatingTimeCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AddPanelForCC2.ResumeLayout(False)
        Me.ContextMenuStripForChsComms.ResumeLayout(False)
        Me.AddPanelForCC3.ResumeLayout(False)
        Me.AddPanelForCC1.ResumeLayout(False)
        Me.MainPanelForCC.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
