<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaitReadKeyOfDeviceCycle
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WaitReadKeyOfDeviceCycle))
        Me.WaitReadKeyLabel3 = New System.Windows.Forms.Label
        Me.WaitReadKeyLabel2 = New System.Windows.Forms.Label
        Me.WaitReadKeyLabel1 = New System.Windows.Forms.Label
        Me.ProgressBarWaitReadKeyLabel = New System.Windows.Forms.ProgressBar
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCancelReadKeyCycle = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'WaitReadKeyLabel3
        '
        Me.WaitReadKeyLabel3.AutoSize = True
        Me.WaitReadKeyLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WaitReadKeyLabel3.ForeColor = System.Drawing.Color.Red
        Me.WaitReadKeyLabel3.Location = New System.Drawing.Point(88, 64)
        Me.WaitReadKeyLabel3.Name = "WaitReadKeyLabel3"
        Me.WaitReadKeyLabel3.Size = New System.Drawing.Size(281, 18)
        Me.WaitReadKeyLabel3.TabIndex = 20
        Me.WaitReadKeyLabel3.Text = "Не отключайте прибор от компьютера!"
        '
        'WaitReadKeyLabel2
        '
        Me.WaitReadKeyLabel2.AutoSize = True
        Me.WaitReadKeyLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WaitReadKeyLabel2.ForeColor = System.Drawing.Color.Red
        Me.WaitReadKeyLabel2.Location = New System.Drawing.Point(88, 37)
        Me.WaitReadKeyLabel2.Name = "WaitReadKeyLabel2"
        Me.WaitReadKeyLabel2.Size = New System.Drawing.Size(287, 18)
        Me.WaitReadKeyLabel2.TabIndex = 19
        Me.WaitReadKeyLabel2.Text = "Выполняется чтение ключа из прибора."
        '
        'WaitReadKeyLabel1
        '
        Me.WaitReadKeyLabel1.AutoSize = True
        Me.WaitReadKeyLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WaitReadKeyLabel1.ForeColor = System.Drawing.Color.Red
        Me.WaitReadKeyLabel1.Location = New System.Drawing.Point(174, 8)
        Me.WaitReadKeyLabel1.Name = "WaitReadKeyLabel1"
        Me.WaitReadKeyLabel1.Size = New System.Drawing.Size(112, 18)
        Me.WaitReadKeyLabel1.TabIndex = 18
        Me.WaitReadKeyLabel1.Text = "В н и м а н и е !"
        '
        'ProgressBarWaitReadKeyLabel
        '
        Me.ProgressBarWaitReadKeyLabel.Location = New System.Drawing.Point(5, 140)
        Me.ProgressBarWaitReadKeyLabel.MarqueeAnimationSpeed = 1
        Me.ProgressBarWaitReadKeyLabel.Name = "ProgressBarWaitReadKeyLabel"
        Me.ProgressBarWaitReadKeyLabel.Size = New System.Drawing.Size(446, 28)
        Me.ProgressBarWaitReadKeyLabel.Step = 1
        Me.ProgressBarWaitReadKeyLabel.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBarWaitReadKeyLabel.TabIndex = 17
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'btnCancelReadKeyCycle
        '
        Me.btnCancelReadKeyCycle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelReadKeyCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCancelReadKeyCycle.Location = New System.Drawing.Point(178, 97)
        Me.btnCancelReadKeyCycle.Name = "btnCancelReadKeyCycle"
        Me.btnCancelReadKeyCycle.Size = New System.Drawing.Size(100, 36)
        Me.btnCancelReadKeyCycle.TabIndex = 156
        Me.btnCancelReadKeyCycle.Text = "Завершить"
        Me.btnCancelReadKeyCycle.UseVisualStyleBackColor = True
        '
        'WaitReadKeyOfDeviceCycle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 179)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancelReadKeyCycle)
        Me.Controls.Add(Me.WaitReadKeyLabel3)
        Me.Controls.Add(Me.WaitReadKeyLabel2)
        Me.Controls.Add(Me.WaitReadKeyLabel1)
        Me.Controls.Add(Me.ProgressBarWaitReadKeyLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WaitReadKeyOfDeviceCycle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WaitReadKeyLabel3 As System.Windows.Forms.Label
    Friend WithEvents WaitReadKeyLabel2 As System.Windows.Forms.Label
    Friend WithEvents WaitReadKeyLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarWaitReadKeyLabel As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents btnCancelReadKeyCycle As System.Windows.Forms.Button
End Class
