<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DevicEdit
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DevicEdit))
        Me.cancelEditDeviceAndExit = New System.Windows.Forms.Button
        Me.okEditDeviceAndExit = New System.Windows.Forms.Button
        Me.cancelEditDevice = New System.Windows.Forms.Button
        Me.tbDeviceNameEdit = New System.Windows.Forms.TextBox
        Me.mtbDeviceType = New System.Windows.Forms.MaskedTextBox
        Me.mtbDeviceNum = New System.Windows.Forms.MaskedTextBox
        Me.lbNumDevice = New System.Windows.Forms.Label
        Me.lbTypeDevice = New System.Windows.Forms.Label
        Me.lbNameDevice = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cancelEditDeviceAndExit
        '
        Me.cancelEditDeviceAndExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cancelEditDeviceAndExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelEditDeviceAndExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cancelEditDeviceAndExit.Location = New System.Drawing.Point(98, 112)
        Me.cancelEditDeviceAndExit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cancelEditDeviceAndExit.Name = "cancelEditDeviceAndExit"
        Me.cancelEditDeviceAndExit.Size = New System.Drawing.Size(165, 42)
        Me.cancelEditDeviceAndExit.TabIndex = 190
        Me.cancelEditDeviceAndExit.Text = "Отменить и закрыть"
        Me.cancelEditDeviceAndExit.UseVisualStyleBackColor = True
        '
        'okEditDeviceAndExit
        '
        Me.okEditDeviceAndExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.okEditDeviceAndExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.okEditDeviceAndExit.Location = New System.Drawing.Point(288, 112)
        Me.okEditDeviceAndExit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.okEditDeviceAndExit.Name = "okEditDeviceAndExit"
        Me.okEditDeviceAndExit.Size = New System.Drawing.Size(170, 42)
        Me.okEditDeviceAndExit.TabIndex = 189
        Me.okEditDeviceAndExit.Text = "Применить и закрыть"
        Me.okEditDeviceAndExit.UseVisualStyleBackColor = True
        '
        'cancelEditDevice
        '
        Me.cancelEditDevice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cancelEditDevice.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelEditDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cancelEditDevice.Location = New System.Drawing.Point(5, 112)
        Me.cancelEditDevice.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cancelEditDevice.Name = "cancelEditDevice"
        Me.cancelEditDevice.Size = New System.Drawing.Size(87, 42)
        Me.cancelEditDevice.TabIndex = 188
        Me.cancelEditDevice.Text = "Отменить"
        Me.cancelEditDevice.UseVisualStyleBackColor = True
        Me.cancelEditDevice.Visible = False
        '
        'tbDeviceNameEdit
        '
        Me.tbDeviceNameEdit.Location = New System.Drawing.Point(307, 44)
        Me.tbDeviceNameEdit.MaxLength = 20
        Me.tbDeviceNameEdit.Name = "tbDeviceNameEdit"
        Me.tbDeviceNameEdit.Size = New System.Drawing.Size(138, 20)
        Me.tbDeviceNameEdit.TabIndex = 191
        '
        'mtbDeviceType
        '
        Me.mtbDeviceType.Enabled = False
        Me.mtbDeviceType.Location = New System.Drawing.Point(111, 44)
        Me.mtbDeviceType.Name = "mtbDeviceType"
        Me.mtbDeviceType.Size = New System.Drawing.Size(138, 20)
        Me.mtbDeviceType.TabIndex = 192
        '
        'mtbDeviceNum
        '
        Me.mtbDeviceNum.Enabled = False
        Me.mtbDeviceNum.Location = New System.Drawing.Point(7, 44)
        Me.mtbDeviceNum.Name = "mtbDeviceNum"
        Me.mtbDeviceNum.Size = New System.Drawing.Size(73, 20)
        Me.mtbDeviceNum.TabIndex = 193
        '
        'lbNumDevice
        '
        Me.lbNumDevice.AutoSize = True
        Me.lbNumDevice.Location = New System.Drawing.Point(12, 28)
        Me.lbNumDevice.Name = "lbNumDevice"
        Me.lbNumDevice.Size = New System.Drawing.Size(63, 13)
        Me.lbNumDevice.TabIndex = 194
        Me.lbNumDevice.Text = "№ прибора"
        '
        'lbTypeDevice
        '
        Me.lbTypeDevice.AutoSize = True
        Me.lbTypeDevice.Location = New System.Drawing.Point(141, 28)
        Me.lbTypeDevice.Name = "lbTypeDevice"
        Me.lbTypeDevice.Size = New System.Drawing.Size(71, 13)
        Me.lbTypeDevice.TabIndex = 195
        Me.lbTypeDevice.Text = "Тип прибора"
        '
        'lbNameDevice
        '
        Me.lbNameDevice.AutoSize = True
        Me.lbNameDevice.Location = New System.Drawing.Point(312, 28)
        Me.lbNameDevice.Name = "lbNameDevice"
        Me.lbNameDevice.Size = New System.Drawing.Size(128, 13)
        Me.lbNameDevice.TabIndex = 196
        Me.lbNameDevice.Text = "Наименование прибора"
        '
        'DevicEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 189)
        Me.Controls.Add(Me.lbNameDevice)
        Me.Controls.Add(Me.lbTypeDevice)
        Me.Controls.Add(Me.lbNumDevice)
        Me.Controls.Add(Me.mtbDeviceNum)
        Me.Controls.Add(Me.mtbDeviceType)
        Me.Controls.Add(Me.tbDeviceNameEdit)
        Me.Controls.Add(Me.cancelEditDeviceAndExit)
        Me.Controls.Add(Me.okEditDeviceAndExit)
        Me.Controls.Add(Me.cancelEditDevice)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DevicEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Задать наименование прибора"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cancelEditDeviceAndExit As System.Windows.Forms.Button
    Friend WithEvents okEditDeviceAndExit As System.Windows.Forms.Button
    Friend WithEvents cancelEditDevice As System.Windows.Forms.Button
    Friend WithEvents tbDeviceNameEdit As System.Windows.Forms.TextBox
    Friend WithEvents mtbDeviceType As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbDeviceNum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbNumDevice As System.Windows.Forms.Label
    Friend WithEvents lbTypeDevice As System.Windows.Forms.Label
    Friend WithEvents lbNameDevice As System.Windows.Forms.Label
#End Region
End Class
