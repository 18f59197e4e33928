<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaitRestartDevice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WaitRestartDevice))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WaitRestartDeviceLabel3 = New System.Windows.Forms.Label
        Me.WaitRestartDeviceLabel2 = New System.Windows.Forms.Label
        Me.WaitRestartDeviceLabel1 = New System.Windows.Forms.Label
        Me.WaitRestartDeviceProgressBar = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'WaitRestartDeviceLabel3
        '
        Me.WaitRestartDeviceLabel3.AutoSize = True
        Me.WaitRestartDeviceLabel3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WaitRestartDeviceLabel3.ForeColor = System.Drawing.Color.Black
        Me.WaitRestartDeviceLabel3.Location = New System.Drawing.Point(97, 104)
        Me.WaitRestartDeviceLabel3.Name = "WaitRestartDeviceLabel3"
        Me.WaitRestartDeviceLabel3.Size = New System.Drawing.Size(274, 17)
        Me.WaitRestartDeviceLabel3.TabIndex = 12
        Me.WaitRestartDeviceLabel3.Text = "Не отключайте прибор от компьютера!"
        '
        'WaitRestartDeviceLabel2
        '
        Me.WaitRestartDeviceLabel2.AutoSize = True
        Me.WaitRestartDeviceLabel2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WaitRestartDeviceLabel2.ForeColor = System.Drawing.Color.Black
        Me.WaitRestartDeviceLabel2.Location = New System.Drawing.Point(40, 67)
        Me.WaitRestartDeviceLabel2.Name = "WaitRestartDeviceLabel2"
        Me.WaitRestartDeviceLabel2.Size = New System.Drawing.Size(393, 17)
        Me.WaitRestartDeviceLabel2.TabIndex = 11
        Me.WaitRestartDeviceLabel2.Text = "Выполняется запись/чтение параметров в/из прибор(а)."
        '
        'WaitRestartDeviceLabel1
        '
        Me.WaitRestartDeviceLabel1.AutoSize = True
        Me.WaitRestartDeviceLabel1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WaitRestartDeviceLabel1.ForeColor = System.Drawing.Color.Black
        Me.WaitRestartDeviceLabel1.Location = New System.Drawing.Point(177, 19)
        Me.WaitRestartDeviceLabel1.Name = "WaitRestartDeviceLabel1"
        Me.WaitRestartDeviceLabel1.Size = New System.Drawing.Size(113, 17)
        Me.WaitRestartDeviceLabel1.TabIndex = 10
        Me.WaitRestartDeviceLabel1.Text = "В н и м а н и е !"
        '
        'WaitRestartDeviceProgressBar
        '
        Me.WaitRestartDeviceProgressBar.Location = New System.Drawing.Point(12, 149)
        Me.WaitRestartDeviceProgressBar.MarqueeAnimationSpeed = 1
        Me.WaitRestartDeviceProgressBar.Name = "WaitRestartDeviceProgressBar"
        Me.WaitRestartDeviceProgressBar.Size = New System.Drawing.Size(446, 28)
        Me.WaitRestartDeviceProgressBar.Step = 1
        Me.WaitRestartDeviceProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.WaitRestartDeviceProgressBar.TabIndex = 9
        '
        'WaitRestartDevice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 189)
        Me.ControlBox = False
        Me.Controls.Add(Me.WaitRestartDeviceLabel3)
        Me.Controls.Add(Me.WaitRestartDeviceLabel2)
        Me.Controls.Add(Me.WaitRestartDeviceLabel1)
        Me.Controls.Add(Me.WaitRestartDeviceProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WaitRestartDevice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents WaitRestartDeviceLabel3 As System.Windows.Forms.Label
    Friend WithEvents WaitRestartDeviceLabel2 As System.Windows.Forms.Label
    Friend WithEvents WaitRestartDeviceLabel1 As System.Windows.Forms.Label
    Friend WithEvents WaitRestartDeviceProgressBar As System.Windows.Forms.ProgressBar
End Class
