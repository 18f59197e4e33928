<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class setting
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(setting))
        Me.btnSetWatch = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.lbMaxTransactDuration = New System.Windows.Forms.Label
        Me.cbAllTablesAlwaysVisible = New System.Windows.Forms.CheckBox
        Me.lbAllTablesAlwaysVisible = New System.Windows.Forms.Label
        Me.btnOkSetting = New System.Windows.Forms.Button
        Me.lbSpecModeDublChanComm = New System.Windows.Forms.Label
        Me.lbDetectTimeCommViolatDev = New System.Windows.Forms.Label
        Me.maxTransactDuration = New System.Windows.Forms.NumericUpDown
        Me.detectTimeCommViolatDev = New System.Windows.Forms.NumericUpDown
        Me.numRepUndelivPackets = New System.Windows.Forms.NumericUpDown
        Me.lbNumRepUndelivPackets = New System.Windows.Forms.Label
        Me.lbFreqFormatCommPausOnRS485 = New System.Windows.Forms.Label
        Me.freqFormatCommPausOnRS485 = New System.Windows.Forms.NumericUpDown
        Me.durationPausOnRS485 = New System.Windows.Forms.NumericUpDown
        Me.lbDurationPausOnRS485 = New System.Windows.Forms.Label
        Me.cbSpecModeDublChanComm = New System.Windows.Forms.CheckBox
        Me.panelSelNLine = New System.Windows.Forms.Panel
        Me.rbNlineIs2 = New System.Windows.Forms.RadioButton
        Me.rbNlineIs1 = New System.Windows.Forms.RadioButton
        Me.cbWorkPanel2SourcePower = New System.Windows.Forms.CheckBox
        Me.lbWorkPanel2SourcePower = New System.Windows.Forms.Label
        CType(Me.maxTransactDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.detectTimeCommViolatDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRepUndelivPackets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.freqFormatCommPausOnRS485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.durationPausOnRS485, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelSelNLine.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSetWatch
        '
        Me.btnSetWatch.Location = New System.Drawing.Point(14, 479)
        Me.btnSetWatch.Name = "btnSetWatch"
        Me.btnSetWatch.Size = New System.Drawing.Size(156, 42)
        Me.btnSetWatch.TabIndex = 213
        Me.btnSetWatch.Text = "Установка времени"
        Me.btnSetWatch.UseVisualStyleBackColor = True
        Me.btnSetWatch.Visible = False
        '
        'lbMaxTransactDuration
        '
        Me.lbMaxTransactDuration.AutoSize = True
        Me.lbMaxTransactDuration.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbMaxTransactDuration.Enabled = False
        Me.lbMaxTransactDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbMaxTransactDuration.Location = New System.Drawing.Point(14, 278)
        Me.lbMaxTransactDuration.Name = "lbMaxTransactDuration"
        Me.lbMaxTransactDuration.Size = New System.Drawing.Size(365, 13)
        Me.lbMaxTransactDuration.TabIndex = 209
        Me.lbMaxTransactDuration.Text = "максимальная длительность транзакции: от 10 до 2550 мс, кратно 10"
        Me.lbMaxTransactDuration.Visible = False
        '
        'cbAllTablesAlwaysVisible
        '
        Me.cbAllTablesAlwaysVisible.AutoSize = True
        Me.cbAllTablesAlwaysVisible.BackColor = System.Drawing.SystemColors.Control
        Me.cbAllTablesAlwaysVisible.Checked = True
        Me.cbAllTablesAlwaysVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAllTablesAlwaysVisible.Enabled = False
        Me.cbAllTablesAlwaysVisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbAllTablesAlwaysVisible.Location = New System.Drawing.Point(684, 242)
        Me.cbAllTablesAlwaysVisible.Name = "cbAllTablesAlwaysVisible"
        Me.cbAllTablesAlwaysVisible.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbAllTablesAlwaysVisible.Size = New System.Drawing.Size(15, 14)
        Me.cbAllTablesAlwaysVisible.TabIndex = 208
        Me.cbAllTablesAlwaysVisible.UseVisualStyleBackColor = False
        Me.cbAllTablesAlwaysVisible.Visible = False
        '
        'lbAllTablesAlwaysVisible
        '
        Me.lbAllTablesAlwaysVisible.AutoSize = True
        Me.lbAllTablesAlwaysVisible.Enabled = False
        Me.lbAllTablesAlwaysVisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbAllTablesAlwaysVisible.Location = New System.Drawing.Point(14, 243)
        Me.lbAllTablesAlwaysVisible.Name = "lbAllTablesAlwaysVisible"
        Me.lbAllTablesAlwaysVisible.Size = New System.Drawing.Size(143, 13)
        Me.lbAllTablesAlwaysVisible.TabIndex = 207
        Me.lbAllTablesAlwaysVisible.Text = "Шифрация (вкл. или выкл.)"
        Me.lbAllTablesAlwaysVisible.Visible = False
        '
        'btnOkSetting
        '
        Me.btnOkSetting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOkSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOkSetting.Location = New System.Drawing.Point(689, 103)
        Me.btnOkSetting.Name = "btnOkSetting"
        Me.btnOkSetting.Size = New System.Drawing.Size(97, 42)
        Me.btnOkSetting.TabIndex = 206
        Me.btnOkSetting.Text = "Применить"
        Me.btnOkSetting.UseVisualStyleBackColor = True
        '
        'lbSpecModeDublChanComm
        '
        Me.lbSpecModeDublChanComm.AutoSize = True
        Me.lbSpecModeDublChanComm.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbSpecModeDublChanComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbSpecModeDublChanComm.Location = New System.Drawing.Point(14, 23)
        Me.lbSpecModeDublChanComm.Name = "lbSpecModeDublChanComm"
        Me.lbSpecModeDublChanComm.Size = New System.Drawing.Size(385, 18)
        Me.lbSpecModeDublChanComm.TabIndex = 204
        Me.lbSpecModeDublChanComm.Text = "Специальный режим с дублированием каналов связи"
        '
        'lbDetectTimeCommViolatDev
        '
        Me.lbDetectTimeCommViolatDev.AutoSize = True
        Me.lbDetectTimeCommViolatDev.BackColor = System.Drawing.SystemColors.Control
        Me.lbDetectTimeCommViolatDev.Enabled = False
        Me.lbDetectTimeCommViolatDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbDetectTimeCommViolatDev.Location = New System.Drawing.Point(14, 313)
        Me.lbDetectTimeCommViolatDev.Name = "lbDetectTimeCommViolatDev"
        Me.lbDetectTimeCommViolatDev.Size = New System.Drawing.Size(354, 13)
        Me.lbDetectTimeCommViolatDev.TabIndex = 218
        Me.lbDetectTimeCommViolatDev.Text = "время обнаружения нарушения связи с устройствами: от 2 до 255 с"
        Me.lbDetectTimeCommViolatDev.Visible = False
        '
        'maxTransactDuration
        '
        Me.maxTransactDuration.BackColor = System.Drawing.SystemColors.ControlLight
        Me.maxTransactDuration.Enabled = False
        Me.maxTransactDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.maxTransactDuration.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.maxTransactDuration.Location = New System.Drawing.Point(684, 265)
        Me.maxTransactDuration.Maximum = New Decimal(New Integer() {2550, 0, 0, 0})
        Me.maxTransactDuration.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.maxTransactDuration.Name = "maxTransactDuration"
        Me.maxTransactDuration.Size = New System.Drawing.Size(112, 24)
        Me.maxTransactDuration.TabIndex = 219
        Me.maxTransactDuration.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.maxTransactDuration.Visible = False
        '
        'detectTimeCommViolatDev
        '
        Me.detectTimeCommViolatDev.BackColor = System.Drawing.SystemColors.Control
        Me.detectTimeCommViolatDev.Enabled = False
        Me.detectTimeCommViolatDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.detectTimeCommViolatDev.Location = New System.Drawing.Point(684, 300)
        Me.detectTimeCommViolatDev.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.detectTimeCommViolatDev.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.detectTimeCommViolatDev.Name = "detectTimeCommViolatDev"
        Me.detectTimeCommViolatDev.Size = New System.Drawing.Size(112, 24)
        Me.detectTimeCommViolatDev.TabIndex = 220
        Me.detectTimeCommViolatDev.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.detectTimeCommViolatDev.Visible = False
        '
        'numRepUndelivPackets
        '
        Me.numRepUndelivPackets.BackColor = System.Drawing.SystemColors.ControlLight
        Me.numRepUndelivPackets.Enabled = False
        Me.numRepUndelivPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.numRepUndelivPackets.Location = New System.Drawing.Point(684, 335)
        Me.numRepUndelivPackets.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numRepUndelivPackets.Name = "numRepUndelivPackets"
        Me.numRepUndelivPackets.Size = New System.Drawing.Size(112, 24)
        Me.numRepUndelivPackets.TabIndex = 222
        Me.numRepUndelivPackets.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numRepUndelivPackets.Visible = False
        '
        'lbNumRepUndelivPackets
        '
        Me.lbNumRepUndelivPackets.AutoSize = True
        Me.lbNumRepUndelivPackets.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbNumRepUndelivPackets.Enabled = False
        Me.lbNumRepUndelivPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbNumRepUndelivPackets.Location = New System.Drawing.Point(14, 382)
        Me.lbNumRepUndelivPackets.Name = "lbNumRepUndelivPackets"
        Me.lbNumRepUndelivPackets.Size = New System.Drawing.Size(329, 13)
        Me.lbNumRepUndelivPackets.TabIndex = 221
        Me.lbNumRepUndelivPackets.Text = "число повторов передачи недоставленных пакетов: от 2 до 100"
        Me.lbNumRepUndelivPackets.Visible = False
        '
        'lbFreqFormatCommPausOnRS485
        '
        Me.lbFreqFormatCommPausOnRS485.AutoSize = True
        Me.lbFreqFormatCommPausOnRS485.BackColor = System.Drawing.SystemColors.Control
        Me.lbFreqFormatCommPausOnRS485.Enabled = False
        Me.lbFreqFormatCommPausOnRS485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbFreqFormatCommPausOnRS485.Location = New System.Drawing.Point(14, 347)
        Me.lbFreqFormatCommPausOnRS485.Name = "lbFreqFormatCommPausOnRS485"
        Me.lbFreqFormatCommPausOnRS485.Size = New System.Drawing.Size(523, 13)
        Me.lbFreqFormatCommPausOnRS485.TabIndex = 223
        Me.lbFreqFormatCommPausOnRS485.Text = "периодичность форматирования команды «Пауза на магистрали RS485»: от 0 до 2550 мс" & _
            ", кратно 10"
        Me.lbFreqFormatCommPausOnRS485.Visible = False
        '
        'freqFormatCommPausOnRS485
        '
        Me.freqFormatCommPausOnRS485.BackColor = System.Drawing.SystemColors.Control
        Me.freqFormatCommPausOnRS485.Enabled = False
        Me.freqFormatCommPausOnRS485.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.freqFormatCommPausOnRS485.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.freqFormatCommPausOnRS485.Location = New System.Drawing.Point(684, 369)
        Me.freqFormatCommPausOnRS485.Maximum = New Decimal(New Integer() {2550, 0, 0, 0})
        Me.freqFormatCommPausOnRS485.Name = "freqFormatCommPausOnRS485"
        Me.freqFormatCommPausOnRS485.Size = New System.Drawing.Size(112, 24)
        Me.freqFormatCommPausOnRS485.TabIndex = 224
        Me.freqFormatCommPausOnRS485.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.freqFormatCommPausOnRS485.Visible = False
        '
        'durationPausOnRS485
        '
        Me.durationPausOnRS485.BackColor = System.Drawing.SystemColors.ControlLight
        Me.durationPausOnRS485.Enabled = False
        Me.durationPausOnRS485.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.durationPausOnRS485.Location = New System.Drawing.Point(684, 414)
        Me.durationPausOnRS485.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.durationPausOnRS485.Name = "durationPausOnRS485"
        Me.durationPausOnRS485.Size = New System.Drawing.Size(112, 24)
        Me.durationPausOnRS485.TabIndex = 226
        Me.durationPausOnRS485.Visible = False
        '
        'lbDurationPausOnRS485
        '
        Me.lbDurationPausOnRS485.AutoSize = True
        Me.lbDurationPausOnRS485.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbDurationPausOnRS485.Enabled = False
        Me.lbDurationPausOnRS485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbDurationPausOnRS485.Location = New System.Drawing.Point(14, 427)
        Me.lbDurationPausOnRS485.Name = "lbDurationPausOnRS485"
        Me.lbDurationPausOnRS485.Size = New System.Drawing.Size(289, 13)
        Me.lbDurationPausOnRS485.TabIndex = 225
        Me.lbDurationPausOnRS485.Text = "длительность паузы на магистрали RS485: 0 – 1000 мс"
        Me.lbDurationPausOnRS485.Visible = False
        '
        'cbSpecModeDublChanComm
        '
        Me.cbSpecModeDublChanComm.AutoSize = True
        Me.cbSpecModeDublChanComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbSpecModeDublChanComm.Location = New System.Drawing.Point(737, 29)
        Me.cbSpecModeDublChanComm.Name = "cbSpecModeDublChanComm"
        Me.cbSpecModeDublChanComm.Size = New System.Drawing.Size(15, 14)
        Me.cbSpecModeDublChanComm.TabIndex = 227
        Me.cbSpecModeDublChanComm.UseVisualStyleBackColor = True
        '
        'panelSelNLine
        '
        Me.panelSelNLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSelNLine.Controls.Add(Me.rbNlineIs2)
        Me.panelSelNLine.Controls.Add(Me.rbNlineIs1)
        Me.panelSelNLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.panelSelNLine.Location = New System.Drawing.Point(479, 107)
        Me.panelSelNLine.Name = "panelSelNLine"
        Me.panelSelNLine.Size = New System.Drawing.Size(112, 37)
        Me.panelSelNLine.TabIndex = 228
        Me.panelSelNLine.Visible = False
        '
        'rbNlineIs2
        '
        Me.rbNlineIs2.AutoSize = True
        Me.rbNlineIs2.Location = New System.Drawing.Point(65, 7)
        Me.rbNlineIs2.Name = "rbNlineIs2"
        Me.rbNlineIs2.Size = New System.Drawing.Size(34, 22)
        Me.rbNlineIs2.TabIndex = 1
        Me.rbNlineIs2.TabStop = True
        Me.rbNlineIs2.Text = "2"
        Me.rbNlineIs2.UseVisualStyleBackColor = True
        '
        'rbNlineIs1
        '
        Me.rbNlineIs1.AutoSize = True
        Me.rbNlineIs1.Location = New System.Drawing.Point(8, 7)
        Me.rbNlineIs1.Name = "rbNlineIs1"
        Me.rbNlineIs1.Size = New System.Drawing.Size(34, 22)
        Me.rbNlineIs1.TabIndex = 0
        Me.rbNlineIs1.TabStop = True
        Me.rbNlineIs1.Text = "1"
        Me.rbNlineIs1.UseVisualStyleBackColor = True
        '
        'cbWorkPanel2SourcePower
        '
        Me.cbWorkPanel2SourcePower.AutoSize = True
        Me.cbWorkPanel2SourcePower.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbWorkPanel2SourcePower.Location = New System.Drawing.Point(737, 75)
        Me.cbWorkPanel2SourcePower.Name = "cbWorkPanel2SourcePower"
        Me.cbWorkPanel2SourcePower.Size = New System.Drawing.Size(15, 14)
        Me.cbWorkPanel2SourcePower.TabIndex = 230
        Me.cbWorkPanel2SourcePower.UseVisualStyleBackColor = True
        '
        'lbWorkPanel2SourcePower
        '
        Me.lbWorkPanel2SourcePower.AutoSize = True
        Me.lbWorkPanel2SourcePower.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbWorkPanel2SourcePower.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbWorkPanel2SourcePower.Location = New System.Drawing.Point(14, 69)
        Me.lbWorkPanel2SourcePower.Name = "lbWorkPanel2SourcePower"
        Me.lbWorkPanel2SourcePower.Size = New System.Drawing.Size(333, 18)
        Me.lbWorkPanel2SourcePower.TabIndex = 229
        Me.lbWorkPanel2SourcePower.Text = "Работа панелей с двумя источниками питания"
        '
        'setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 158)
        Me.Controls.Add(Me.cbWorkPanel2SourcePower)
        Me.Controls.Add(Me.lbWorkPanel2SourcePower)
        Me.Controls.Add(Me.panelSelNLine)
        Me.Controls.Add(Me.cbSpecModeDublChanComm)
        Me.Controls.Add(Me.durationPausOnRS485)
        Me.Controls.Add(Me.lbDurationPausOnRS485)
        Me.Controls.Add(Me.freqFormatCommPausOnRS485)
        Me.Controls.Add(Me.lbFreqFormatCommPausOnRS485)
        Me.Controls.Add(Me.numRepUndelivPackets)
        Me.Controls.Add(Me.lbNumRepUndelivPackets)
        Me.Controls.Add(Me.detectTimeCommViolatDev)
        Me.Controls.Add(Me.maxTransactDuration)
        Me.Controls.Add(Me.lbDetectTimeCommViolatDev)
        Me.Controls.Add(Me.btnSetWatch)
        Me.Controls.Add(Me.lbMaxTransactDuration)
        Me.Controls.Add(Me.cbAllTablesAlwaysVisible)
        Me.Controls.Add(Me.lbAllTablesAlwaysVisible)
        Me.Controls.Add(Me.btnOkSetting)
        Me.Controls.Add(Me.lbSpecModeDublChanComm)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Настройка конфигурационных параметров"
        CType(Me.maxTransactDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.detectTimeCommViolatDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRepUndelivPackets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.freqFormatCommPausOnRS485, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.durationPausOnRS485, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelSelNLine.ResumeLayout(False)
        Me.panelSelNLine.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSetWatch As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lbMaxTransactDuration As System.Windows.Forms.Label
    Friend WithEvents cbAllTablesAlwaysVisible As System.Windows.Forms.CheckBox
    Friend WithEvents lbAllTablesAlwaysVisible As System.Windows.Forms.Label
    Friend WithEvents btnOkSetting As System.Windows.Forms.Button
    Friend WithEvents lbSpecModeDublChanComm As System.Windows.Forms.Label
    Friend WithEvents lbDetectTimeCommViolatDev As System.Windows.Forms.Label
    Friend WithEvents maxTransactDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents detectTimeCommViolatDev As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRepUndelivPackets As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbNumRepUndelivPackets As System.Windows.Forms.Label
    Friend WithEvents lbFreqFormatCommPausOnRS485 As System.Windows.Forms.Label
    Friend WithEvents freqFormatCommPausOnRS485 As System.Windows.Forms.NumericUpDown
    Friend WithEvents durationPausOnRS485 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDurationPausOnRS485 As System.Windows.Forms.Label
    Friend WithEvents cbSpecModeDublChanComm As System.Windows.Forms.CheckBox
    Friend WithEvents panelSelNLine As System.Windows.Forms.Panel
    Friend WithEvents rbNlineIs2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbNlineIs1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbWorkPanel2SourcePower As System.Windows.Forms.CheckBox
    Friend WithEvents lbWorkPanel2SourcePower As System.Windows.Forms.Label
End Class
