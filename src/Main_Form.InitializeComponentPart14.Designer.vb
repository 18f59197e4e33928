Option Explicit On
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button692)
        Me.Panel10.Controls.Add(Me.Button693)
        Me.Panel10.Controls.Add(Me.Button694)
        Me.Panel10.Controls.Add(Me.Button695)
        Me.Panel10.Controls.Add(Me.Button696)
        Me.Panel10.Controls.Add(Me.Button697)
        Me.Panel10.Controls.Add(Me.Button698)
        Me.Panel10.Controls.Add(Me.Button699)
        Me.Panel10.Controls.Add(Me.Button700)
        Me.Panel10.Controls.Add(Me.Button701)
        Me.Panel10.Controls.Add(Me.Button702)
        Me.Panel10.Controls.Add(Me.Button703)
        Me.Panel10.Controls.Add(Me.Button704)
        Me.Panel10.Controls.Add(Me.Button705)
        Me.Panel10.Controls.Add(Me.Button706)
        Me.Panel10.Controls.Add(Me.Button707)
        Me.Panel10.Controls.Add(Me.Button708)
        Me.Panel10.Controls.Add(Me.Button709)
        Me.Panel10.Controls.Add(Me.Button710)
        Me.Panel10.Controls.Add(Me.Button711)
        Me.Panel10.Location = New System.Drawing.Point(554, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(273, 264)
        Me.Panel10.TabIndex = 208
        '
        'Button462
        '
        Me.Button462.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button462.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button462.Location = New System.Drawing.Point(226, 233)
        Me.Button462.Name = "Button462"
        Me.Button462.Size = New System.Drawing.Size(42, 24)
        Me.Button462.TabIndex = 197
        Me.Button462.Text = "150"
        Me.Button462.UseVisualStyleBackColor = True
        '
        'Button463
        '
        Me.Button463.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button463.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button463.Location = New System.Drawing.Point(226, 209)
        Me.Button463.Name = "Button463"
        Me.Button463.Size = New System.Drawing.Size(42, 24)
        Me.Button463.TabIndex = 196
        Me.Button463.Text = "149"
        Me.Button463.UseVisualStyleBackColor = True
        '
        'Button514
        '
        Me.Button514.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button514.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button514.Location = New System.Drawing.Point(226, 183)
        Me.Button514.Name = "Button514"
        Me.Button514.Size = New System.Drawing.Size(42, 24)
        Me.Button514.TabIndex = 195
        Me.Button514.Text = "148"
        Me.Button514.UseVisualStyleBackColor = True
        '
        'Button565
        '
        Me.Button565.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button565.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button565.Location = New System.Drawing.Point(226, 156)
        Me.Button565.Name = "Button565"
        Me.Button565.Size = New System.Drawing.Size(42, 24)
        Me.Button565.TabIndex = 194
        Me.Button565.Text = "147"
        Me.Button565.UseVisualStyleBackColor = True
        '
        'Button666
        '
        Me.Button666.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button666.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button666.Location = New System.Drawing.Point(226, 130)
        Me.Button666.Name = "Button666"
        Me.Button666.Size = New System.Drawing.Size(42, 24)
        Me.Button666.TabIndex = 193
        Me.Button666.Text = "146"
        Me.Button666.UseVisualStyleBackColor = True
        '
        'Button667
        '
        Me.Button667.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button667.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button667.Location = New System.Drawing.Point(226, 105)
        Me.Button667.Name = "Button667"
        Me.Button667.Size = New System.Drawing.Size(42, 24)
        Me.Button667.TabIndex = 192
        Me.Button667.Text = "145"
        Me.Button667.UseVisualStyleBackColor = True
        '
        'Button668
        '
        Me.Button668.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button668.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button668.Location = New System.Drawing.Point(225, 78)
        Me.Button668.Name = "Button668"
        Me.Button668.Size = New System.Drawing.Size(42, 24)
        Me.Button668.TabIndex = 191
        Me.Button668.Text = "144"
        Me.Button668.UseVisualStyleBackColor = True
        '
        'Button669
        '
        Me.Button669.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button669.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button669.Location = New System.Drawing.Point(226, 53)
        Me.Button669.Name = "Button669"
        Me.Button669.Size = New System.Drawing.Size(42, 24)
        Me.Button669.TabIndex = 190
        Me.Button669.Text = "143"
        Me.Button669.UseVisualStyleBackColor = True
        '
        'Button670
        '
        Me.Button670.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button670.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button670.Location = New System.Drawing.Point(226, 28)
        Me.Button670.Name = "Button670"
        Me.Button670.Size = New System.Drawing.Size(42, 24)
        Me.Button670.TabIndex = 189
        Me.Button670.Text = "142"
        Me.Button670.UseVisualStyleBackColor = True
        '
        'Button671
        '
        Me.Button671.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button671.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button671.Location = New System.Drawing.Point(226, 3)
        Me.Button671.Name = "Button671"
        Me.Button671.Size = New System.Drawing.Size(42, 24)
        Me.Button671.TabIndex = 188
        Me.Button671.Text = "141"
        Me.Button671.UseVisualStyleBackColor = True
        '
        'Button672
        '
        Me.Button672.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button672.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button672.Location = New System.Drawing.Point(170, 233)
        Me.Button672.Name = "Button672"
        Me.Button672.Size = New System.Drawing.Size(42, 24)
        Me.Button672.TabIndex = 187
        Me.Button672.Text = "140"
        Me.Button672.UseVisualStyleBackColor = True
        '
        'Button673
        '
        Me.Button673.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button673.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button673.Location = New System.Drawing.Point(170, 208)
        Me.Button673.Name = "Button673"
        Me.Button673.Size = New System.Drawing.Size(42, 24)
        Me.Button673.TabIndex = 186
        Me.Button673.Text = "139"
        Me.Button673.UseVisualStyleBackColor = True
        '
        'Button674
        '
        Me.Button674.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button674.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button674.Location = New System.Drawing.Point(170, 182)
        Me.Button674.Name = "Button674"
        Me.Button674.Size = New System.Drawing.Size(42, 24)
        Me.Button674.TabIndex = 185
        Me.Button674.Text = "138"
        Me.Button674.UseVisualStyleBackColor = True
        '
        'Button675
        '
        Me.Button675.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button675.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button675.Location = New System.Drawing.Point(170, 155)
        Me.Button675.Name = "Button675"
        Me.Button675.Size = New System.Drawing.Size(42, 24)
        Me.Button675.TabIndex = 184
        Me.Button675.Text = "137"
        Me.Button675.UseVisualStyleBackColor = True
        '
        'Button676
        '
        Me.Button676.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button676.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button676.Location = New System.Drawing.Point(170, 130)
        Me.Button676.Name = "Button676"
        Me.Button676.Size = New System.Drawing.Size(42, 24)
        Me.Button676.TabIndex = 183
        Me.Button676.Text = "136"
        Me.Button676.UseVisualStyleBackColor = True
        '
        'Button677
        '
        Me.Button677.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button677.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button677.Location = New System.Drawing.Point(170, 104)
        Me.Button677.Name = "Button677"
        Me.Button677.Size = New System.Drawing.Size(42, 24)
        Me.Button677.TabIndex = 182
        Me.Button677.Text = "135"
        Me.Button677.UseVisualStyleBackColor = True
        '
        'Button678
        '
        Me.Button678.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button678.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button678.Location = New System.Drawing.Point(169, 78)
        Me.Button678.Name = "Button678"
        Me.Button678.Size = New System.Drawing.Size(42, 24)
        Me.Button678.TabIndex = 181
        Me.Button678.Text = "134"
        Me.Button678.UseVisualStyleBackColor = True
        '
        'Button679
        '
        Me.Button679.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button679.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button679.Location = New System.Drawing.Point(170, 52)
        Me.Button679.Name = "Button679"
        Me.Button679.Size = New System.Drawing.Size(42, 24)
        Me.Button679.TabIndex = 180
        Me.Button679.Text = "133"
        Me.Button679.UseVisualStyleBackColor = True
        '
        'Button680
        '
        Me.Button680.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button680.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button680.Location = New System.Drawing.Point(170, 27)
        Me.Button680.Name = "Button680"
        Me.Button680.Size = New System.Drawing.Size(42, 24)
        Me.Button680.TabIndex = 179
        Me.Button680.Text = "132"
        Me.Button680.UseVisualStyleBackColor = True
        '
        'Button681
        '
        Me.Button681.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button681.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button681.Location = New System.Drawing.Point(170, 2)
        Me.Button681.Name = "Button681"
        Me.Button681.Size = New System.Drawing.Size(42, 24)
        Me.Button681.TabIndex = 178
        Me.Button681.Text = "131"
        Me.Button681.UseVisualStyleBackColor = True
        '
        'Button682
        '
        Me.Button682.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button682.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button682.Location = New System.Drawing.Point(114, 234)
        Me.Button682.Name = "Button682"
        Me.Button682.Size = New System.Drawing.Size(42, 24)
        Me.Button682.TabIndex = 177
        Me.Button682.Text = "130"
        Me.Button682.UseVisualStyleBackColor = True
        '
        'Button683
        '
        Me.Button683.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button683.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button683.Location = New System.Drawing.Point(114, 209)
        Me.Button683.Name = "Button683"
        Me.Button683.Size = New System.Drawing.Size(42, 24)
        Me.Button683.TabIndex = 176
        Me.Button683.Text = "129"
        Me.Button683.UseVisualStyleBackColor = True
        '
        'Button684
        '
        Me.Button684.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button684.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button684.Location = New System.Drawing.Point(114, 183)
        Me.Button684.Name = "Button684"
        Me.Button684.Size = New System.Drawing.Size(42, 24)
        Me.Button684.TabIndex = 175
        Me.Button684.Text = "128"
        Me.Button684.UseVisualStyleBackColor = True
        '
        'Button685
        '
        Me.Button685.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button685.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button685.Location = New System.Drawing.Point(114, 156)
        Me.Button685.Name = "Button685"
        Me.Button685.Size = New System.Drawing.Size(42, 24)
        Me.Button685.TabIndex = 174
        Me.Button685.Text = "127"
        Me.Button685.UseVisualStyleBackColor = True
        '
        'Button686
        '
        Me.Button686.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button686.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button686.Location = New System.Drawing.Point(114, 130)
        Me.Button686.Name = "Button686"
        Me.Button686.Size = New System.Drawing.Size(42, 24)
        Me.Button686.TabIndex = 173
        Me.Button686.Text = "126"
        Me.Button686.UseVisualStyleBackColor = True
        '
        'Button687
        '
        Me.Button687.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button687.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button687.Location = New System.Drawing.Point(114, 104)
        Me.Button687.Name = "Button687"
        Me.Button687.Size = New System.Drawing.Size(42, 24)
        Me.Button687.TabIndex = 172
        Me.Button687.Text = "125"
        Me.Button687.UseVisualStyleBackColor = True
        '
        'Button688
        '
        Me.Button688.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button688.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button688.Location = New System.Drawing.Point(113, 78)
        Me.Button688.Name = "Button688"
        Me.Button688.Size = New System.Drawing.Size(42, 24)
        Me.Button688.TabIndex = 171
        Me.Button688.Text = "124"
        Me.Button688.UseVisualStyleBackColor = True
        '
        'Button689
        '
        Me.Button689.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button689.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button689.Location = New System.Drawing.Point(114, 53)
        Me.Button689.Name = "Button689"
        Me.Button689.Size = New System.Drawing.Size(42, 24)
        Me.Button689.TabIndex = 170
        Me.Button689.Text = "123"
        Me.Button689.UseVisualStyleBackColor = True
        '
        'Button690
        '
        Me.Button690.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button690.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button690.Location = New System.Drawing.Point(114, 28)
        Me.Button690.Name = "Button690"
        Me.Button690.Size = New System.Drawing.Size(42, 24)
        Me.Button690.TabIndex = 169
        Me.Button690.Text = "122"
        Me.Button690.UseVisualStyleBackColor = True
        '
        'Button691
        '
        Me.Button691.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button691.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button691.Location = New System.Drawing.Point(114, 3)
        Me.Button691.Name = "Button691"
        Me.Button691.Size = New System.Drawing.Size(42, 24)
        Me.Button691.TabIndex = 168
        Me.Button691.Text = "121"
        Me.Button691.UseVisualStyleBackColor = True
        '
        'Button692
        '
        Me.Button692.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button692.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button692.Location = New System.Drawing.Point(59, 233)
        Me.Button692.Name = "Button692"
        Me.Button692.Size = New System.Drawing.Size(42, 24)
        Me.Button692.TabIndex = 167
        Me.Button692.Text = "120"
        Me.Button692.UseVisualStyleBackColor = True
        '
        'Button693
        '
        Me.Button693.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button693.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button693.Location = New System.Drawing.Point(59, 208)
        Me.Button693.Name = "Button693"
        Me.Button693.Size = New System.Drawing.Size(42, 24)
        Me.Button693.TabIndex = 166
        Me.Button693.Text = "119"
        Me.Button693.UseVisualStyleBackColor = True
        '
        'Button694
        '
        Me.Button694.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button694.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button694.Location = New System.Drawing.Point(59, 182)
        Me.Button694.Name = "Button694"
        Me.Button694.Size = New System.Drawing.Size(42, 24)
        Me.Button694.TabIndex = 165
        Me.Button694.Text = "118"
        Me.Button694.UseVisualStyleBackColor = True
        '
        'Button695
        '
        Me.Button695.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button695.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button695.Location = New System.Drawing.Point(59, 155)
        Me.Button695.Name = "Button695"
        Me.Button695.Size = New System.Drawing.Size(42, 24)
        Me.Button695.TabIndex = 164
        Me.Button695.Text = "117"
        Me.Button695.UseVisualStyleBackColor = True
        '
        'Button696
        '
        Me.Button696.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button696.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button696.Location = New System.Drawing.Point(59, 129)
        Me.Button696.Name = "Button696"
        Me.Button696.Size = New System.Drawing.Size(42, 24)
        Me.Button696.TabIndex = 163
        Me.Button696.Text = "116"
        Me.Button696.UseVisualStyleBackColor = True
        '
        'Button697
        '
        Me.Button697.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button697.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button697.Location = New System.Drawing.Point(59, 103)
        Me.Button697.Name = "Button697"
        Me.Button697.Size = New System.Drawing.Size(42, 24)
        Me.Button697.TabIndex = 162
        Me.Button697.Text = "115"
        Me.Button697.UseVisualStyleBackColor = True
        '
        'Button698
        '
        Me.Button698.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button698.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button698.Location = New System.Drawing.Point(58, 77)
        Me.Button698.Name = "Button698"
        Me.Button698.Size = New System.Drawing.Size(42, 24)
        Me.Button698.TabIndex = 161
        Me.Button698.Text = "114"
        Me.Button698.UseVisualStyleBackColor = True
        '
        'Button699
        '
        Me.Button699.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button699.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button699.Location = New System.Drawing.Point(59, 52)
        Me.Button699.Name = "Button699"
        Me.Button699.Size = New System.Drawing.Size(42, 24)
        Me.Button699.TabIndex = 160
        Me.Button699.Text = "113"
        Me.Button699.UseVisualStyleBackColor = True
        '
        'Button700
        '
        Me.Button700.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button700.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button700.Location = New System.Drawing.Point(59, 27)
        Me.Button700.Name = "Button700"
        Me.Button700.Size = New System.Drawing.Size(42, 24)
        Me.Button700.TabIndex = 159
        Me.Button700.Text = "112"
        Me.Button700.UseVisualStyleBackColor = True
        '
        'Button701
        '
        Me.Button701.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button701.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button701.Location = New System.Drawing.Point(59, 2)
        Me.Button701.Name = "Button701"
        Me.Button701.Size = New System.Drawing.Size(42, 24)
        Me.Button701.TabIndex = 158
        Me.Button701.Text = "111"
        Me.Button701.UseVisualStyleBackColor = True
        '
        'Button702
        '
        Me.Button702.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button702.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button702.Location = New System.Drawing.Point(3, 233)
        Me.Button702.Name = "Button702"
        Me.Button702.Size = New System.Drawing.Size(42, 24)
        Me.Button702.TabIndex = 157
        Me.Button702.Text = "110"
        Me.Button702.UseVisualStyleBackColor = True
        '
        'Button703
        '
        Me.Button703.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button703.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button703.Location = New System.Drawing.Point(3, 208)
        Me.Button703.Name = "Button703"
        Me.Button703.Size = New System.Drawing.Size(42, 24)
        Me.Button703.TabIndex = 156
        Me.Button703.Text = "109"
        Me.Button703.UseVisualStyleBackColor = True
        '
        'Button704
        '
        Me.Button704.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button704.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button704.Location = New System.Drawing.Point(3, 182)
        Me.Button704.Name = "Button704"
        Me.Button704.Size = New System.Drawing.Size(42, 24)
        Me.Button704.TabIndex = 155
        Me.Button704.Text = "108"
        Me.Button704.UseVisualStyleBackColor = True
        '
        'Button705
        '
        Me.Button705.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button705.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button705.Location = New System.Drawing.Point(3, 155)
        Me.Button705.Name = "Button705"
        Me.Button705.Size = New System.Drawing.Size(42, 24)
        Me.Button705.TabIndex = 154
        Me.Button705.Text = "107"
        Me.Button705.UseVisualStyleBackColor = True
        '
        'Button706
        '
        Me.Button706.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button706.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button706.Location = New System.Drawing.Point(3, 129)
        Me.Button706.Name = "Button706"
        Me.Button706.Size = New System.Drawing.Size(42, 24)
        Me.Button706.TabIndex = 153
        Me.Button706.Text = "106"
        Me.Button706.UseVisualStyleBackColor = True
        '
        'Button707
        '
        Me.Button707.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button707.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button707.Location = New System.Drawing.Point(3, 103)
        Me.Button707.Name = "Button707"
        Me.Button707.Size = New System.Drawing.Size(42, 24)
        Me.Button707.TabIndex = 152
        Me.Button707.Text = "105"
        Me.Button707.UseVisualStyleBackColor = True
        '
        'Button708
        '
        Me.Button708.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button708.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button708.Location = New System.Drawing.Point(2, 77)
        Me.Button708.Name = "Button708"
        Me.Button708.Size = New System.Drawing.Size(42, 24)
        Me.Button708.TabIndex = 151
        Me.Button708.Text = "104"
        Me.Button708.UseVisualStyleBackColor = True
        '
        'Button709
        '
        Me.Button709.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button709.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button709.Location = New System.Drawing.Point(3, 52)
        Me.Button709.Name = "Button709"
        Me.Button709.Size = New System.Drawing.Size(42, 24)
        Me.Button709.TabIndex = 150
        Me.Button709.Text = "103"
        Me.Button709.UseVisualStyleBackColor = True
        '
        'Button710
        '
        Me.Button710.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button710.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button710.Location = New System.Drawing.Point(3, 27)
        Me.Button710.Name = "Button710"
        Me.Button710.Size = New System.Drawing.Size(42, 24)
        Me.Button710.TabIndex = 149
        Me.Button710.Text = "102"
        Me.Button710.UseVisualStyleBackColor = True
        '
        'Button711
        '
        Me.Button711.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button711.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button711.Location = New System.Drawing.Point(3, 2)
        Me.Button711.Name = "Button711"
        Me.Button711.Size = New System.Drawing.Size(42, 24)
        Me.Button711.TabIndex = 148
        Me.Button711.Text = "101"
        Me.Button711.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.Window
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Panel11.Controls.Add(Me.Button712)
        Me.Panel11.Controls.Add(Me.Button713)
        Me.Panel11.Controls.Add(Me.Button714)
        Me.Panel11.Controls.Add(Me.Button715)
        Me.Panel11.Controls.Add(Me.Button716)
        Me.Panel11.Controls.Add(Me.Button717)
        Me.Panel11.Controls.Add(Me.Button718)
        Me.Panel11.Controls.Add(Me.Button719)
        Me.Panel11.Controls.Add(Me.Button720)
        Me.Panel11.Controls.Add(Me.Button721)
        Me.Panel11.Controls.Add(Me.Button722)
        Me.Panel11.Controls.Add(Me.Button723)
        Me.Panel11.Controls.Add(Me.Button724)
        Me.Panel11.Controls.Add(Me.Button725)
        Me.Panel11.Controls.Add(Me.Button726)
        Me.Panel11.Controls.Add(Me.Button727)
        Me.Panel11.Controls.Add(Me.Button728)
        Me.Panel11.Controls.Add(Me.Button729)
        Me.Panel11.Controls.Add(Me.Button730)
        Me.Panel11.Controls.Add(Me.Button731)
        Me.Panel11.Controls.Add(Me.Button732)
        Me.Panel11.Controls.Add(Me.Button733)
        Me.Panel11.Controls.Add(Me.Button734)
        Me.Panel11.Controls.Add(Me.Button735)
        Me.Panel11.Controls.Add(Me.Button736)
        Me.Panel11.Controls.Add(Me.Button737)
        Me.Panel11.Controls.Add(Me.Button738)
        Me.Panel11.Controls.Add(Me.Button739)
        Me.Panel11.Controls.Add(Me.Button740)
        Me.Panel11.Controls.Add(Me.Button741)
        Me.Panel11.Controls.Add(Me.Button742)
        Me.Panel11.Controls.Add(Me.Button743)
        Me.Panel11.Controls.Add(Me.Button744)
        Me.Panel11.Controls.Add(Me.Button745)
        Me.Panel11.Controls.Add(Me.Button746)
        Me.Panel11.Controls.Add(Me.Button747)
        Me.Panel11.Controls.Add(Me.Button748)
        Me.Panel11.Controls.Add(Me.Button749)
        Me.Panel11.Controls.Add(Me.Button750)
        Me.Panel11.Controls.Add(Me.Button751)
        Me.Panel11.Controls.Add(Me.Button752)
        Me.Panel11.Controls.Add(Me.Button753)
        Me.Panel11.Controls.Add(Me.Button754)
        Me.Panel11.Controls.Add(Me.Button755)
        Me.Panel11.Controls.Add(Me.Button756)
        Me.Panel11.Controls.Add(Me.Button757)
        Me.Panel11.Controls.Add(Me.Button758)
        Me.Panel11.Controls.Add(Me.Button759)
        Me.Panel11.Controls.Add(Me.Button760)
        Me.Panel11.Controls.Add(Me.Button761)
        Me.Panel11.Location = New System.Drawing.Point(827, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(273, 264)
        Me.Panel11.TabIndex = 207
        '
        'Button712
        '
        Me.Button712.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button712.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button712.Location = New System.Drawing.Point(226, 231)
        Me.Button712.Name = "Button712"
        Me.Button712.Size = New System.Drawing.Size(42, 24)
        Me.Button712.TabIndex = 197
        Me.Button712.Text = "200"
        Me.Button712.UseVisualStyleBackColor = True
        '
        'Button713
        '
        Me.Button713.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button713.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button713.Location = New System.Drawing.Point(227, 206)
        Me.Button713.Name = "Button713"
        Me.Button713.Size = New System.Drawing.Size(42, 24)
        Me.Button713.TabIndex = 196
        Me.Button713.Text = "199"
        Me.Button713.UseVisualStyleBackColor = True
        '
        'Button714
        '
        Me.Button714.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button714.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button714.Location = New System.Drawing.Point(227, 180)
        Me.Button714.Name = "Button714"
        Me.Button714.Size = New System.Drawing.Size(42, 24)
        Me.Button714.TabIndex = 195
        Me.Button714.Text = "198"
        Me.Button714.UseVisualStyleBackColor = True
        '
        'Button715
        '
        Me.Button715.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button715.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button715.Location = New System.Drawing.Point(226, 155)
        Me.Button715.Name = "Button715"
        Me.Button715.Size = New System.Drawing.Size(42, 24)
        Me.Button715.TabIndex = 194
        Me.Button715.Text = "197"
        Me.Button715.UseVisualStyleBackColor = True
        '
        'Button716
        '
        Me.Button716.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button716.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button716.Location = New System.Drawing.Point(227, 130)
        Me.Button716.Name = "Button716"
        Me.Button716.Size = New System.Drawing.Size(42, 24)
        Me.Button716.TabIndex = 193
        Me.Button716.Text = "196"
        Me.Button716.UseVisualStyleBackColor = True
        '
        'Button717
        '
        Me.Button717.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button717.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button717.Location = New System.Drawing.Point(227, 104)
        Me.Button717.Name = "Button717"
        Me.Button717.Size = New System.Drawing.Size(42, 24)
        Me.Button717.TabIndex = 192
        Me.Button717.Text = "195"
        Me.Button717.UseVisualStyleBackColor = True
        '
        'Button718
        '
        Me.Button718.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button718.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button718.Location = New System.Drawing.Point(227, 78)
        Me.Button718.Name = "Button718"
        Me.Button718.Size = New System.Drawing.Size(42, 24)
        Me.Button718.TabIndex = 191
        Me.Button718.Text = "194"
        Me.Button718.UseVisualStyleBackColor = True
        '
        'Button719
        '
        Me.Button719.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button719.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button719.Location = New System.Drawing.Point(226, 52)
        Me.Button719.Name = "Button719"
        Me.Button719.Size = New System.Drawing.Size(42, 24)
        Me.Button719.TabIndex = 190
        Me.Button719.Text = "193"
        Me.Button719.UseVisualStyleBackColor = True
        '
        'Button720
        '
        Me.Button720.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button720.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button720.Location = New System.Drawing.Point(226, 27)
        Me.Button720.Name = "Button720"
        Me.Button720.Size = New System.Drawing.Size(42, 24)
        Me.Button720.TabIndex = 189
        Me.Button720.Text = "192"
        Me.Button720.UseVisualStyleBackColor = True
        '
        'Button721
        '
        Me.Button721.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button721.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button721.Location = New System.Drawing.Point(226, 2)
        Me.Button721.Name = "Button721"
        Me.Button721.Size = New System.Drawing.Size(42, 24)
        Me.Button721.TabIndex = 188
        Me.Button721.Text = "191"
        Me.Button721.UseVisualStyleBackColor = True
        '
        'Button722
        '
        Me.Button722.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button722.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button722.Location = New System.Drawing.Point(170, 231)
        Me.Button722.Name = "Button722"
        Me.Button722.Size = New System.Drawing.Size(42, 24)
        Me.Button722.TabIndex = 187
        Me.Button722.Text = "190"
        Me.Button722.UseVisualStyleBackColor = True
        '
        'Button723
        '
        Me.Button723.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button723.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button723.Location = New System.Drawing.Point(171, 206)
        Me.Button723.Name = "Button723"
        Me.Button723.Size = New System.Drawing.Size(42, 24)
        Me.Button723.TabIndex = 186
        Me.Button723.Text = "189"
        Me.Button723.UseVisualStyleBackColor = True
        '
        'Button724
        '
        Me.Button724.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button724.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button724.Location = New System.Drawing.Point(171, 180)
        Me.Button724.Name = "Button724"
        Me.Button724.Size = New System.Drawing.Size(42, 24)
        Me.Button724.TabIndex = 185
        Me.Button724.Text = "188"
        Me.Button724.UseVisualStyleBackColor = True
        '
        'Button725
        '
        Me.Button725.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button725.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button725.Location = New System.Drawing.Point(170, 155)
        Me.Button725.Name = "Button725"
        Me.Button725.Size = New System.Drawing.Size(42, 24)
        Me.Button725.TabIndex = 184
        Me.Button725.Text = "187"
        Me.Button725.UseVisualStyleBackColor = True
        '
        'Button726
        '
        Me.Button726.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button726.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button726.Location = New System.Drawing.Point(171, 130)
        Me.Button726.Name = "Button726"
        Me.Button726.Size = New System.Drawing.Size(42, 24)
        Me.Button726.TabIndex = 183
        Me.Button726.Text = "186"
        Me.Button726.UseVisualStyleBackColor = True
        '
        'Button727
        '
        Me.Button727.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button727.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button727.Location = New System.Drawing.Point(171, 104)
        Me.Button727.Name = "Button727"
        Me.Button727.Size = New System.Drawing.Size(42, 24)
        Me.Button727.TabIndex = 182
        Me.Button727.Text = "185"
        Me.Button727.UseVisualStyleBackColor = True
        '
        'Button728
        '
        Me.Button728.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button728.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button728.Location = New System.Drawing.Point(171, 78)
        Me.Button728.Name = "Button728"
        Me.Button728.Size = New System.Drawing.Size(42, 24)
        Me.Button728.TabIndex = 181
        Me.Button728.Text = "184"
        Me.Button728.UseVisualStyleBackColor = True
        '
        'Button729
        '
        Me.Button729.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button729.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button729.Location = New System.Drawing.Point(170, 52)
        Me.Button729.Name = "Button729"
        Me.Button729.Size = New System.Drawing.Size(42, 24)
        Me.Button729.TabIndex = 180
        Me.Button729.Text = "183"
        Me.Button729.UseVisualStyleBackColor = True
        '
        'Button730
        '
        Me.Button730.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button730.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button730.Location = New System.Drawing.Point(170, 27)
        Me.Button730.Name = "Button730"
        Me.Button730.Size = New System.Drawing.Size(42, 24)
        Me.Button730.TabIndex = 179
        Me.Button730.Text = "182"
        Me.Button730.UseVisualStyleBackColor = True
        '
        'Button731
        '
        Me.Button731.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button731.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button731.Location = New System.Drawing.Point(170, 2)
        Me.Button731.Name = "Button731"
        Me.Button731.Size = New System.Drawing.Size(42, 24)
        Me.Button731.TabIndex = 178
        Me.Button731.Text = "181"
        Me.Button731.UseVisualStyleBackColor = True
        '
        'Button732
        '
        Me.Button732.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button732.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button732.Location = New System.Drawing.Point(113, 231)
        Me.Button732.Name = "Button732"
        Me.Button732.Size = New System.Drawing.Size(42, 24)
        Me.Button732.TabIndex = 177
        Me.Button732.Text = "180"
        Me.Button732.UseVisualStyleBackColor = True
        '
        'Button733
        '
        Me.Button733.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button733.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button733.Location = New System.Drawing.Point(114, 206)
        Me.Button733.Name = "Button733"
        Me.Button733.Size = New System.Drawing.Size(42, 24)
        Me.Button733.TabIndex = 176
        Me.Button733.Text = "179"
        Me.Button733.UseVisualStyleBackColor = True
        '
        'Button734
        '
        Me.Button734.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button734.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button734.Location = New System.Drawing.Point(114, 180)
        Me.Button734.Name = "Button734"
        Me.Button734.Size = New System.Drawing.Size(42, 24)
        Me.Button734.TabIndex = 175
        Me.Button734.Text = "178"
        Me.Button734.UseVisualStyleBackColor = True
        '
        'Button735
        '
        Me.Button735.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button735.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button735.Location = New System.Drawing.Point(113, 155)
        Me.Button735.Name = "Button735"
        Me.Button735.Size = New System.Drawing.Size(42, 24)
        Me.Button735.TabIndex = 174
        Me.Button735.Text = "177"
        Me.Button735.UseVisualStyleBackColor = True
        '
        'Button736
        '
        Me.Button736.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button736.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button736.Location = New System.Drawing.Point(114, 130)
        Me.Button736.Name = "Button736"
        Me.Button736.Size = New System.Drawing.Size(42, 24)
        Me.Button736.TabIndex = 173
        Me.Button736.Text = "176"
        Me.Button736.UseVisualStyleBackColor = True
        '
        'Button737
        '
        Me.Button737.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button737.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button737.Location = New System.Drawing.Point(114, 104)
        Me.Button737.Name = "Button737"
        Me.Button737.Size = New System.Drawing.Size(42, 24)
        Me.Button737.TabIndex = 172
        Me.Button737.Text = "175"
        Me.Button737.UseVisualStyleBackColor = True
        '
        'Button738
        '
        Me.Button738.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button738.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button738.Location = New System.Drawing.Point(114, 78)
        Me.Button738.Name = "Button738"
        Me.Button738.Size = New System.Drawing.Size(42, 24)
        Me.Button738.TabIndex = 171
        Me.Button738.Text = "174"
        Me.Button738.UseVisualStyleBackColor = True
        '
        'Button739
        '
        Me.Button739.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button739.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button739.Location = New System.Drawing.Point(113, 52)
        Me.Button739.Name = "Button739"
        Me.Button739.Size = New System.Drawing.Size(42, 24)
        Me.Button739.TabIndex = 170
        Me.Button739.Text = "173"
        Me.Button739.UseVisualStyleBackColor = True
        '
        'Button740
        '
        Me.Button740.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button740.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button740.Location = New System.Drawing.Point(113, 27)
        Me.Button740.Name = "Button740"
        Me.Button740.Size = New System.Drawing.Size(42, 24)
        Me.Button740.TabIndex = 169
        Me.Button740.Text = "172"
        Me.Button740.UseVisualStyleBackColor = True
        '
        'Button741
        '
        Me.Button741.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button741.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button741.Location = New System.Drawing.Point(113, 2)
        Me.Button741.Name = "Button741"
        Me.Button741.Size = New System.Drawing.Size(42, 24)
        Me.Button741.TabIndex = 168
        Me.Button741.Text = "171"
        Me.Button741.UseVisualStyleBackColor = True
        '
        'Button742
        '
        Me.Button742.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button742.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button742.Location = New System.Drawing.Point(58, 231)
        Me.Button742.Name = "Button742"
        Me.Button742.Size = New System.Drawing.Size(42, 24)
        Me.Button742.TabIndex = 167
        Me.Button742.Text = "170"
        Me.Button742.UseVisualStyleBackColor = True
        '
        'Button743
        '
        Me.Button743.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button743.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button743.Location = New System.Drawing.Point(59, 206)
        Me.Button743.Name = "Button743"
        Me.Button743.Size = New System.Drawing.Size(42, 24)
        Me.Button743.TabIndex = 166
        Me.Button743.Text = "169"
        Me.Button743.UseVisualStyleBackColor = True
        '
        'Button744
        '
        Me.Button744.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button744.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button744.Location = New System.Drawing.Point(59, 180)
        Me.Button744.Name = "Button744"
        Me.Button744.Size = New System.Drawing.Size(42, 24)
        Me.Button744.TabIndex = 165
        Me.Button744.Text = "168"
        Me.Button744.UseVisualStyleBackColor = True
        '
        'Button745
        '
        Me.Button745.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button745.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button745.Location = New System.Drawing.Point(58, 155)
        Me.Button745.Name = "Button745"
        Me.Button745.Size = New System.Drawing.Size(42, 24)
        Me.Button745.TabIndex = 164
        Me.Button745.Text = "167"
        Me.Button745.UseVisualStyleBackColor = True
        '
        'Button746
        '
        Me.Button746.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button746.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button746.Location = New System.Drawing.Point(59, 130)
        Me.Button746.Name = "Button746"
        Me.Button746.Size = New System.Drawing.Size(42, 24)
        Me.Button746.TabIndex = 163
        Me.Button746.Text = "166"
        Me.Button746.UseVisualStyleBackColor = True
        '
        'Button747
        '
        Me.Button747.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button747.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button747.Location = New System.Drawing.Point(59, 104)
        Me.Button747.Name = "Button747"
        Me.Button747.Size = New System.Drawing.Size(42, 24)
        Me.Button747.TabIndex = 162
        Me.Button747.Text = "165"
        Me.Button747.UseVisualStyleBackColor = True
        '
        'Button748
        '
        Me.Button748.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.Button748.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button748.Location = New System.Drawing.Point(59, 78)
        Me.Button748.Name = "Button748"
        Me.Button748.Size = New System.Drawing.Size(42, 24)
        Me.Button748.TabIndex = 161
    End Sub

End Class
