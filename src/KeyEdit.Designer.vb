<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyEdit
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KeyEdit))
        Me.valueKeyPortal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valueKey = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.keysZone = New System.Windows.Forms.DataGridView
        Me.codeKey = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeviceType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDevice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.comment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.okEditKeyAndExit = New System.Windows.Forms.Button
        Me.idKeyCodePortal = New System.Windows.Forms.TextBox
        Me.lbIdKeyCodePortal = New System.Windows.Forms.Label
        Me.cancelEditKey = New System.Windows.Forms.Button
        Me.cancelEditKeyAndExit = New System.Windows.Forms.Button
        CType(Me.keysZone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'valueKeyPortal
        '
        Me.valueKeyPortal.HeaderText = "Код ключа (код-портал)"
        Me.valueKeyPortal.Name = "valueKeyPortal"
        Me.valueKeyPortal.ReadOnly = True
        Me.valueKeyPortal.Visible = False
        '
        'valueKey
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.valueKey.DefaultCellStyle = DataGridViewCellStyle7
        Me.valueKey.HeaderText = "Код ключа"
        Me.valueKey.MaxInputLength = 12
        Me.valueKey.MinimumWidth = 70
        Me.valueKey.Name = "valueKey"
        Me.valueKey.ReadOnly = True
        Me.valueKey.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.valueKey.ToolTipText = "Код идентифицирующий ключ и хранящийся в нём"
        '
        'keysZone
        '
        Me.keysZone.AllowUserToAddRows = False
        Me.keysZone.AllowUserToResizeRows = False
        Me.keysZone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.keysZone.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.keysZone.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.keysZone.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.keysZone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.keysZone.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codeKey, Me.DataGridViewTextBoxColumn1, Me.DeviceType, Me.NameDevice, Me.comment, Me.valueKey, Me.valueKeyPortal})
        Me.keysZone.Location = New System.Drawing.Point(10, 16)
        Me.keysZone.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.keysZone.MultiSelect = False
        Me.keysZone.Name = "keysZone"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.keysZone.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.keysZone.RowHeadersVisible = False
        Me.keysZone.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.keysZone.Size = New System.Drawing.Size(536, 271)
        Me.keysZone.TabIndex = 165
        '
        'codeKey
        '
        Me.codeKey.Frozen = True
        Me.codeKey.HeaderText = "Код Ключа"
        Me.codeKey.MinimumWidth = 50
        Me.codeKey.Name = "codeKey"
        Me.codeKey.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn1.HeaderText = "№"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.ToolTipText = "номер ключа в приборе"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DeviceType
        '
        Me.DeviceType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DeviceType.DefaultCellStyle = DataGridViewCellStyle5
        Me.DeviceType.FillWeight = 60.0!
        Me.DeviceType.Frozen = True
        Me.DeviceType.HeaderText = "Номер ключа в приборе"
        Me.DeviceType.MinimumWidth = 80
        Me.DeviceType.Name = "DeviceType"
        Me.DeviceType.ReadOnly = True
        Me.DeviceType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DeviceType.ToolTipText = "номер ключа в приборе"
        '
        'NameDevice
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NameDevice.DefaultCellStyle = DataGridViewCellStyle6
        Me.NameDevice.HeaderText = "Собственник"
        Me.NameDevice.MaxInputLength = 20
        Me.NameDevice.MinimumWidth = 150
        Me.NameDevice.Name = "NameDevice"
        Me.NameDevice.ReadOnly = True
        Me.NameDevice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameDevice.ToolTipText = "Владелец ключа"
        '
        'comment
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.comment.DefaultCellStyle = DataGridViewCellStyle10
        Me.comment.HeaderText = "Тип ключа"
        Me.comment.MinimumWidth = 100
        Me.comment.Name = "comment"
        Me.comment.ReadOnly = True
        Me.comment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.comment.ToolTipText = "Тип ключа: ключ управления или доступа"
        Me.comment.Visible = False
        '
        'okEditKeyAndExit
        '
        Me.okEditKeyAndExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.okEditKeyAndExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.okEditKeyAndExit.Location = New System.Drawing.Point(372, 344)
        Me.okEditKeyAndExit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.okEditKeyAndExit.Name = "okEditKeyAndExit"
        Me.okEditKeyAndExit.Size = New System.Drawing.Size(175, 42)
        Me.okEditKeyAndExit.TabIndex = 183
        Me.okEditKeyAndExit.Text = "Применить и закрыть"
        Me.okEditKeyAndExit.UseVisualStyleBackColor = True
        '
        'idKeyCodePortal
        '
        Me.idKeyCodePortal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idKeyCodePortal.Location = New System.Drawing.Point(425, 315)
        Me.idKeyCodePortal.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.idKeyCodePortal.Name = "idKeyCodePortal"
        Me.idKeyCodePortal.ReadOnly = True
        Me.idKeyCodePortal.Size = New System.Drawing.Size(120, 24)
        Me.idKeyCodePortal.TabIndex = 181
        Me.idKeyCodePortal.Visible = False
        '
        'lbIdKeyCodePortal
        '
        Me.lbIdKeyCodePortal.AutoSize = True
        Me.lbIdKeyCodePortal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbIdKeyCodePortal.Location = New System.Drawing.Point(394, 292)
        Me.lbIdKeyCodePortal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbIdKeyCodePortal.Name = "lbIdKeyCodePortal"
        Me.lbIdKeyCodePortal.Size = New System.Drawing.Size(155, 18)
        Me.lbIdKeyCodePortal.TabIndex = 182
        Me.lbIdKeyCodePortal.Text = "Текущий код-портал:"
        Me.lbIdKeyCodePortal.Visible = False
        '
        'cancelEditKey
        '
        Me.cancelEditKey.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cancelEditKey.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelEditKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cancelEditKey.Location = New System.Drawing.Point(11, 344)
        Me.cancelEditKey.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cancelEditKey.Name = "cancelEditKey"
        Me.cancelEditKey.Size = New System.Drawing.Size(106, 42)
        Me.cancelEditKey.TabIndex = 178
        Me.cancelEditKey.Text = "Отменить"
        Me.cancelEditKey.UseVisualStyleBackColor = True
        Me.cancelEditKey.Visible = False
        '
        'cancelEditKeyAndExit
        '
        Me.cancelEditKeyAndExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cancelEditKeyAndExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelEditKeyAndExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cancelEditKeyAndExit.Location = New System.Drawing.Point(131, 344)
        Me.cancelEditKeyAndExit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cancelEditKeyAndExit.Name = "cancelEditKeyAndExit"
        Me.cancelEditKeyAndExit.Size = New System.Drawing.Size(168, 42)
        Me.cancelEditKeyAndExit.TabIndex = 184
        Me.cancelEditKeyAndExit.Text = "Отменить и закрыть"
        Me.cancelEditKeyAndExit.UseVisualStyleBackColor = True
        '
        'KeyEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 398)
        Me.Controls.Add(Me.cancelEditKeyAndExit)
        Me.Controls.Add(Me.okEditKeyAndExit)
        Me.Controls.Add(Me.idKeyCodePortal)
        Me.Controls.Add(Me.lbIdKeyCodePortal)
        Me.Controls.Add(Me.cancelEditKey)
        Me.Controls.Add(Me.keysZone)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KeyEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Редактирование ключа"
        CType(Me.keysZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents valueKeyPortal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valueKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents keysZone As System.Windows.Forms.DataGridView
    Friend WithEvents codeKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeviceType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDevice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents okEditKeyAndExit As System.Windows.Forms.Button
    Friend WithEvents idKeyCodePortal As System.Windows.Forms.TextBox
    Friend WithEvents lbIdKeyCodePortal As System.Windows.Forms.Label
    Friend WithEvents cancelEditKey As System.Windows.Forms.Button
    Friend WithEvents cancelEditKeyAndExit As System.Windows.Forms.Button

End Class
