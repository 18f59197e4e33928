Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'CI_46_
        '
        Me.CI_46_.Text = "46"
        Me.CI_46_.UseVisualStyleBackColor = True
        '
        'CI_45_
        '
        Me.CI_45_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_45_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_45_.Location = New System.Drawing.Point(225, 112)
        Me.CI_45_.Name = "CI_45_"
        Me.CI_45_.Size = New System.Drawing.Size(42, 26)
        Me.CI_45_.TabIndex = 142
        Me.CI_45_.Text = "45"
        Me.CI_45_.UseVisualStyleBackColor = True
        '
        'CI_44_
        '
        Me.CI_44_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_44_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_44_.Location = New System.Drawing.Point(225, 85)
        Me.CI_44_.Name = "CI_44_"
        Me.CI_44_.Size = New System.Drawing.Size(42, 26)
        Me.CI_44_.TabIndex = 141
        Me.CI_44_.Text = "44"
        Me.CI_44_.UseVisualStyleBackColor = True
        '
        'CI_43_
        '
        Me.CI_43_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_43_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_43_.Location = New System.Drawing.Point(225, 57)
        Me.CI_43_.Name = "CI_43_"
        Me.CI_43_.Size = New System.Drawing.Size(42, 26)
        Me.CI_43_.TabIndex = 140
        Me.CI_43_.Text = Me.addPanl3_2
        Me.CI_43_.UseVisualStyleBackColor = True
        '
        'CI_42_
        '
        Me.CI_42_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_42_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_42_.Location = New System.Drawing.Point(225, 29)
        Me.CI_42_.Name = "CI_42_"
        Me.CI_42_.Size = New System.Drawing.Size(42, 26)
        Me.CI_42_.TabIndex = 139
        Me.CI_42_.Text = Me.addPanl2_2
        Me.CI_42_.UseVisualStyleBackColor = True
        '
        'CI_41_
        '
        Me.CI_41_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_41_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_41_.Location = New System.Drawing.Point(225, 2)
        Me.CI_41_.Name = "CI_41_"
        Me.CI_41_.Size = New System.Drawing.Size(42, 26)
        Me.CI_41_.TabIndex = 138
        Me.CI_41_.Text = Me.addPanl1_2
        Me.CI_41_.UseVisualStyleBackColor = True
        '
        'CI_40_
        '
        Me.CI_40_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_40_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_40_.Location = New System.Drawing.Point(170, 252)
        Me.CI_40_.Name = "CI_40_"
        Me.CI_40_.Size = New System.Drawing.Size(42, 26)
        Me.CI_40_.TabIndex = 137
        Me.CI_40_.Text = "40"
        Me.CI_40_.UseVisualStyleBackColor = True
        '
        'CI_39_
        '
        Me.CI_39_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_39_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_39_.Location = New System.Drawing.Point(170, 224)
        Me.CI_39_.Name = "CI_39_"
        Me.CI_39_.Size = New System.Drawing.Size(42, 26)
        Me.CI_39_.TabIndex = 136
        Me.CI_39_.Text = "39"
        Me.CI_39_.UseVisualStyleBackColor = True
        '
        'CI_38_
        '
        Me.CI_38_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_38_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_38_.Location = New System.Drawing.Point(170, 196)
        Me.CI_38_.Name = "CI_38_"
        Me.CI_38_.Size = New System.Drawing.Size(42, 26)
        Me.CI_38_.TabIndex = 135
        Me.CI_38_.Text = "38"
        Me.CI_38_.UseVisualStyleBackColor = True
        '
        'CI_37_
        '
        Me.CI_37_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_37_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_37_.Location = New System.Drawing.Point(170, 168)
        Me.CI_37_.Name = "CI_37_"
        Me.CI_37_.Size = New System.Drawing.Size(42, 26)
        Me.CI_37_.TabIndex = 134
        Me.CI_37_.Text = "37"
        Me.CI_37_.UseVisualStyleBackColor = True
        '
        'CI_36_
        '
        Me.CI_36_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_36_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_36_.Location = New System.Drawing.Point(170, 140)
        Me.CI_36_.Name = "CI_36_"
        Me.CI_36_.Size = New System.Drawing.Size(42, 26)
        Me.CI_36_.TabIndex = 133
        Me.CI_36_.Text = "36"
        Me.CI_36_.UseVisualStyleBackColor = True
        '
        'CI_35_
        '
        Me.CI_35_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_35_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_35_.Location = New System.Drawing.Point(170, 112)
        Me.CI_35_.Name = "CI_35_"
        Me.CI_35_.Size = New System.Drawing.Size(42, 26)
        Me.CI_35_.TabIndex = 132
        Me.CI_35_.Text = "35"
        Me.CI_35_.UseVisualStyleBackColor = True
        '
        'CI_34_
        '
        Me.CI_34_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_34_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_34_.Location = New System.Drawing.Point(170, 85)
        Me.CI_34_.Name = "CI_34_"
        Me.CI_34_.Size = New System.Drawing.Size(42, 26)
        Me.CI_34_.TabIndex = 131
        Me.CI_34_.Text = "34"
        Me.CI_34_.UseVisualStyleBackColor = True
        '
        'CI_33_
        '
        Me.CI_33_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_33_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_33_.Location = New System.Drawing.Point(170, 57)
        Me.CI_33_.Name = "CI_33_"
        Me.CI_33_.Size = New System.Drawing.Size(42, 26)
        Me.CI_33_.TabIndex = 130
        Me.CI_33_.Text = "33"
        Me.CI_33_.UseVisualStyleBackColor = True
        '
        'CI_32_
        '
        Me.CI_32_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_32_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_32_.Location = New System.Drawing.Point(170, 29)
        Me.CI_32_.Name = "CI_32_"
        Me.CI_32_.Size = New System.Drawing.Size(42, 26)
        Me.CI_32_.TabIndex = 129
        Me.CI_32_.Text = "32"
        Me.CI_32_.UseVisualStyleBackColor = True
        '
        'CI_31_
        '
        Me.CI_31_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_31_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_31_.Location = New System.Drawing.Point(170, 2)
        Me.CI_31_.Name = "CI_31_"
        Me.CI_31_.Size = New System.Drawing.Size(42, 26)
        Me.CI_31_.TabIndex = 128
        Me.CI_31_.Text = "31"
        Me.CI_31_.UseVisualStyleBackColor = True
        '
        'CI_30_
        '
        Me.CI_30_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_30_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_30_.Location = New System.Drawing.Point(116, 252)
        Me.CI_30_.Name = "CI_30_"
        Me.CI_30_.Size = New System.Drawing.Size(42, 26)
        Me.CI_30_.TabIndex = 127
        Me.CI_30_.Text = "30"
        Me.CI_30_.UseVisualStyleBackColor = True
        '
        'CI_29_
        '
        Me.CI_29_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_29_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_29_.Location = New System.Drawing.Point(116, 224)
        Me.CI_29_.Name = "CI_29_"
        Me.CI_29_.Size = New System.Drawing.Size(42, 26)
        Me.CI_29_.TabIndex = 126
        Me.CI_29_.Text = "29"
        Me.CI_29_.UseVisualStyleBackColor = True
        '
        'CI_28_
        '
        Me.CI_28_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_28_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_28_.Location = New System.Drawing.Point(116, 196)
        Me.CI_28_.Name = "CI_28_"
        Me.CI_28_.Size = New System.Drawing.Size(42, 26)
        Me.CI_28_.TabIndex = 125
        Me.CI_28_.Text = "28"
        Me.CI_28_.UseVisualStyleBackColor = True
        '
        'CI_27_
        '
        Me.CI_27_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_27_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_27_.Location = New System.Drawing.Point(116, 168)
        Me.CI_27_.Name = "CI_27_"
        Me.CI_27_.Size = New System.Drawing.Size(42, 26)
        Me.CI_27_.TabIndex = 124
        Me.CI_27_.Text = "27"
        Me.CI_27_.UseVisualStyleBackColor = True
        '
        'CI_26_
        '
        Me.CI_26_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_26_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_26_.Location = New System.Drawing.Point(116, 140)
        Me.CI_26_.Name = "CI_26_"
        Me.CI_26_.Size = New System.Drawing.Size(42, 26)
        Me.CI_26_.TabIndex = 123
        Me.CI_26_.Text = "26"
        Me.CI_26_.UseVisualStyleBackColor = True
        '
        'CI_25_
        '
        Me.CI_25_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_25_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_25_.Location = New System.Drawing.Point(116, 112)
        Me.CI_25_.Name = "CI_25_"
        Me.CI_25_.Size = New System.Drawing.Size(42, 26)
        Me.CI_25_.TabIndex = 122
        Me.CI_25_.Text = "25"
        Me.CI_25_.UseVisualStyleBackColor = True
        '
        'CI_24_
        '
        Me.CI_24_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_24_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_24_.Location = New System.Drawing.Point(116, 85)
        Me.CI_24_.Name = "CI_24_"
        Me.CI_24_.Size = New System.Drawing.Size(42, 26)
        Me.CI_24_.TabIndex = 121
        Me.CI_24_.Text = "24"
        Me.CI_24_.UseVisualStyleBackColor = True
        '
        'CI_23_
        '
        Me.CI_23_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_23_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_23_.Location = New System.Drawing.Point(116, 57)
        Me.CI_23_.Name = "CI_23_"
        Me.CI_23_.Size = New System.Drawing.Size(42, 26)
        Me.CI_23_.TabIndex = 120
        Me.CI_23_.Text = "23"
        Me.CI_23_.UseVisualStyleBackColor = True
        '
        'CI_22_
        '
        Me.CI_22_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_22_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_22_.Location = New System.Drawing.Point(116, 29)
        Me.CI_22_.Name = "CI_22_"
        Me.CI_22_.Size = New System.Drawing.Size(42, 26)
        Me.CI_22_.TabIndex = 119
        Me.CI_22_.Text = "22"
        Me.CI_22_.UseVisualStyleBackColor = True
        '
        'CI_21_
        '
        Me.CI_21_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_21_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_21_.Location = New System.Drawing.Point(116, 2)
        Me.CI_21_.Name = "CI_21_"
        Me.CI_21_.Size = New System.Drawing.Size(42, 26)
        Me.CI_21_.TabIndex = 118
        Me.CI_21_.Text = "21"
        Me.CI_21_.UseVisualStyleBackColor = True
        '
        'CI_20_
        '
        Me.CI_20_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_20_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_20_.Location = New System.Drawing.Point(61, 252)
        Me.CI_20_.Name = "CI_20_"
        Me.CI_20_.Size = New System.Drawing.Size(42, 26)
        Me.CI_20_.TabIndex = 117
        Me.CI_20_.Text = "20"
        Me.CI_20_.UseVisualStyleBackColor = True
        '
        'CI_19_
        '
        Me.CI_19_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_19_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_19_.Location = New System.Drawing.Point(61, 224)
        Me.CI_19_.Name = "CI_19_"
        Me.CI_19_.Size = New System.Drawing.Size(42, 26)
        Me.CI_19_.TabIndex = 116
        Me.CI_19_.Text = "19"
        Me.CI_19_.UseVisualStyleBackColor = True
        '
        'CI_18_
        '
        Me.CI_18_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_18_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_18_.Location = New System.Drawing.Point(61, 196)
        Me.CI_18_.Name = "CI_18_"
        Me.CI_18_.Size = New System.Drawing.Size(42, 26)
        Me.CI_18_.TabIndex = 115
        Me.CI_18_.Text = "18"
        Me.CI_18_.UseVisualStyleBackColor = True
        '
        'CI_17_
        '
        Me.CI_17_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_17_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_17_.Location = New System.Drawing.Point(61, 168)
        Me.CI_17_.Name = "CI_17_"
        Me.CI_17_.Size = New System.Drawing.Size(42, 26)
        Me.CI_17_.TabIndex = 114
        Me.CI_17_.Text = "17"
        Me.CI_17_.UseVisualStyleBackColor = True
        '
        'CI_16_
        '
        Me.CI_16_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_16_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_16_.Location = New System.Drawing.Point(61, 140)
        Me.CI_16_.Name = "CI_16_"
        Me.CI_16_.Size = New System.Drawing.Size(42, 26)
        Me.CI_16_.TabIndex = 113
        Me.CI_16_.Text = "16"
        Me.CI_16_.UseVisualStyleBackColor = True
        '
        'CI_15_
        '
        Me.CI_15_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_15_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_15_.Location = New System.Drawing.Point(61, 112)
        Me.CI_15_.Name = "CI_15_"
        Me.CI_15_.Size = New System.Drawing.Size(42, 26)
        Me.CI_15_.TabIndex = 112
        Me.CI_15_.Text = "15"
        Me.CI_15_.UseVisualStyleBackColor = True
        '
        'CI_14_
        '
        Me.CI_14_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_14_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_14_.Location = New System.Drawing.Point(61, 85)
        Me.CI_14_.Name = "CI_14_"
        Me.CI_14_.Size = New System.Drawing.Size(42, 26)
        Me.CI_14_.TabIndex = 111
        Me.CI_14_.Text = "14"
        Me.CI_14_.UseVisualStyleBackColor = True
        '
        'CI_13_
        '
        Me.CI_13_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_13_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_13_.Location = New System.Drawing.Point(61, 57)
        Me.CI_13_.Name = "CI_13_"
        Me.CI_13_.Size = New System.Drawing.Size(42, 26)
        Me.CI_13_.TabIndex = 110
        Me.CI_13_.Text = "13"
        Me.CI_13_.UseVisualStyleBackColor = True
        '
        'CI_12_
        '
        Me.CI_12_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_12_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_12_.Location = New System.Drawing.Point(61, 29)
        Me.CI_12_.Name = "CI_12_"
        Me.CI_12_.Size = New System.Drawing.Size(42, 26)
        Me.CI_12_.TabIndex = 109
        Me.CI_12_.Text = "12"
        Me.CI_12_.UseVisualStyleBackColor = True
        '
        'CI_11_
        '
        Me.CI_11_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_11_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_11_.Location = New System.Drawing.Point(61, 2)
        Me.CI_11_.Name = "CI_11_"
        Me.CI_11_.Size = New System.Drawing.Size(42, 26)
        Me.CI_11_.TabIndex = 108
        Me.CI_11_.Text = "11"
        Me.CI_11_.UseVisualStyleBackColor = True
        '
        'CI_10_
        '
        Me.CI_10_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_10_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_10_.Location = New System.Drawing.Point(5, 252)
        Me.CI_10_.Name = "CI_10_"
        Me.CI_10_.Size = New System.Drawing.Size(42, 26)
        Me.CI_10_.TabIndex = 107
        Me.CI_10_.Text = "10"
        Me.CI_10_.UseVisualStyleBackColor = True
        '
        'CI_9_
        '
        Me.CI_9_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_9_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_9_.Location = New System.Drawing.Point(5, 224)
        Me.CI_9_.Name = "CI_9_"
        Me.CI_9_.Size = New System.Drawing.Size(42, 26)
        Me.CI_9_.TabIndex = 106
        Me.CI_9_.Text = "9"
        Me.CI_9_.UseVisualStyleBackColor = True
        '
        'CI_8_
        '
        Me.CI_8_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_8_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_8_.Location = New System.Drawing.Point(5, 196)
        Me.CI_8_.Name = "CI_8_"
        Me.CI_8_.Size = New System.Drawing.Size(42, 26)
        Me.CI_8_.TabIndex = 105
        Me.CI_8_.Text = "8"
        Me.CI_8_.UseVisualStyleBackColor = True
        '
        'CI_7_
        '
        Me.CI_7_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_7_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_7_.Location = New System.Drawing.Point(5, 168)
        Me.CI_7_.Name = "CI_7_"
        Me.CI_7_.Size = New System.Drawing.Size(42, 26)
        Me.CI_7_.TabIndex = 104
        Me.CI_7_.Text = "7"
        Me.CI_7_.UseVisualStyleBackColor = True
        '
        'CI_6_
        '
        Me.CI_6_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_6_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_6_.Location = New System.Drawing.Point(5, 140)
        Me.CI_6_.Name = "CI_6_"
        Me.CI_6_.Size = New System.Drawing.Size(42, 26)
        Me.CI_6_.TabIndex = 103
        Me.CI_6_.Text = "6"
        Me.CI_6_.UseVisualStyleBackColor = True
        '
        'CI_5_
        '
        Me.CI_5_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_5_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_5_.Location = New System.Drawing.Point(5, 112)
        Me.CI_5_.Name = "CI_5_"
        Me.CI_5_.Size = New System.Drawing.Size(42, 26)
        Me.CI_5_.TabIndex = 102
        Me.CI_5_.Text = "5"
        Me.CI_5_.UseVisualStyleBackColor = True
        '
        'CI_4_
        '
        Me.CI_4_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_4_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_4_.Location = New System.Drawing.Point(5, 85)
        Me.CI_4_.Name = "CI_4_"
        Me.CI_4_.Size = New System.Drawing.Size(42, 26)
        Me.CI_4_.TabIndex = 101
        Me.CI_4_.Text = "4"
        Me.CI_4_.UseVisualStyleBackColor = True
        '
        'CI_3_
        '
        Me.CI_3_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_3_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_3_.Location = New System.Drawing.Point(5, 57)
        Me.CI_3_.Name = "CI_3_"
        Me.CI_3_.Size = New System.Drawing.Size(42, 26)
        Me.CI_3_.TabIndex = 100
        Me.CI_3_.Text = "3"
        Me.CI_3_.UseVisualStyleBackColor = True
        '
        'CI_2_
        '
        Me.CI_2_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_2_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_2_.Location = New System.Drawing.Point(5, 29)
        Me.CI_2_.Name = "CI_2_"
        Me.CI_2_.Size = New System.Drawing.Size(42, 26)
        Me.CI_2_.TabIndex = 99
        Me.CI_2_.Text = "2"
        Me.CI_2_.UseVisualStyleBackColor = True
        '
        'CI_1_
        '
        Me.CI_1_.ContextMenuStrip = Me.ContextMenuStripForChsComms
        Me.CI_1_.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_1_.Location = New System.Drawing.Point(5, 2)
        Me.CI_1_.Name = "CI_1_"
        Me.CI_1_.Size = New System.Drawing.Size(42, 26)
        Me.CI_1_.TabIndex = 98
        Me.CI_1_.Text = "1"
        Me.CI_1_.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 16)
        Me.Label11.TabIndex = 204
        Me.Label11.Text = "Каналы индикации"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(440, 333)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 40)
        Me.TextBox2.TabIndex = 197
        '
        'Button251
        '
        Me.Button251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button251.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button251.Location = New System.Drawing.Point(440, 470)
        Me.Button251.Name = "Button251"
        Me.Button251.Size = New System.Drawing.Size(155, 41)
        Me.Button251.TabIndex = 196
        Me.Button251.Text = "Отменить"
        Me.Button251.UseVisualStyleBackColor = True
        Me.Button251.Visible = False
        '
        'Button252
        '
        Me.Button252.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button252.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button252.Location = New System.Drawing.Point(440, 408)
        Me.Button252.Name = "Button252"
        Me.Button252.Size = New System.Drawing.Size(155, 41)
        Me.Button252.TabIndex = 195
        Me.Button252.Text = "Добавить"
        Me.Button252.UseVisualStyleBackColor = True
        '
        'Button254
        '
        Me.Button254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button254.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button254.Location = New System.Drawing.Point(266, 332)
        Me.Button254.Name = "Button254"
        Me.Button254.Size = New System.Drawing.Size(155, 41)
        Me.Button254.TabIndex = 193
        Me.Button254.Text = "Ввести ключ"
        Me.Button254.UseVisualStyleBackColor = True
        Me.Button254.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(900, 358)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(192, 121)
        Me.ListBox1.TabIndex = 113
        '
        'Button257
        '
        Me.Button257.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button257.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button257.Location = New System.Drawing.Point(711, 440)
        Me.Button257.Name = "Button257"
        Me.Button257.Size = New System.Drawing.Size(116, 41)
        Me.Button257.TabIndex = 192
        Me.Button257.Text = "Считать ключ"
        Me.Button257.UseVisualStyleBackColor = True
        Me.Button257.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(906, 333)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 20)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "Все ключи Канала Индикации"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 555)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 171
        '
        'Button258
        '
        Me.Button258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button258.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button258.Location = New System.Drawing.Point(711, 483)
        Me.Button258.Name = "Button258"
        Me.Button258.Size = New System.Drawing.Size(115, 41)
        Me.Button258.TabIndex = 191
        Me.Button258.Text = "Привязать"
        Me.Button258.UseVisualStyleBackColor = True
        Me.Button258.Visible = False
        '
        'Button259
        '
        Me.Button259.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button259.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button259.Location = New System.Drawing.Point(711, 527)
        Me.Button259.Name = "Button259"
        Me.Button259.Size = New System.Drawing.Size(115, 41)
        Me.Button259.TabIndex = 190
        Me.Button259.Text = "Отвязать"
        Me.Button259.UseVisualStyleBackColor = True
        Me.Button259.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Panel2.Controls.Add(Me.Button260)
        Me.Panel2.Controls.Add(Me.Button261)
        Me.Panel2.Controls.Add(Me.Button262)
        Me.Panel2.Controls.Add(Me.Button263)
        Me.Panel2.Controls.Add(Me.Button264)
        Me.Panel2.Controls.Add(Me.Button265)
        Me.Panel2.Controls.Add(Me.Button266)
        Me.Panel2.Controls.Add(Me.Button267)
        Me.Panel2.Controls.Add(Me.Button268)
        Me.Panel2.Controls.Add(Me.Button269)
        Me.Panel2.Controls.Add(Me.Button270)
        Me.Panel2.Controls.Add(Me.Button271)
        Me.Panel2.Controls.Add(Me.Button272)
        Me.Panel2.Controls.Add(Me.Button273)
        Me.Panel2.Controls.Add(Me.Button274)
        Me.Panel2.Controls.Add(Me.Button275)
        Me.Panel2.Controls.Add(Me.Button276)
        Me.Panel2.Controls.Add(Me.Button277)
        Me.Panel2.Controls.Add(Me.Button278)
        Me.Panel2.Controls.Add(Me.Button279)
        Me.Panel2.Controls.Add(Me.Button280)
        Me.Panel2.Controls.Add(Me.Button281)
        Me.Panel2.Controls.Add(Me.Button282)
        Me.Panel2.Controls.Add(Me.Button283)
        Me.Panel2.Controls.Add(Me.Button284)
        Me.Panel2.Controls.Add(Me.Button285)
        Me.Panel2.Controls.Add(Me.Button286)
        Me.Panel2.Controls.Add(Me.Button287)
        Me.Panel2.Controls.Add(Me.Button288)
        Me.Panel2.Controls.Add(Me.Button289)
        Me.Panel2.Controls.Add(Me.Button290)
        Me.Panel2.Controls.Add(Me.Button291)
        Me.Panel2.Controls.Add(Me.Button292)
        Me.Panel2.Controls.Add(Me.Button293)
        Me.Panel2.Controls.Add(Me.Button294)
        Me.Panel2.Controls.Add(Me.Button295)
        Me.Panel2.Controls.Add(Me.Button296)
        Me.Panel2.Controls.Add(Me.Button297)
        Me.Panel2.Controls.Add(Me.Button298)
        Me.Panel2.Controls.Add(Me.Button299)
        Me.Panel2.Controls.Add(Me.Button300)
        Me.Panel2.Controls.Add(Me.Button301)
        Me.Panel2.Controls.Add(Me.Button302)
        Me.Panel2.Controls.Add(Me.Button303)
        Me.Panel2.Controls.Add(Me.Button304)
        Me.Panel2.Controls.Add(Me.Button305)
        Me.Panel2.Controls.Add(Me.Button306)
        Me.Panel2.Controls.Add(Me.Button307)
        Me.Panel2.Controls.Add(Me.Button308)
        Me.Panel2.Controls.Add(Me.Button309)
        Me.Panel2.Location = New System.Drawing.Point(555, 29)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(273, 264)
        Me.Panel2.TabIndex = 169
        '
        'Button260
        '
        Me.Button260.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button260.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button260.Location = New System.Drawing.Point(226, 233)
        Me.Button260.Name = "Button260"
        Me.Button260.Size = New System.Drawing.Size(42, 24)
        Me.Button260.TabIndex = 197
        Me.Button260.Text = "150"
        Me.Button260.UseVisualStyleBackColor = True
        '
        'Button261
        '
        Me.Button261.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button261.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button261.Location = New System.Drawing.Point(226, 209)
        Me.Button261.Name = "Button261"
        Me.Button261.Size = New System.Drawing.Size(42, 24)
        Me.Button261.TabIndex = 196
        Me.Button261.Text = "149"
        Me.Button261.UseVisualStyleBackColor = True
        '
        'Button262
        '
        Me.Button262.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button262.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button262.Location = New System.Drawing.Point(226, 183)
        Me.Button262.Name = "Button262"
        Me.Button262.Size = New System.Drawing.Size(42, 24)
        Me.Button262.TabIndex = 195
        Me.Button262.Text = "148"
        Me.Button262.UseVisualStyleBackColor = True
        '
        'Button263
        '
        Me.Button263.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button263.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button263.Location = New System.Drawing.Point(226, 156)
        Me.Button263.Name = "Button263"
        Me.Button263.Size = New System.Drawing.Size(42, 24)
        Me.Button263.TabIndex = 194
        Me.Button263.Text = "147"
        Me.Button263.UseVisualStyleBackColor = True
        '
        'Button264
        '
        Me.Button264.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button264.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button264.Location = New System.Drawing.Point(226, 130)
        Me.Button264.Name = "Button264"
        Me.Button264.Size = New System.Drawing.Size(42, 24)
        Me.Button264.TabIndex = 193
        Me.Button264.Text = "146"
        Me.Button264.UseVisualStyleBackColor = True
        '
        'Button265
        '
        Me.Button265.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button265.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button265.Location = New System.Drawing.Point(226, 105)
        Me.Button265.Name = "Button265"
        Me.Button265.Size = New System.Drawing.Size(42, 24)
        Me.Button265.TabIndex = 192
        Me.Button265.Text = "145"
        Me.Button265.UseVisualStyleBackColor = True
        '
        'Button266
        '
        Me.Button266.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button266.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button266.Location = New System.Drawing.Point(225, 78)
        Me.Button266.Name = "Button266"
        Me.Button266.Size = New System.Drawing.Size(42, 24)
        Me.Button266.TabIndex = 191
        Me.Button266.Text = "144"
        Me.Button266.UseVisualStyleBackColor = True
        '
        'Button267
        '
        Me.Button267.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button267.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button267.Location = New System.Drawing.Point(226, 53)
        Me.Button267.Name = "Button267"
        Me.Button267.Size = New System.Drawing.Size(42, 24)
        Me.Button267.TabIndex = 190
        Me.Button267.Text = "143"
        Me.Button267.UseVisualStyleBackColor = True
        '
        'Button268
        '
        Me.Button268.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button268.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button268.Location = New System.Drawing.Point(226, 28)
        Me.Button268.Name = "Button268"
        Me.Button268.Size = New System.Drawing.Size(42, 24)
        Me.Button268.TabIndex = 189
        Me.Button268.Text = "142"
        Me.Button268.UseVisualStyleBackColor = True
        '
        'Button269
        '
        Me.Button269.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button269.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button269.Location = New System.Drawing.Point(226, 3)
        Me.Button269.Name = "Button269"
        Me.Button269.Size = New System.Drawing.Size(42, 24)
        Me.Button269.TabIndex = 188
        Me.Button269.Text = "141"
        Me.Button269.UseVisualStyleBackColor = True
        '
        'Button270
        '
        Me.Button270.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button270.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button270.Location = New System.Drawing.Point(170, 233)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(42, 24)
        Me.Button270.TabIndex = 187
        Me.Button270.Text = "140"
        Me.Button270.UseVisualStyleBackColor = True
        '
        'Button271
        '
        Me.Button271.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button271.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button271.Location = New System.Drawing.Point(170, 208)
        Me.Button271.Name = "Button271"
        Me.Button271.Size = New System.Drawing.Size(42, 24)
        Me.Button271.TabIndex = 186
        Me.Button271.Text = "139"
        Me.Button271.UseVisualStyleBackColor = True
        '
        'Button272
        '
        Me.Button272.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button272.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button272.Location = New System.Drawing.Point(170, 182)
        Me.Button272.Name = "Button272"
        Me.Button272.Size = New System.Drawing.Size(42, 24)
        Me.Button272.TabIndex = 185
        Me.Button272.Text = "138"
        Me.Button272.UseVisualStyleBackColor = True
        '
        'Button273
        '
        Me.Button273.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button273.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button273.Location = New System.Drawing.Point(170, 155)
        Me.Button273.Name = "Button273"
        Me.Button273.Size = New System.Drawing.Size(42, 24)
        Me.Button273.TabIndex = 184
        Me.Button273.Text = "137"
        Me.Button273.UseVisualStyleBackColor = True
        '
        'Button274
        '
        Me.Button274.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button274.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button274.Location = New System.Drawing.Point(170, 130)
        Me.Button274.Name = "Button274"
        Me.Button274.Size = New System.Drawing.Size(42, 24)
        Me.Button274.TabIndex = 183
        Me.Button274.Text = "136"
        Me.Button274.UseVisualStyleBackColor = True
        '
        'Button275
        '
        Me.Button275.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button275.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button275.Location = New System.Drawing.Point(170, 104)
        Me.Button275.Name = "Button275"
        Me.Button275.Size = New System.Drawing.Size(42, 24)
        Me.Button275.TabIndex = 182
        Me.Button275.Text = "135"
        Me.Button275.UseVisualStyleBackColor = True
        '
        'Button276
        '
        Me.Button276.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button276.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button276.Location = New System.Drawing.Point(169, 78)
        Me.Button276.Name = "Button276"
        Me.Button276.Size = New System.Drawing.Size(42, 24)
        Me.Button276.TabIndex = 181
        Me.Button276.Text = "134"
        Me.Button276.UseVisualStyleBackColor = True
        '
        'Button277
        '
        Me.Button277.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button277.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button277.Location = New System.Drawing.Point(170, 52)
        Me.Button277.Name = "Button277"
        Me.Button277.Size = New System.Drawing.Size(42, 24)
        Me.Button277.TabIndex = 180
        Me.Button277.Text = "133"
        Me.Button277.UseVisualStyleBackColor = True
        '
        'Button278
        '
        Me.Button278.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button278.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button278.Location = New System.Drawing.Point(170, 27)
        Me.Button278.Name = "Button278"
        Me.Button278.Size = New System.Drawing.Size(42, 24)
        Me.Button278.TabIndex = 179
        Me.Button278.Text = "132"
        Me.Button278.UseVisualStyleBackColor = True
        '
        'Button279
        '
        Me.Button279.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button279.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button279.Location = New System.Drawing.Point(170, 2)
        Me.Button279.Name = "Button279"
        Me.Button279.Size = New System.Drawing.Size(42, 24)
        Me.Button279.TabIndex = 178
        Me.Button279.Text = "131"
        Me.Button279.UseVisualStyleBackColor = True
        '
        'Button280
        '
        Me.Button280.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button280.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button280.Location = New System.Drawing.Point(114, 234)
        Me.Button280.Name = "Button280"
        Me.Button280.Size = New System.Drawing.Size(42, 24)
        Me.Button280.TabIndex = 177
        Me.Button280.Text = "130"
        Me.Button280.UseVisualStyleBackColor = True
        '
        'Button281
        '
        Me.Button281.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button281.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button281.Location = New System.Drawing.Point(114, 209)
        Me.Button281.Name = "Button281"
        Me.Button281.Size = New System.Drawing.Size(42, 24)
        Me.Button281.TabIndex = 176
        Me.Button281.Text = "129"
        Me.Button281.UseVisualStyleBackColor = True
        '
        'Button282
        '
        Me.Button282.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button282.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button282.Location = New System.Drawing.Point(114, 183)
        Me.Button282.Name = "Button282"
        Me.Button282.Size = New System.Drawing.Size(42, 24)
        Me.Button282.TabIndex = 175
        Me.Button282.Text = "128"
        Me.Button282.UseVisualStyleBackColor = True
        '
        'Button283
        '
        Me.Button283.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button283.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button283.Location = New System.Drawing.Point(114, 156)
        Me.Button283.Name = "Button283"
        Me.Button283.Size = New System.Drawing.Size(42, 24)
        Me.Button283.TabIndex = 174
        Me.Button283.Text = "127"
        Me.Button283.UseVisualStyleBackColor = True
        '
        'Button284
        '
        Me.Button284.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button284.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button284.Location = New System.Drawing.Point(114, 130)
        Me.Button284.Name = "Button284"
        Me.Button284.Size = New System.Drawing.Size(42, 24)
        Me.Button284.TabIndex = 173
        Me.Button284.Text = "126"
        Me.Button284.UseVisualStyleBackColor = True
        '
        'Button285
        '
        Me.Button285.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button285.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button285.Location = New System.Drawing.Point(114, 104)
        Me.Button285.Name = "Button285"
        Me.Button285.Size = New System.Drawing.Size(42, 24)
        Me.Button285.TabIndex = 172
        Me.Button285.Text = "125"
        Me.Button285.UseVisualStyleBackColor = True
        '
        'Button286
        '
        Me.Button286.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button286.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button286.Location = New System.Drawing.Point(113, 78)
        Me.Button286.Name = "Button286"
        Me.Button286.Size = New System.Drawing.Size(42, 24)
        Me.Button286.TabIndex = 171
        Me.Button286.Text = "124"
        Me.Button286.UseVisualStyleBackColor = True
        '
        'Button287
        '
        Me.Button287.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button287.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button287.Location = New System.Drawing.Point(114, 53)
        Me.Button287.Name = "Button287"
        Me.Button287.Size = New System.Drawing.Size(42, 24)
        Me.Button287.TabIndex = 170
        Me.Button287.Text = "123"
        Me.Button287.UseVisualStyleBackColor = True
        '
        'Button288
        '
        Me.Button288.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button288.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button288.Location = New System.Drawing.Point(114, 28)
        Me.Button288.Name = "Button288"
        Me.Button288.Size = New System.Drawing.Size(42, 24)
        Me.Button288.TabIndex = 169
        Me.Button288.Text = "122"
        Me.Button288.UseVisualStyleBackColor = True
        '
        'Button289
        '
        Me.Button289.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button289.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button289.Location = New System.Drawing.Point(114, 3)
        Me.Button289.Name = "Button289"
        Me.Button289.Size = New System.Drawing.Size(42, 24)
        Me.Button289.TabIndex = 168
        Me.Button289.Text = "121"
        Me.Button289.UseVisualStyleBackColor = True
        '
        'Button290
        '
        Me.Button290.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button290.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button290.Location = New System.Drawing.Point(59, 233)
        Me.Button290.Name = "Button290"
        Me.Button290.Size = New System.Drawing.Size(42, 24)
        Me.Button290.TabIndex = 167
        Me.Button290.Text = "120"
        Me.Button290.UseVisualStyleBackColor = True
        '
        'Button291
        '
        Me.Button291.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button291.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button291.Location = New System.Drawing.Point(59, 208)
        Me.Button291.Name = "Button291"
        Me.Button291.Size = New System.Drawing.Size(42, 24)
        Me.Button291.TabIndex = 166
        Me.Button291.Text = "119"
        Me.Button291.UseVisualStyleBackColor = True
        '
        'Button292
        '
        Me.Button292.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button292.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button292.Location = New System.Drawing.Point(59, 182)
        Me.Button292.Name = "Button292"
        Me.Button292.Size = New System.Drawing.Size(42, 24)
        Me.Button292.TabIndex = 165
        Me.Button292.Text = "118"
        Me.Button292.UseVisualStyleBackColor = True
        '
        'Button293
        '
        Me.Button293.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button293.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button293.Location = New System.Drawing.Point(59, 155)
        Me.Button293.Name = "Button293"
        Me.Button293.Size = New System.Drawing.Size(42, 24)
        Me.Button293.TabIndex = 164
        Me.Button293.Text = "117"
        Me.Button293.UseVisualStyleBackColor = True
        '
        'Button294
        '
        Me.Button294.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button294.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button294.Location = New System.Drawing.Point(59, 129)
        Me.Button294.Name = "Button294"
        Me.Button294.Size = New System.Drawing.Size(42, 24)
        Me.Button294.TabIndex = 163
        Me.Button294.Text = "116"
        Me.Button294.UseVisualStyleBackColor = True
        '
        'Button295
        '
        Me.Button295.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button295.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button295.Location = New System.Drawing.Point(59, 103)
        Me.Button295.Name = "Button295"
        Me.Button295.Size = New System.Drawing.Size(42, 24)
        Me.Button295.TabIndex = 162
        Me.Button295.Text = "115"
        Me.Button295.UseVisualStyleBackColor = True
        '
        'Button296
        '
        Me.Button296.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button296.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button296.Location = New System.Drawing.Point(58, 77)
        Me.Button296.Name = "Button296"
        Me.Button296.Size = New System.Drawing.Size(42, 24)
        Me.Button296.TabIndex = 161
    End Sub

End Class
