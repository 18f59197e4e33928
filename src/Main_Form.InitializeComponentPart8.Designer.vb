Imports System.IO.Ports

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.mainAddPanel.Controls.Add(Me.CI34)
        Me.mainAddPanel.Controls.Add(Me.CI33)
        Me.mainAddPanel.Controls.Add(Me.CI32)
        Me.mainAddPanel.Controls.Add(Me.CI31)
        Me.mainAddPanel.Controls.Add(Me.CI30)
        Me.mainAddPanel.Controls.Add(Me.CI29)
        Me.mainAddPanel.Controls.Add(Me.CI28)
        Me.mainAddPanel.Controls.Add(Me.CI27)
        Me.mainAddPanel.Controls.Add(Me.CI26)
        Me.mainAddPanel.Controls.Add(Me.CI25)
        Me.mainAddPanel.Controls.Add(Me.CI24)
        Me.mainAddPanel.Controls.Add(Me.CI23)
        Me.mainAddPanel.Controls.Add(Me.CI22)
        Me.mainAddPanel.Controls.Add(Me.CI21)
        Me.mainAddPanel.Controls.Add(Me.CI20)
        Me.mainAddPanel.Controls.Add(Me.CI19)
        Me.mainAddPanel.Controls.Add(Me.CI18)
        Me.mainAddPanel.Controls.Add(Me.CI17)
        Me.mainAddPanel.Controls.Add(Me.CI16)
        Me.mainAddPanel.Controls.Add(Me.CI15)
        Me.mainAddPanel.Controls.Add(Me.CI14)
        Me.mainAddPanel.Controls.Add(Me.CI13)
        Me.mainAddPanel.Controls.Add(Me.CI12)
        Me.mainAddPanel.Controls.Add(Me.CI11)
        Me.mainAddPanel.Controls.Add(Me.CI10)
        Me.mainAddPanel.Controls.Add(Me.CI9)
        Me.mainAddPanel.Controls.Add(Me.CI8)
        Me.mainAddPanel.Controls.Add(Me.CI7)
        Me.mainAddPanel.Controls.Add(Me.CI6)
        Me.mainAddPanel.Controls.Add(Me.CI5)
        Me.mainAddPanel.Controls.Add(Me.CI4)
        Me.mainAddPanel.Controls.Add(Me.CI3)
        Me.mainAddPanel.Controls.Add(Me.CI2)
        Me.mainAddPanel.Controls.Add(Me.CI1)
        Me.mainAddPanel.Enabled = False
        Me.mainAddPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mainAddPanel.Location = New System.Drawing.Point(6, 44)
        Me.mainAddPanel.Margin = New System.Windows.Forms.Padding(5)
        Me.mainAddPanel.Name = "mainAddPanel"
        Me.mainAddPanel.Size = New System.Drawing.Size(275, 281)
        Me.mainAddPanel.TabIndex = 129
        '
        'CI50
        '
        Me.CI50.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI50.Location = New System.Drawing.Point(227, 250)
        Me.CI50.Name = "CI50"
        Me.CI50.Size = New System.Drawing.Size(42, 26)
        Me.CI50.TabIndex = 147
        Me.CI50.Text = "50"
        Me.CI50.UseVisualStyleBackColor = True
        '
        'CI49
        '
        Me.CI49.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI49.Location = New System.Drawing.Point(227, 222)
        Me.CI49.Name = "CI49"
        Me.CI49.Size = New System.Drawing.Size(42, 26)
        Me.CI49.TabIndex = 146
        Me.CI49.Text = "49"
        Me.CI49.UseVisualStyleBackColor = True
        '
        'CI48
        '
        Me.CI48.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI48.Location = New System.Drawing.Point(227, 194)
        Me.CI48.Name = "CI48"
        Me.CI48.Size = New System.Drawing.Size(42, 26)
        Me.CI48.TabIndex = 145
        Me.CI48.Text = "48"
        Me.CI48.UseVisualStyleBackColor = True
        '
        'CI47
        '
        Me.CI47.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI47.Location = New System.Drawing.Point(227, 167)
        Me.CI47.Name = "CI47"
        Me.CI47.Size = New System.Drawing.Size(42, 26)
        Me.CI47.TabIndex = 144
        Me.CI47.Text = "47"
        Me.CI47.UseVisualStyleBackColor = True
        '
        'CI46
        '
        Me.CI46.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI46.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI46.Location = New System.Drawing.Point(227, 139)
        Me.CI46.Name = "CI46"
        Me.CI46.Size = New System.Drawing.Size(42, 26)
        Me.CI46.TabIndex = 143
        Me.CI46.Text = "46"
        Me.CI46.UseVisualStyleBackColor = True
        '
        'CI45
        '
        Me.CI45.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI45.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI45.Location = New System.Drawing.Point(227, 111)
        Me.CI45.Name = "CI45"
        Me.CI45.Size = New System.Drawing.Size(42, 26)
        Me.CI45.TabIndex = 142
        Me.CI45.Text = "45"
        Me.CI45.UseVisualStyleBackColor = True
        '
        'CI44
        '
        Me.CI44.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI44.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI44.Location = New System.Drawing.Point(227, 84)
        Me.CI44.Name = "CI44"
        Me.CI44.Size = New System.Drawing.Size(42, 26)
        Me.CI44.TabIndex = 141
        Me.CI44.Text = "44"
        Me.CI44.UseVisualStyleBackColor = True
        '
        'CI43
        '
        Me.CI43.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI43.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI43.Location = New System.Drawing.Point(227, 57)
        Me.CI43.Name = "CI43"
        Me.CI43.Size = New System.Drawing.Size(42, 26)
        Me.CI43.TabIndex = 140
        Me.CI43.Text = addPanl3_2
        Me.CI43.UseVisualStyleBackColor = True
        '
        'CI42
        '
        Me.CI42.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI42.Location = New System.Drawing.Point(227, 30)
        Me.CI42.Name = "CI42"
        Me.CI42.Size = New System.Drawing.Size(42, 26)
        Me.CI42.TabIndex = 139
        Me.CI42.Text = addPanl2_2
        Me.CI42.UseVisualStyleBackColor = True
        '
        'CI41
        '
        Me.CI41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CI41.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI41.Location = New System.Drawing.Point(227, 3)
        Me.CI41.Name = "CI41"
        Me.CI41.Size = New System.Drawing.Size(42, 26)
        Me.CI41.TabIndex = 138
        Me.CI41.Text = addPanl1_2
        Me.CI41.UseVisualStyleBackColor = False
        '
        'CI40
        '
        Me.CI40.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI40.Location = New System.Drawing.Point(171, 250)
        Me.CI40.Name = "CI40"
        Me.CI40.Size = New System.Drawing.Size(42, 26)
        Me.CI40.TabIndex = 137
        Me.CI40.Text = "40"
        Me.CI40.UseVisualStyleBackColor = True
        '
        'CI39
        '
        Me.CI39.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI39.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI39.Location = New System.Drawing.Point(171, 222)
        Me.CI39.Name = "CI39"
        Me.CI39.Size = New System.Drawing.Size(42, 26)
        Me.CI39.TabIndex = 136
        Me.CI39.Text = "39"
        Me.CI39.UseVisualStyleBackColor = True
        '
        'CI38
        '
        Me.CI38.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI38.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI38.Location = New System.Drawing.Point(171, 194)
        Me.CI38.Name = "CI38"
        Me.CI38.Size = New System.Drawing.Size(42, 26)
        Me.CI38.TabIndex = 135
        Me.CI38.Text = "38"
        Me.CI38.UseVisualStyleBackColor = True
        '
        'CI37
        '
        Me.CI37.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI37.Location = New System.Drawing.Point(171, 167)
        Me.CI37.Name = "CI37"
        Me.CI37.Size = New System.Drawing.Size(42, 26)
        Me.CI37.TabIndex = 134
        Me.CI37.Text = "37"
        Me.CI37.UseVisualStyleBackColor = True
        '
        'CI36
        '
        Me.CI36.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI36.Location = New System.Drawing.Point(171, 139)
        Me.CI36.Name = "CI36"
        Me.CI36.Size = New System.Drawing.Size(42, 26)
        Me.CI36.TabIndex = 133
        Me.CI36.Text = "36"
        Me.CI36.UseVisualStyleBackColor = True
        '
        'CI35
        '
        Me.CI35.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI35.Location = New System.Drawing.Point(171, 111)
        Me.CI35.Name = "CI35"
        Me.CI35.Size = New System.Drawing.Size(42, 26)
        Me.CI35.TabIndex = 132
        Me.CI35.Text = "35"
        Me.CI35.UseVisualStyleBackColor = True
        '
        'CI34
        '
        Me.CI34.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI34.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI34.Location = New System.Drawing.Point(171, 84)
        Me.CI34.Name = "CI34"
        Me.CI34.Size = New System.Drawing.Size(42, 26)
        Me.CI34.TabIndex = 131
        Me.CI34.Text = "34"
        Me.CI34.UseVisualStyleBackColor = True
        '
        'CI33
        '
        Me.CI33.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI33.Location = New System.Drawing.Point(171, 57)
        Me.CI33.Name = "CI33"
        Me.CI33.Size = New System.Drawing.Size(42, 26)
        Me.CI33.TabIndex = 130
        Me.CI33.Text = "33"
        Me.CI33.UseVisualStyleBackColor = True
        '
        'CI32
        '
        Me.CI32.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI32.Location = New System.Drawing.Point(171, 30)
        Me.CI32.Name = "CI32"
        Me.CI32.Size = New System.Drawing.Size(42, 26)
        Me.CI32.TabIndex = 129
        Me.CI32.Text = "32"
        Me.CI32.UseVisualStyleBackColor = True
        '
        'CI31
        '
        Me.CI31.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI31.Location = New System.Drawing.Point(171, 3)
        Me.CI31.Name = "CI31"
        Me.CI31.Size = New System.Drawing.Size(42, 26)
        Me.CI31.TabIndex = 128
        Me.CI31.Text = "31"
        Me.CI31.UseVisualStyleBackColor = True
        '
        'CI30
        '
        Me.CI30.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI30.Location = New System.Drawing.Point(115, 250)
        Me.CI30.Name = "CI30"
        Me.CI30.Size = New System.Drawing.Size(42, 26)
        Me.CI30.TabIndex = 127
        Me.CI30.Text = "30"
        Me.CI30.UseVisualStyleBackColor = True
        '
        'CI29
        '
        Me.CI29.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI29.Location = New System.Drawing.Point(115, 222)
        Me.CI29.Name = "CI29"
        Me.CI29.Size = New System.Drawing.Size(42, 26)
        Me.CI29.TabIndex = 126
        Me.CI29.Text = "29"
        Me.CI29.UseVisualStyleBackColor = True
        '
        'CI28
        '
        Me.CI28.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI28.Location = New System.Drawing.Point(115, 194)
        Me.CI28.Name = "CI28"
        Me.CI28.Size = New System.Drawing.Size(42, 26)
        Me.CI28.TabIndex = 125
        Me.CI28.Text = "28"
        Me.CI28.UseVisualStyleBackColor = True
        '
        'CI27
        '
        Me.CI27.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI27.Location = New System.Drawing.Point(115, 167)
        Me.CI27.Name = "CI27"
        Me.CI27.Size = New System.Drawing.Size(42, 26)
        Me.CI27.TabIndex = 124
        Me.CI27.Text = "27"
        Me.CI27.UseVisualStyleBackColor = True
        '
        'CI26
        '
        Me.CI26.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI26.Location = New System.Drawing.Point(115, 139)
        Me.CI26.Name = "CI26"
        Me.CI26.Size = New System.Drawing.Size(42, 26)
        Me.CI26.TabIndex = 123
        Me.CI26.Text = "26"
        Me.CI26.UseVisualStyleBackColor = True
        '
        'CI25
        '
        Me.CI25.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI25.Location = New System.Drawing.Point(115, 111)
        Me.CI25.Name = "CI25"
        Me.CI25.Size = New System.Drawing.Size(42, 26)
        Me.CI25.TabIndex = 122
        Me.CI25.Text = "25"
        Me.CI25.UseVisualStyleBackColor = True
        '
        'CI24
        '
        Me.CI24.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI24.Location = New System.Drawing.Point(115, 84)
        Me.CI24.Name = "CI24"
        Me.CI24.Size = New System.Drawing.Size(42, 26)
        Me.CI24.TabIndex = 121
        Me.CI24.Text = "24"
        Me.CI24.UseVisualStyleBackColor = True
        '
        'CI23
        '
        Me.CI23.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI23.Location = New System.Drawing.Point(115, 57)
        Me.CI23.Name = "CI23"
        Me.CI23.Size = New System.Drawing.Size(42, 26)
        Me.CI23.TabIndex = 120
        Me.CI23.Text = "23"
        Me.CI23.UseVisualStyleBackColor = True
        '
        'CI22
        '
        Me.CI22.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI22.Location = New System.Drawing.Point(115, 30)
        Me.CI22.Name = "CI22"
        Me.CI22.Size = New System.Drawing.Size(42, 26)
        Me.CI22.TabIndex = 119
        Me.CI22.Text = "22"
        Me.CI22.UseVisualStyleBackColor = True
        '
        'CI21
        '
        Me.CI21.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI21.Location = New System.Drawing.Point(115, 3)
        Me.CI21.Name = "CI21"
        Me.CI21.Size = New System.Drawing.Size(42, 26)
        Me.CI21.TabIndex = 118
        Me.CI21.Text = "21"
        Me.CI21.UseVisualStyleBackColor = True
        '
        'CI20
        '
        Me.CI20.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI20.Location = New System.Drawing.Point(59, 250)
        Me.CI20.Name = "CI20"
        Me.CI20.Size = New System.Drawing.Size(42, 26)
        Me.CI20.TabIndex = 117
        Me.CI20.Text = "20"
        Me.CI20.UseVisualStyleBackColor = True
        '
        'CI19
        '
        Me.CI19.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI19.Location = New System.Drawing.Point(59, 222)
        Me.CI19.Name = "CI19"
        Me.CI19.Size = New System.Drawing.Size(42, 26)
        Me.CI19.TabIndex = 116
        Me.CI19.Text = "19"
        Me.CI19.UseVisualStyleBackColor = True
        '
        'CI18
        '
        Me.CI18.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI18.Location = New System.Drawing.Point(59, 194)
        Me.CI18.Name = "CI18"
        Me.CI18.Size = New System.Drawing.Size(42, 26)
        Me.CI18.TabIndex = 115
        Me.CI18.Text = "18"
        Me.CI18.UseVisualStyleBackColor = True
        '
        'CI17
        '
        Me.CI17.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI17.Location = New System.Drawing.Point(59, 167)
        Me.CI17.Name = "CI17"
        Me.CI17.Size = New System.Drawing.Size(42, 26)
        Me.CI17.TabIndex = 114
        Me.CI17.Text = "17"
        Me.CI17.UseVisualStyleBackColor = True
        '
        'CI16
        '
        Me.CI16.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI16.Location = New System.Drawing.Point(59, 139)
        Me.CI16.Name = "CI16"
        Me.CI16.Size = New System.Drawing.Size(42, 26)
        Me.CI16.TabIndex = 113
        Me.CI16.Text = "16"
        Me.CI16.UseVisualStyleBackColor = True
        '
        'CI15
        '
        Me.CI15.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI15.Location = New System.Drawing.Point(59, 111)
        Me.CI15.Name = "CI15"
        Me.CI15.Size = New System.Drawing.Size(42, 26)
        Me.CI15.TabIndex = 112
        Me.CI15.Text = "15"
        Me.CI15.UseVisualStyleBackColor = True
        '
        'CI14
        '
        Me.CI14.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI14.Location = New System.Drawing.Point(59, 84)
        Me.CI14.Name = "CI14"
        Me.CI14.Size = New System.Drawing.Size(42, 26)
        Me.CI14.TabIndex = 111
        Me.CI14.Text = "14"
        Me.CI14.UseVisualStyleBackColor = True
        '
        'CI13
        '
        Me.CI13.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI13.Location = New System.Drawing.Point(59, 57)
        Me.CI13.Name = "CI13"
        Me.CI13.Size = New System.Drawing.Size(42, 26)
        Me.CI13.TabIndex = 110
        Me.CI13.Text = "13"
        Me.CI13.UseVisualStyleBackColor = True
        '
        'CI12
        '
        Me.CI12.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI12.Location = New System.Drawing.Point(59, 30)
        Me.CI12.Name = "CI12"
        Me.CI12.Size = New System.Drawing.Size(42, 26)
        Me.CI12.TabIndex = 109
        Me.CI12.Text = "12"
        Me.CI12.UseVisualStyleBackColor = True
        '
        'CI11
        '
        Me.CI11.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI11.Location = New System.Drawing.Point(59, 3)
        Me.CI11.Name = "CI11"
        Me.CI11.Size = New System.Drawing.Size(42, 26)
        Me.CI11.TabIndex = 108
        Me.CI11.Text = "11"
        Me.CI11.UseVisualStyleBackColor = True
        '
        'CI10
        '
        Me.CI10.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI10.Location = New System.Drawing.Point(4, 250)
        Me.CI10.Name = "CI10"
        Me.CI10.Size = New System.Drawing.Size(42, 26)
        Me.CI10.TabIndex = 107
        Me.CI10.Text = "10"
        Me.CI10.UseVisualStyleBackColor = True
        '
        'CI9
        '
        Me.CI9.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI9.Location = New System.Drawing.Point(4, 222)
        Me.CI9.Name = "CI9"
        Me.CI9.Size = New System.Drawing.Size(42, 26)
        Me.CI9.TabIndex = 106
        Me.CI9.Text = "9"
        Me.CI9.UseVisualStyleBackColor = True
        '
        'CI8
        '
        Me.CI8.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI8.Location = New System.Drawing.Point(4, 194)
        Me.CI8.Name = "CI8"
        Me.CI8.Size = New System.Drawing.Size(42, 26)
        Me.CI8.TabIndex = 105
        Me.CI8.Text = "8"
        Me.CI8.UseVisualStyleBackColor = True
        '
        'CI7
        '
        Me.CI7.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI7.Location = New System.Drawing.Point(4, 167)
        Me.CI7.Name = "CI7"
        Me.CI7.Size = New System.Drawing.Size(42, 26)
        Me.CI7.TabIndex = 104
        Me.CI7.Text = "7"
        Me.CI7.UseVisualStyleBackColor = True
        '
        'CI6
        '
        Me.CI6.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI6.Location = New System.Drawing.Point(4, 139)
        Me.CI6.Name = "CI6"
        Me.CI6.Size = New System.Drawing.Size(42, 26)
        Me.CI6.TabIndex = 103
        Me.CI6.Text = "6"
        Me.CI6.UseVisualStyleBackColor = True
        '
        'CI5
        '
        Me.CI5.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI5.Location = New System.Drawing.Point(4, 111)
        Me.CI5.Name = "CI5"
        Me.CI5.Size = New System.Drawing.Size(42, 26)
        Me.CI5.TabIndex = 102
        Me.CI5.Text = "5"
        Me.CI5.UseVisualStyleBackColor = True
        '
        'CI4
        '
        Me.CI4.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI4.Location = New System.Drawing.Point(4, 84)
        Me.CI4.Name = "CI4"
        Me.CI4.Size = New System.Drawing.Size(42, 26)
        Me.CI4.TabIndex = 101
        Me.CI4.Text = "4"
        Me.CI4.UseVisualStyleBackColor = True
        '
        'CI3
        '
        Me.CI3.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI3.Location = New System.Drawing.Point(4, 57)
        Me.CI3.Name = "CI3"
        Me.CI3.Size = New System.Drawing.Size(42, 26)
        Me.CI3.TabIndex = 100
        Me.CI3.Text = "3"
        Me.CI3.UseVisualStyleBackColor = True
        '
        'CI2
        '
        Me.CI2.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI2.Location = New System.Drawing.Point(4, 30)
        Me.CI2.Name = "CI2"
        Me.CI2.Size = New System.Drawing.Size(42, 26)
        Me.CI2.TabIndex = 99
        Me.CI2.Text = "2"
        Me.CI2.UseVisualStyleBackColor = True
        '
        'CI1
        '
        Me.CI1.ContextMenuStrip = Me.ContextMenuStripChanelIndic
        Me.CI1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI1.Location = New System.Drawing.Point(4, 3)
        Me.CI1.Name = "CI1"
        Me.CI1.Size = New System.Drawing.Size(42, 26)
        Me.CI1.TabIndex = 98
        Me.CI1.Text = "1"
        Me.CI1.UseVisualStyleBackColor = True
        '
        'lbChainInd
        '
        Me.lbChainInd.AutoSize = True
        Me.lbChainInd.BackColor = System.Drawing.SystemColors.Control
        Me.lbChainInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbChainInd.Location = New System.Drawing.Point(8, 11)
        Me.lbChainInd.Name = "lbChainInd"
        Me.lbChainInd.Size = New System.Drawing.Size(139, 18)
        Me.lbChainInd.TabIndex = 121
        Me.lbChainInd.Text = "Каналы индикации"
        '
        'tabCtrl_
        '
        Me.tabCtrl_.Size = New System.Drawing.Size(1266, 623)
        Me.tabCtrl_.Controls.Add(Me.tabCtrlConf)
        Me.tabCtrl_.Controls.Add(Me.tabKey)
        Me.tabCtrl_.Controls.Add(Me.tabGroupsAlerts)
        Me.tabCtrl_.Controls.Add(Me.tabRele)
        Me.tabCtrl_.Controls.Add(Me.tabLinkPOO_Device)
        Me.tabCtrl_.Controls.Add(Me.tabCtrlJrnEvnt)
        Me.tabCtrl_.Controls.Add(Me.tabReadWriteConf)
        Me.tabCtrl_.Controls.Add(Me.tabHelp)
        Me.tabCtrl_.Enabled = False
        Me.tabCtrl_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tabCtrl_.Location = New System.Drawing.Point(3, 57)
        Me.tabCtrl_.Name = "tabCtrl_"
        Me.tabCtrl_.SelectedIndex = 0
        Me.tabCtrl_.TabIndex = 119
        '
        'tabGroupsAlerts
        '
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts7)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts7)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts7)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts6)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts6)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts5)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts5)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts6)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts5)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts4)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts4)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts4)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts3)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts3)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts3)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts2)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts2)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts1)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts1)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts2)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts1)
        Me.tabGroupsAlerts.Controls.Add(Me.lboxGroupsAlerts0)
        Me.tabGroupsAlerts.Controls.Add(Me.lbGroupsAlerts0)
        Me.tabGroupsAlerts.Controls.Add(Me.pnlGroupsAlerts0)
        Me.tabGroupsAlerts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tabGroupsAlerts.Location = New System.Drawing.Point(4, 27)
        Me.tabGroupsAlerts.Name = "tabGroupsAlerts"
        Me.tabGroupsAlerts.Size = New System.Drawing.Size(1258, 592)
        Me.tabGroupsAlerts.TabIndex = 9
        Me.tabGroupsAlerts.Text = "Группы оповещения "
        Me.tabGroupsAlerts.UseVisualStyleBackColor = True
        '
        'lbGroupsAlerts7
        '
        Me.lbGroupsAlerts7.AutoSize = True
        Me.lbGroupsAlerts7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts7.Location = New System.Drawing.Point(982, 294)
        Me.lbGroupsAlerts7.Name = "lbGroupsAlerts7"
        Me.lbGroupsAlerts7.Size = New System.Drawing.Size(137, 15)
        Me.lbGroupsAlerts7.TabIndex = 212
        Me.lbGroupsAlerts7.Text = "группа оповещения N8"
        '
        'lboxGroupsAlerts7
        '
        Me.lboxGroupsAlerts7.AllowDrop = True
        Me.lboxGroupsAlerts7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lboxGroupsAlerts7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts7.FormattingEnabled = True
        Me.lboxGroupsAlerts7.HorizontalScrollbar = True
        Me.lboxGroupsAlerts7.ItemHeight = 16
        Me.lboxGroupsAlerts7.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D012", "D013"})
        Me.lboxGroupsAlerts7.Location = New System.Drawing.Point(915, 321)
        Me.lboxGroupsAlerts7.Name = "lboxGroupsAlerts7"
        Me.lboxGroupsAlerts7.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts7.Sorted = True
        Me.lboxGroupsAlerts7.TabIndex = 211
        '
        'pnlGroupsAlerts7
        '
        Me.pnlGroupsAlerts7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts7.Location = New System.Drawing.Point(899, 283)
        Me.pnlGroupsAlerts7.Name = "pnlGroupsAlerts7"
        Me.pnlGroupsAlerts7.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts7.TabIndex = 210
        Me.pnlGroupsAlerts7.UseVisualStyleBackColor = False
        '
        'lbGroupsAlerts6
        '
        Me.lbGroupsAlerts6.AutoSize = True
        Me.lbGroupsAlerts6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts6.Location = New System.Drawing.Point(681, 294)
        Me.lbGroupsAlerts6.Name = "lbGroupsAlerts6"
        Me.lbGroupsAlerts6.Size = New System.Drawing.Size(137, 15)
        Me.lbGroupsAlerts6.TabIndex = 209
        Me.lbGroupsAlerts6.Text = "группа оповещения N7"
        '
        'lboxGroupsAlerts6
        '
        Me.lboxGroupsAlerts6.AllowDrop = True
        Me.lboxGroupsAlerts6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lboxGroupsAlerts6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts6.FormattingEnabled = True
        Me.lboxGroupsAlerts6.HorizontalScrollbar = True
        Me.lboxGroupsAlerts6.ItemHeight = 16
        Me.lboxGroupsAlerts6.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D012", "D013"})
        Me.lboxGroupsAlerts6.Location = New System.Drawing.Point(616, 321)
        Me.lboxGroupsAlerts6.Name = "lboxGroupsAlerts6"
        Me.lboxGroupsAlerts6.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts6.Sorted = True
        Me.lboxGroupsAlerts6.TabIndex = 208
        '
        'lbGroupsAlerts5
        '
        Me.lbGroupsAlerts5.AutoSize = True
        Me.lbGroupsAlerts5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts5.Location = New System.Drawing.Point(380, 293)
        Me.lbGroupsAlerts5.Name = "lbGroupsAlerts5"
        Me.lbGroupsAlerts5.Size = New System.Drawing.Size(147, 16)
        Me.lbGroupsAlerts5.TabIndex = 207
        Me.lbGroupsAlerts5.Text = "группа оповещения N6"
        '
        'lboxGroupsAlerts5
        '
        Me.lboxGroupsAlerts5.AllowDrop = True
        Me.lboxGroupsAlerts5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts5.FormattingEnabled = True
        Me.lboxGroupsAlerts5.HorizontalScrollbar = True
        Me.lboxGroupsAlerts5.ItemHeight = 16
        Me.lboxGroupsAlerts5.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D012", "D013"})
        Me.lboxGroupsAlerts5.Location = New System.Drawing.Point(317, 321)
        Me.lboxGroupsAlerts5.Name = "lboxGroupsAlerts5"
        Me.lboxGroupsAlerts5.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts5.Sorted = True
        Me.lboxGroupsAlerts5.TabIndex = 206
        '
        'pnlGroupsAlerts6
        '
        Me.pnlGroupsAlerts6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts6.Location = New System.Drawing.Point(600, 283)
        Me.pnlGroupsAlerts6.Name = "pnlGroupsAlerts6"
        Me.pnlGroupsAlerts6.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts6.TabIndex = 205
        Me.pnlGroupsAlerts6.UseVisualStyleBackColor = False
        '
        'pnlGroupsAlerts5
        '
        Me.pnlGroupsAlerts5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pnlGroupsAlerts5.Location = New System.Drawing.Point(301, 283)
        Me.pnlGroupsAlerts5.Name = "pnlGroupsAlerts5"
        Me.pnlGroupsAlerts5.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts5.TabIndex = 204
        Me.pnlGroupsAlerts5.UseVisualStyleBackColor = False
        '
        'lboxGroupsAlerts4
        '
        Me.lboxGroupsAlerts4.AllowDrop = True
        Me.lboxGroupsAlerts4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts4.FormattingEnabled = True
        Me.lboxGroupsAlerts4.HorizontalScrollbar = True
        Me.lboxGroupsAlerts4.ItemHeight = 16
        Me.lboxGroupsAlerts4.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D013"})
        Me.lboxGroupsAlerts4.Location = New System.Drawing.Point(17, 321)
        Me.lboxGroupsAlerts4.Name = "lboxGroupsAlerts4"
        Me.lboxGroupsAlerts4.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts4.Sorted = True
        Me.lboxGroupsAlerts4.TabIndex = 203
        '
        'lbGroupsAlerts4
        '
        Me.lbGroupsAlerts4.AutoSize = True
        Me.lbGroupsAlerts4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts4.Location = New System.Drawing.Point(80, 293)
        Me.lbGroupsAlerts4.Name = "lbGroupsAlerts4"
        Me.lbGroupsAlerts4.Size = New System.Drawing.Size(147, 16)
        Me.lbGroupsAlerts4.TabIndex = 202
        Me.lbGroupsAlerts4.Text = "группа оповещения N5"
        '
        'pnlGroupsAlerts4
        '
        Me.pnlGroupsAlerts4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts4.Location = New System.Drawing.Point(3, 283)
        Me.pnlGroupsAlerts4.Name = "pnlGroupsAlerts4"
        Me.pnlGroupsAlerts4.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts4.TabIndex = 201
        Me.pnlGroupsAlerts4.UseVisualStyleBackColor = False
        '
        'lbGroupsAlerts3
        '
        Me.lbGroupsAlerts3.AutoSize = True
        Me.lbGroupsAlerts3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts3.Location = New System.Drawing.Point(982, 15)
        Me.lbGroupsAlerts3.Name = "lbGroupsAlerts3"
        Me.lbGroupsAlerts3.Size = New System.Drawing.Size(137, 15)
        Me.lbGroupsAlerts3.TabIndex = maxNumChanlIndc
        Me.lbGroupsAlerts3.Text = "группа оповещения N4"
        '
        'lboxGroupsAlerts3
        '
        Me.lboxGroupsAlerts3.AllowDrop = True
        Me.lboxGroupsAlerts3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lboxGroupsAlerts3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts3.FormattingEnabled = True
        Me.lboxGroupsAlerts3.HorizontalScrollbar = True
        Me.lboxGroupsAlerts3.ItemHeight = 16
        Me.lboxGroupsAlerts3.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D012", "D013"})
        Me.lboxGroupsAlerts3.Location = New System.Drawing.Point(915, 42)
        Me.lboxGroupsAlerts3.Name = "lboxGroupsAlerts3"
        Me.lboxGroupsAlerts3.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts3.Sorted = True
        Me.lboxGroupsAlerts3.TabIndex = 199
        '
        'pnlGroupsAlerts3
        '
        Me.pnlGroupsAlerts3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts3.Location = New System.Drawing.Point(899, 4)
        Me.pnlGroupsAlerts3.Name = "pnlGroupsAlerts3"
        Me.pnlGroupsAlerts3.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts3.TabIndex = 198
        Me.pnlGroupsAlerts3.UseVisualStyleBackColor = False
        '
        'lbGroupsAlerts2
        '
        Me.lbGroupsAlerts2.AutoSize = True
        Me.lbGroupsAlerts2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts2.Location = New System.Drawing.Point(681, 15)
        Me.lbGroupsAlerts2.Name = "lbGroupsAlerts2"
        Me.lbGroupsAlerts2.Size = New System.Drawing.Size(137, 15)
        Me.lbGroupsAlerts2.TabIndex = 196
        Me.lbGroupsAlerts2.Text = "группа оповещения N3"
        '
        'lboxGroupsAlerts2
        '
        Me.lboxGroupsAlerts2.AllowDrop = True
        Me.lboxGroupsAlerts2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lboxGroupsAlerts2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts2.FormattingEnabled = True
        Me.lboxGroupsAlerts2.HorizontalScrollbar = True
        Me.lboxGroupsAlerts2.ItemHeight = 16
        Me.lboxGroupsAlerts2.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D012", "D013"})
        Me.lboxGroupsAlerts2.Location = New System.Drawing.Point(616, 42)
        Me.lboxGroupsAlerts2.Name = "lboxGroupsAlerts2"
        Me.lboxGroupsAlerts2.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts2.Sorted = True
        Me.lboxGroupsAlerts2.TabIndex = 195
        '
        'lbGroupsAlerts1
        '
        Me.lbGroupsAlerts1.AutoSize = True
        Me.lbGroupsAlerts1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts1.Location = New System.Drawing.Point(380, 14)
        Me.lbGroupsAlerts1.Name = "lbGroupsAlerts1"
        Me.lbGroupsAlerts1.Size = New System.Drawing.Size(147, 16)
        Me.lbGroupsAlerts1.TabIndex = 194
        Me.lbGroupsAlerts1.Text = "группа оповещения N2"
        '
        'lboxGroupsAlerts1
        '
        Me.lboxGroupsAlerts1.AllowDrop = True
        Me.lboxGroupsAlerts1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts1.FormattingEnabled = True
        Me.lboxGroupsAlerts1.HorizontalScrollbar = True
        Me.lboxGroupsAlerts1.ItemHeight = 16
        Me.lboxGroupsAlerts1.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D012", "D013"})
        Me.lboxGroupsAlerts1.Location = New System.Drawing.Point(317, 42)
        Me.lboxGroupsAlerts1.Name = "lboxGroupsAlerts1"
        Me.lboxGroupsAlerts1.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts1.Sorted = True
        Me.lboxGroupsAlerts1.TabIndex = 193
        '
        'pnlGroupsAlerts2
        '
        Me.pnlGroupsAlerts2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts2.Location = New System.Drawing.Point(600, 4)
        Me.pnlGroupsAlerts2.Name = "pnlGroupsAlerts2"
        Me.pnlGroupsAlerts2.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts2.TabIndex = 192
        Me.pnlGroupsAlerts2.UseVisualStyleBackColor = False
        '
        'pnlGroupsAlerts1
        '
        Me.pnlGroupsAlerts1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pnlGroupsAlerts1.Location = New System.Drawing.Point(301, 4)
        Me.pnlGroupsAlerts1.Name = "pnlGroupsAlerts1"
        Me.pnlGroupsAlerts1.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts1.TabIndex = 191
        Me.pnlGroupsAlerts1.UseVisualStyleBackColor = False
        '
        'lboxGroupsAlerts0
        '
        Me.lboxGroupsAlerts0.AllowDrop = True
        Me.lboxGroupsAlerts0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lboxGroupsAlerts0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lboxGroupsAlerts0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lboxGroupsAlerts0.FormattingEnabled = True
        Me.lboxGroupsAlerts0.HorizontalScrollbar = True
        Me.lboxGroupsAlerts0.ItemHeight = 16
        Me.lboxGroupsAlerts0.Items.AddRange(New Object() {"D001", "D003 ", "D007 ", "D010", "D013"})
        Me.lboxGroupsAlerts0.Location = New System.Drawing.Point(17, 42)
        Me.lboxGroupsAlerts0.Name = "lboxGroupsAlerts0"
        Me.lboxGroupsAlerts0.Size = New System.Drawing.Size(273, 194)
        Me.lboxGroupsAlerts0.Sorted = True
        Me.lboxGroupsAlerts0.TabIndex = 190
        '
        'lbGroupsAlerts0
        '
        Me.lbGroupsAlerts0.AutoSize = True
        Me.lbGroupsAlerts0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbGroupsAlerts0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGroupsAlerts0.Location = New System.Drawing.Point(80, 14)
        Me.lbGroupsAlerts0.Name = "lbGroupsAlerts0"
        Me.lbGroupsAlerts0.Size = New System.Drawing.Size(147, 16)
        Me.lbGroupsAlerts0.TabIndex = 189
        Me.lbGroupsAlerts0.Text = "группа оповещения N1"
        '
        'pnlGroupsAlerts0
        '
        Me.pnlGroupsAlerts0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlGroupsAlerts0.Location = New System.Drawing.Point(3, 4)
        Me.pnlGroupsAlerts0.Name = "pnlGroupsAlerts0"
        Me.pnlGroupsAlerts0.Size = New System.Drawing.Size(301, 281)
        Me.pnlGroupsAlerts0.TabIndex = 188
        Me.pnlGroupsAlerts0.UseVisualStyleBackColor = False
        '
        'tabRele
        '
        Me.tabRele.Controls.Add(Me.GroupBox1)
        Me.tabRele.Controls.Add(Me.grbWorkCC)
        Me.tabRele.Controls.Add(Me.Label22)
        Me.tabRele.Controls.Add(Me.listChComLinkChnInd)
        Me.tabRele.Controls.Add(Me.Label9)
        Me.tabRele.Controls.Add(Me.listboxTypeCC)
        Me.tabRele.Controls.Add(Me.lbTypeCC)
        Me.tabRele.Controls.Add(Me.listboxFreeCC)
        Me.tabRele.Controls.Add(Me.lbAnchoredCC)
        Me.tabRele.Controls.Add(Me.lbFreeCC)
        Me.tabRele.Controls.Add(Me.AddPanelForCC2)
        Me.tabRele.Controls.Add(Me.AddPanelForCC3)
        Me.tabRele.Controls.Add(Me.AddPanelForCC1)
        Me.tabRele.Controls.Add(Me.listboxFixedCC)
        Me.tabRele.Controls.Add(Me.MainPanelForCC)
        Me.tabRele.Controls.Add(Me.Label11)
        Me.tabRele.Location = New System.Drawing.Point(4, 27)
        Me.tabRele.Name = "tabRele"
        Me.tabRele.Size = New System.Drawing.Size(1258, 592)
        Me.tabRele.TabIndex = 10
        Me.tabRele.Text = "Каналы коммутации"
        Me.tabRele.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.npdDelayOperationCC)
        Me.GroupBox1.Controls.Add(Me.lbDelayOperationCC)
        Me.GroupBox1.Location = New System.Drawing.Point(625, 469)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 51)
        Me.GroupBox1.TabIndex = 225
        Me.GroupBox1.TabStop = False
        '
        'npdDelayOperationCC
        '
        Me.npdDelayOperationCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.npdDelayOperationCC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.npdDelayOperationCC.Location = New System.Drawing.Point(2, 20)
        Me.npdDelayOperationCC.Maximum = New Decimal(New Integer() {maxNpdOperatingTimeCC, 0, 0, 0})
        Me.npdDelayOperationCC.Name = "npdDelayOperationCC"
        Me.npdDelayOperationCC.Size = New System.Drawing.Size(103, 21)
        Me.npdDelayOperationCC.TabIndex = 214
        '
        'lbDelayOperationCC
        '
        Me.lbDelayOperationCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbDelayOperationCC.AutoSize = True
        Me.lbDelayOperationCC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbDelayOperationCC.Location = New System.Drawing.Point(159, 21)
        Me.lbDelayOperationCC.Name = "lbDelayOperationCC"
        Me.lbDelayOperationCC.Size = New System.Drawing.Size(307, 16)
        Me.lbDelayOperationCC.TabIndex = 217
        Me.lbDelayOperationCC.Text = "Задержка срабатывания Канала Коммутации, сек"
        '
        'grbWorkCC
        '
        Me.grbWorkCC.Controls.Add(Me.npdOperatingTimeCC)
        Me.grbWorkCC.Controls.Add(Me.chbConstWorkCC)
        Me.grbWorkCC.Controls.Add(Me.lbOperatingTimeCC)
        Me.grbWorkCC.Location = New System.Drawing.Point(625, 518)
        Me.grbWorkCC.Name = "grbWorkCC"
        Me.grbWorkCC.Size = New System.Drawing.Size(472, 62)
        Me.grbWorkCC.TabIndex = 224
        Me.grbWorkCC.TabStop = False
        '
        'npdOperatingTimeCC
        '
        Me.npdOperatingTimeCC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.npdOperatingTimeCC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub

End Class
