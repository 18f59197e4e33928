Partial Class Main_Form
    Inherits System.Windows.Forms.Form


    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Me.Button701 = New System.Windows.Forms.Button
        Me.Button702 = New System.Windows.Forms.Button
        Me.Button703 = New System.Windows.Forms.Button
        Me.Button704 = New System.Windows.Forms.Button
        Me.Button705 = New System.Windows.Forms.Button
        Me.Button706 = New System.Windows.Forms.Button
        Me.Button707 = New System.Windows.Forms.Button
        Me.Button708 = New System.Windows.Forms.Button
        Me.Button709 = New System.Windows.Forms.Button
        Me.Button710 = New System.Windows.Forms.Button
        Me.Button711 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Button712 = New System.Windows.Forms.Button
        Me.Button713 = New System.Windows.Forms.Button
        Me.Button714 = New System.Windows.Forms.Button
        Me.Button715 = New System.Windows.Forms.Button
        Me.Button716 = New System.Windows.Forms.Button
        Me.Button717 = New System.Windows.Forms.Button
        Me.Button718 = New System.Windows.Forms.Button
        Me.Button719 = New System.Windows.Forms.Button
        Me.Button720 = New System.Windows.Forms.Button
        Me.Button721 = New System.Windows.Forms.Button
        Me.Button722 = New System.Windows.Forms.Button
        Me.Button723 = New System.Windows.Forms.Button
        Me.Button724 = New System.Windows.Forms.Button
        Me.Button725 = New System.Windows.Forms.Button
        Me.Button726 = New System.Windows.Forms.Button
        Me.Button727 = New System.Windows.Forms.Button
        Me.Button728 = New System.Windows.Forms.Button
        Me.Button729 = New System.Windows.Forms.Button
        Me.Button730 = New System.Windows.Forms.Button
        Me.Button731 = New System.Windows.Forms.Button
        Me.Button732 = New System.Windows.Forms.Button
        Me.Button733 = New System.Windows.Forms.Button
        Me.Button734 = New System.Windows.Forms.Button
        Me.Button735 = New System.Windows.Forms.Button
        Me.Button736 = New System.Windows.Forms.Button
        Me.Button737 = New System.Windows.Forms.Button
        Me.Button738 = New System.Windows.Forms.Button
        Me.Button739 = New System.Windows.Forms.Button
        Me.Button740 = New System.Windows.Forms.Button
        Me.Button741 = New System.Windows.Forms.Button
        Me.Button742 = New System.Windows.Forms.Button
        Me.Button743 = New System.Windows.Forms.Button
        Me.Button744 = New System.Windows.Forms.Button
        Me.Button745 = New System.Windows.Forms.Button
        Me.Button746 = New System.Windows.Forms.Button
        Me.Button747 = New System.Windows.Forms.Button
        Me.Button748 = New System.Windows.Forms.Button
        Me.Button749 = New System.Windows.Forms.Button
        Me.Button750 = New System.Windows.Forms.Button
        Me.Button751 = New System.Windows.Forms.Button
        Me.Button752 = New System.Windows.Forms.Button
        Me.Button753 = New System.Windows.Forms.Button
        Me.Button754 = New System.Windows.Forms.Button
        Me.Button755 = New System.Windows.Forms.Button
        Me.Button756 = New System.Windows.Forms.Button
        Me.Button757 = New System.Windows.Forms.Button
        Me.Button758 = New System.Windows.Forms.Button
        Me.Button759 = New System.Windows.Forms.Button
        Me.Button760 = New System.Windows.Forms.Button
        Me.Button761 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button762 = New System.Windows.Forms.Button
        Me.Button763 = New System.Windows.Forms.Button
        Me.Button764 = New System.Windows.Forms.Button
        Me.Button765 = New System.Windows.Forms.Button
        Me.Button766 = New System.Windows.Forms.Button
        Me.Button767 = New System.Windows.Forms.Button
        Me.Button768 = New System.Windows.Forms.Button
        Me.Button769 = New System.Windows.Forms.Button
        Me.Button770 = New System.Windows.Forms.Button
        Me.Button771 = New System.Windows.Forms.Button
        Me.Button772 = New System.Windows.Forms.Button
        Me.Button773 = New System.Windows.Forms.Button
        Me.Button774 = New System.Windows.Forms.Button
        Me.Button775 = New System.Windows.Forms.Button
        Me.Button776 = New System.Windows.Forms.Button
        Me.Button777 = New System.Windows.Forms.Button
        Me.Button778 = New System.Windows.Forms.Button
        Me.Button779 = New System.Windows.Forms.Button
        Me.Button780 = New System.Windows.Forms.Button
        Me.Button781 = New System.Windows.Forms.Button
        Me.Button782 = New System.Windows.Forms.Button
        Me.Button783 = New System.Windows.Forms.Button
        Me.Button784 = New System.Windows.Forms.Button
        Me.Button785 = New System.Windows.Forms.Button
        Me.Button786 = New System.Windows.Forms.Button
        Me.Button787 = New System.Windows.Forms.Button
        Me.Button788 = New System.Windows.Forms.Button
        Me.Button789 = New System.Windows.Forms.Button
        Me.Button790 = New System.Windows.Forms.Button
        Me.Button791 = New System.Windows.Forms.Button
        Me.Button792 = New System.Windows.Forms.Button
        Me.Button793 = New System.Windows.Forms.Button
        Me.Button794 = New System.Windows.Forms.Button
        Me.Button795 = New System.Windows.Forms.Button
        Me.Button796 = New System.Windows.Forms.Button
        Me.Button797 = New System.Windows.Forms.Button
        Me.Button798 = New System.Windows.Forms.Button
        Me.Button799 = New System.Windows.Forms.Button
        Me.Button800 = New System.Windows.Forms.Button
        Me.Button801 = New System.Windows.Forms.Button
        Me.Button802 = New System.Windows.Forms.Button
        Me.Button803 = New System.Windows.Forms.Button
        Me.Button804 = New System.Windows.Forms.Button
        Me.Button805 = New System.Windows.Forms.Button
        Me.Button806 = New System.Windows.Forms.Button
        Me.Button807 = New System.Windows.Forms.Button
        Me.Button808 = New System.Windows.Forms.Button
        Me.Button809 = New System.Windows.Forms.Button
        Me.Button810 = New System.Windows.Forms.Button
        Me.Button811 = New System.Windows.Forms.Button
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Button812 = New System.Windows.Forms.Button
        Me.Button813 = New System.Windows.Forms.Button
        Me.Button814 = New System.Windows.Forms.Button
        Me.Button815 = New System.Windows.Forms.Button
        Me.Button816 = New System.Windows.Forms.Button
        Me.Button817 = New System.Windows.Forms.Button
        Me.Button818 = New System.Windows.Forms.Button
        Me.Button819 = New System.Windows.Forms.Button
        Me.Button820 = New System.Windows.Forms.Button
        Me.Button821 = New System.Windows.Forms.Button
        Me.Button822 = New System.Windows.Forms.Button
        Me.Button823 = New System.Windows.Forms.Button
        Me.Button824 = New System.Windows.Forms.Button
        Me.Button825 = New System.Windows.Forms.Button
        Me.Button826 = New System.Windows.Forms.Button
        Me.Button827 = New System.Windows.Forms.Button
        Me.Button828 = New System.Windows.Forms.Button
        Me.Button829 = New System.Windows.Forms.Button
        Me.Button830 = New System.Windows.Forms.Button
        Me.Button831 = New System.Windows.Forms.Button
        Me.Button832 = New System.Windows.Forms.Button
        Me.Button833 = New System.Windows.Forms.Button
        Me.Button834 = New System.Windows.Forms.Button
        Me.Button835 = New System.Windows.Forms.Button
        Me.Button836 = New System.Windows.Forms.Button
        Me.Button837 = New System.Windows.Forms.Button
        Me.Button838 = New System.Windows.Forms.Button
        Me.Button839 = New System.Windows.Forms.Button
        Me.Button840 = New System.Windows.Forms.Button
        Me.Button841 = New System.Windows.Forms.Button
        Me.Button842 = New System.Windows.Forms.Button
        Me.Button843 = New System.Windows.Forms.Button
        Me.Button844 = New System.Windows.Forms.Button
        Me.Button845 = New System.Windows.Forms.Button
        Me.Button846 = New System.Windows.Forms.Button
        Me.Button847 = New System.Windows.Forms.Button
        Me.Button848 = New System.Windows.Forms.Button
        Me.Button849 = New System.Windows.Forms.Button
        Me.Button850 = New System.Windows.Forms.Button
        Me.Button851 = New System.Windows.Forms.Button
        Me.Button852 = New System.Windows.Forms.Button
        Me.Button853 = New System.Windows.Forms.Button
        Me.Button854 = New System.Windows.Forms.Button
        Me.Button855 = New System.Windows.Forms.Button
        Me.Button856 = New System.Windows.Forms.Button
        Me.Button857 = New System.Windows.Forms.Button
        Me.Button858 = New System.Windows.Forms.Button
        Me.Button859 = New System.Windows.Forms.Button
        Me.Button860 = New System.Windows.Forms.Button
        Me.Button861 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Timer_IsLinkDevice = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStripMy.SuspendLayout()
        Me.tlstrMenuTop.SuspendLayout()
        Me.tabHelp.SuspendLayout()
        Me.tabCtrlJrnEvnt.SuspendLayout()
        Me.tabKey.SuspendLayout()
        Me.AddPanelForKeys2.SuspendLayout()
        Me.ContextMenuStripForChnIndKeyMy.SuspendLayout()
        Me.AddPanelForKeys3.SuspendLayout()
        Me.AddPanelForKeys1.SuspendLayout()
        Me.MainPanelForKeys.SuspendLayout()
        Me.ContextMenuStripForKeys.SuspendLayout()
        Me.tabLinkPOO_Device.SuspendLayout()
        Me.tabReadWriteConf.SuspendLayout()
        Me.panelForNLineCryptWait.SuspendLayout()
        Me.panelWait.SuspendLayout()
        Me.panelSelNLine.SuspendLayout()
        Me.tabCtrlConf.SuspendLayout()
        Me.panelZones.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.AddPanel2.SuspendLayout()
        Me.ContextMenuStripChanelIndic.SuspendLayout()
        Me.AddPanel3.SuspendLayout()
        Me.AddPanel1.SuspendLayout()
        Me.ContextMenuStripForDevice.SuspendLayout()
        Me.mainAddPanel.SuspendLayout()
        Me.tabCtrl_.SuspendLayout()
        Me.tabGroupsAlerts.SuspendLayout()
        Me.tabRele.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.npdDelayOperationCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbWorkCC.SuspendLayout()
        CType(Me.npdOperatingTimeCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AddPanelForCC2.SuspendLayout()
        Me.ContextMenuStripForChsComms.SuspendLayout()
        Me.AddPanelForCC3.SuspendLayout()
        Me.AddPanelForCC1.SuspendLayout()
        Me.MainPanelForCC.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStripMy
        '
        Me.StatusStripMy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusBarMy_1})
        Me.StatusStripMy.Location = New System.Drawing.Point(0, 683)
        Me.StatusStripMy.Name = "StatusStripMy"
        Me.StatusStripMy.Padding = New System.Windows.Forms.Padding(2, 0, 21, 0)
        Me.StatusStripMy.Size = New System.Drawing.Size(1269, 22)
        Me.StatusStripMy.TabIndex = 120
        Me.StatusStripMy.Text = "StatusStrip1"
        '
        'statusBarMy_1
        '
        Me.statusBarMy_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.statusBarMy_1.Name = "statusBarMy_1"
        Me.statusBarMy_1.Size = New System.Drawing.Size(361, 17)
        Me.statusBarMy_1.Text = "Внимание! Здесь будут подсказки по ходу работы программы."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tlstrMenuTop
        '
        Me.tlstrMenuTop.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlstrMenuTop.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.exitPRO, Me.ToolStripTextBox1, Me.tsBtnReadConf, Me.tsBtnWriteConf, Me.ToolStripTextBox3, Me.ToolStripTextBox5, Me.ToolStripTextBox6, Me.ToolStripTextBox7, Me.ToolStripTextBox8, Me.ToolStripTextBox9, Me.ToolStripTextBox10, Me.ToolStripTextBox11, Me.ToolStripTextBox4, Me.ToolStripTextBox13, Me.ToolStripTextBox14, Me.ToolStripTextBox15, Me.ToolStripTextBox12, Me.ToolStripTextBox16, Me.ToolStripTextBox17, Me.ToolStripTextBox18, Me.ToolStripTextBox19, Me.ToolStripTextBox20, Me.ToolStripTextBox25, Me.ToolStripTextBox24, Me.ToolStripTextBox23, Me.ToolStripTextBox22, Me.ToolStripTextBox21, Me.ToolStripTextBox2, Me.setWindConf, Me.AboutPRO})
        Me.tlstrMenuTop.Location = New System.Drawing.Point(0, 0)
        Me.tlstrMenuTop.Name = "tlstrMenuTop"
        Me.tlstrMenuTop.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.tlstrMenuTop.Size = New System.Drawing.Size(1269, 43)
        Me.tlstrMenuTop.TabIndex = 118
        Me.tlstrMenuTop.Text = "ToolStrip1"
        '
        'exitPRO
        '
        Me.exitPRO.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.exitPRO.Image = CType(resources.GetObject("exitPRO.Image"), System.Drawing.Image)
        Me.exitPRO.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.exitPRO.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.exitPRO.Name = "exitPRO"
        Me.exitPRO.Size = New System.Drawing.Size(36, 40)
        Me.exitPRO.Text = "ToolStripButton1"
        Me.exitPRO.ToolTipText = "Выход"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Enabled = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(40, 43)
        '
        'tsBtnReadConf
        '
        Me.tsBtnReadConf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsBtnReadConf.Image = CType(resources.GetObject("tsBtnReadConf.Image"), System.Drawing.Image)
        Me.tsBtnReadConf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsBtnReadConf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnReadConf.Name = "tsBtnReadConf"
        Me.tsBtnReadConf.Size = New System.Drawing.Size(36, 40)
        Me.tsBtnReadConf.Text = "Чтение конфигурации"
        '
        'tsBtnWriteConf
        '
        Me.tsBtnWriteConf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsBtnWriteConf.Enabled = False
        Me.tsBtnWriteConf.Image = CType(resources.GetObject("tsBtnWriteConf.Image"), System.Drawing.Image)
        Me.tsBtnWriteConf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsBtnWriteConf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnWriteConf.Name = "tsBtnWriteConf"
        Me.tsBtnWriteConf.Size = New System.Drawing.Size(36, 40)
        Me.tsBtnWriteConf.Text = "Запись конфигурации"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox3.Enabled = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox5.Enabled = False
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox6.Enabled = False
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox7.Enabled = False
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox8.Enabled = False
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox9.Enabled = False
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox10
        '
        Me.ToolStripTextBox10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox10.Enabled = False
        Me.ToolStripTextBox10.Name = "ToolStripTextBox10"
        Me.ToolStripTextBox10.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox11
        '
        Me.ToolStripTextBox11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox11.Enabled = False
        Me.ToolStripTextBox11.Name = "ToolStripTextBox11"
        Me.ToolStripTextBox11.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox4.Enabled = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox13
        '
        Me.ToolStripTextBox13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox13.Enabled = False
        Me.ToolStripTextBox13.Name = "ToolStripTextBox13"
        Me.ToolStripTextBox13.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox14
        '
        Me.ToolStripTextBox14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox14.Enabled = False
        Me.ToolStripTextBox14.Name = "ToolStripTextBox14"
        Me.ToolStripTextBox14.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox15
        '
        Me.ToolStripTextBox15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox15.Enabled = False
        Me.ToolStripTextBox15.Name = "ToolStripTextBox15"
        Me.ToolStripTextBox15.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox12
        '
        Me.ToolStripTextBox12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox12.Enabled = False
        Me.ToolStripTextBox12.Name = "ToolStripTextBox12"
        Me.ToolStripTextBox12.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox16
        '
        Me.ToolStripTextBox16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox16.Enabled = False
        Me.ToolStripTextBox16.Name = "ToolStripTextBox16"
        Me.ToolStripTextBox16.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox17
        '
        Me.ToolStripTextBox17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox17.Enabled = False
        Me.ToolStripTextBox17.Name = "ToolStripTextBox17"
        Me.ToolStripTextBox17.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox18
        '
        Me.ToolStripTextBox18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox18.Enabled = False
        Me.ToolStripTextBox18.Name = "ToolStripTextBox18"
        Me.ToolStripTextBox18.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox19
        '
        Me.ToolStripTextBox19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox19.Enabled = False
        Me.ToolStripTextBox19.Name = "ToolStripTextBox19"
        Me.ToolStripTextBox19.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox20
        '
        Me.ToolStripTextBox20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox20.Enabled = False
        Me.ToolStripTextBox20.Name = "ToolStripTextBox20"
        Me.ToolStripTextBox20.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox25
        '
        Me.ToolStripTextBox25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox25.Enabled = False
        Me.ToolStripTextBox25.Name = "ToolStripTextBox25"
        Me.ToolStripTextBox25.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox24
        '
        Me.ToolStripTextBox24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox24.Enabled = False
        Me.ToolStripTextBox24.Name = "ToolStripTextBox24"
        Me.ToolStripTextBox24.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox23
        '
        Me.ToolStripTextBox23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox23.Enabled = False
        Me.ToolStripTextBox23.Name = "ToolStripTextBox23"
        Me.ToolStripTextBox23.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox22
        '
        Me.ToolStripTextBox22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox22.Enabled = False
        Me.ToolStripTextBox22.Name = "ToolStripTextBox22"
        Me.ToolStripTextBox22.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox21
        '
        Me.ToolStripTextBox21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox21.Enabled = False
        Me.ToolStripTextBox21.Name = "ToolStripTextBox21"
        Me.ToolStripTextBox21.Size = New System.Drawing.Size(40, 43)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox2.Enabled = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(40, 43)
        '
        'setWindConf
        '
        Me.setWindConf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.setWindConf.Image = CType(resources.GetObject("setWindConf.Image"), System.Drawing.Image)
        Me.setWindConf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.setWindConf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.setWindConf.Name = "setWindConf"
        Me.setWindConf.Size = New System.Drawing.Size(40, 40)
        Me.setWindConf.Text = "setWindConf"
        '
        'AboutPRO
        '
        Me.AboutPRO.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AboutPRO.Image = CType(resources.GetObject("AboutPRO.Image"), System.Drawing.Image)
        Me.AboutPRO.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutPRO.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AboutPRO.Name = "AboutPRO"
        Me.AboutPRO.Size = New System.Drawing.Size(36, 40)
        Me.AboutPRO.Text = "ToolStripButton4"
        Me.AboutPRO.ToolTipText = "О программе"
        '
        'showLinkDevZoneWithChInd
        '
        Me.showLinkDevZoneWithChInd.Enabled = False
        Me.showLinkDevZoneWithChInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.showLinkDevZoneWithChInd.ForeColor = System.Drawing.Color.Black
        Me.showLinkDevZoneWithChInd.Image = CType(resources.GetObject("showLinkDevZoneWithChInd.Image"), System.Drawing.Image)
        Me.showLinkDevZoneWithChInd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.showLinkDevZoneWithChInd.Location = New System.Drawing.Point(962, 334)
        Me.showLinkDevZoneWithChInd.Name = "showLinkDevZoneWithChInd"
        Me.showLinkDevZoneWithChInd.Size = New System.Drawing.Size(145, 43)
        Me.showLinkDevZoneWithChInd.TabIndex = 180
        Me.showLinkDevZoneWithChInd.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTipMy.SetToolTip(Me.showLinkDevZoneWithChInd, "Связь зоны прибора с каналом индикации")
        Me.showLinkDevZoneWithChInd.UseVisualStyleBackColor = True
        '
        'showLinkChIndWithDevZone
        '
        Me.showLinkChIndWithDevZone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.showLinkChIndWithDevZone.Enabled = False
        Me.showLinkChIndWithDevZone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.showLinkChIndWithDevZone.ForeColor = System.Drawing.Color.Black
        Me.showLinkChIndWithDevZone.Image = CType(resources.GetObject("showLinkChIndWithDevZone.Image"), System.Drawing.Image)
        Me.showLinkChIndWithDevZone.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.showLinkChIndWithDevZone.Location = New System.Drawing.Point(958, 1)
        Me.showLinkChIndWithDevZone.Name = "showLinkChIndWithDevZone"
        Me.showLinkChIndWithDevZone.Size = New System.Drawing.Size(149, 43)
        Me.showLinkChIndWithDevZone.TabIndex = 179
        Me.showLinkChIndWithDevZone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipMy.SetToolTip(Me.showLinkChIndWithDevZone, "Связь канала индикации с зоной прибора")
        Me.showLinkChIndWithDevZone.UseVisualStyleBackColor = False
        '
        'tabHelp
        '
        Me.tabHelp.BackColor = System.Drawing.Color.YellowGreen
        Me.tabHelp.Controls.Add(Me.help)
        Me.tabHelp.Location = New System.Drawing.Point(4, 27)
        Me.tabHelp.Name = "tabHelp"
        Me.tabHelp.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHelp.Size = New System.Drawing.Size(1258, 592)
        Me.tabHelp.TabIndex = 6
        Me.tabHelp.Text = "Помощь"
        Me.tabHelp.UseVisualStyleBackColor = True
        '
        'help
        '
        Me.help.BackColor = System.Drawing.SystemColors.Window
        Me.help.Location = New System.Drawing.Point(0, 0)
        Me.help.Name = "help"
        Me.help.ReadOnly = True
        Me.help.Size = New System.Drawing.Size(1258, 587)
        Me.help.TabIndex = 0
        Me.help.Text = resources.GetString("help.Text")
        '
        'tabCtrlJrnEvnt
        '
        Me.tabCtrlJrnEvnt.BackColor = System.Drawing.Color.Transparent
        Me.tabCtrlJrnEvnt.Controls.Add(Me.btnSaveJrnEvnt)
        Me.tabCtrlJrnEvnt.Controls.Add(Me.btnRefreshJrnEvnt)
        Me.tabCtrlJrnEvnt.Controls.Add(Me.rtbJrnEvnt)
        Me.tabCtrlJrnEvnt.Location = New System.Drawing.Point(4, 27)
        Me.tabCtrlJrnEvnt.Name = "tabCtrlJrnEvnt"
        Me.tabCtrlJrnEvnt.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCtrlJrnEvnt.Size = New System.Drawing.Size(1258, 592)
        Me.tabCtrlJrnEvnt.TabIndex = 2
        Me.tabCtrlJrnEvnt.Text = "Журнал событий"
        Me.tabCtrlJrnEvnt.UseVisualStyleBackColor = True
        '
        'btnSaveJrnEvnt
        '
        Me.btnSaveJrnEvnt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveJrnEvnt.Enabled = False
        Me.btnSaveJrnEvnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveJrnEvnt.Location = New System.Drawing.Point(1099, 123)
        Me.btnSaveJrnEvnt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSaveJrnEvnt.Name = "btnSaveJrnEvnt"
        Me.btnSaveJrnEvnt.Size = New System.Drawing.Size(155, 44)
        Me.btnSaveJrnEvnt.TabIndex = 15
        Me.btnSaveJrnEvnt.Text = "Записать в файл"
        Me.btnSaveJrnEvnt.UseVisualStyleBackColor = True
        '
        'btnRefreshJrnEvnt
        '
        Me.btnRefreshJrnEvnt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshJrnEvnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRefreshJrnEvnt.Location = New System.Drawing.Point(1099, 32)
        Me.btnRefreshJrnEvnt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRefreshJrnEvnt.Name = "btnRefreshJrnEvnt"
        Me.btnRefreshJrnEvnt.Size = New System.Drawing.Size(155, 44)
        Me.btnRefreshJrnEvnt.TabIndex = 14
        Me.btnRefreshJrnEvnt.Text = "Обновить"
        Me.btnRefreshJrnEvnt.UseVisualStyleBackColor = True
        '
        'rtbJrnEvnt
        '
        Me.rtbJrnEvnt.BackColor = System.Drawing.SystemColors.Window
        Me.rtbJrnEvnt.Location = New System.Drawing.Point(0, 3)
        Me.rtbJrnEvnt.Name = "rtbJrnEvnt"
        Me.rtbJrnEvnt.ReadOnly = True
        Me.rtbJrnEvnt.Size = New System.Drawing.Size(1092, 584)
        Me.rtbJrnEvnt.TabIndex = 0
        Me.rtbJrnEvnt.Text = ""
        '
        'tabKey
        '
        Me.tabKey.BackColor = System.Drawing.Color.Transparent
        Me.tabKey.Controls.Add(Me.btnDelAllKeys)
        Me.tabKey.Controls.Add(Me.TextBox1)
        Me.tabKey.Controls.Add(Me.Button256)
        Me.tabKey.Controls.Add(Me.btnAddKeys)
        Me.tabKey.Controls.Add(Me.Button253)
        Me.tabKey.Controls.Add(Me.listKeyOfChnInd)
        Me.tabKey.Controls.Add(Me.Button250)
        Me.tabKey.Controls.Add(Me.Label5)
        Me.tabKey.Controls.Add(Me.Label2)
        Me.tabKey.Controls.Add(Me.btnLinkKeyGraf)
        Me.tabKey.Controls.Add(Me.btnUnlinkKeyGraf)
        Me.tabKey.Controls.Add(Me.AddPanelForKeys2)
        Me.tabKey.Controls.Add(Me.btnDelKey)
        Me.tabKey.Controls.Add(Me.AddPanelForKeys3)
        Me.tabKey.Controls.Add(Me.btnCodePortal)
        Me.tabKey.Controls.Add(Me.AddPanelForKeys1)
        Me.tabKey.Controls.Add(Me.MainPanelForKeys)
        Me.tabKey.Controls.Add(Me.Label3)
        Me.tabKey.Controls.Add(Me.lbKey)
        Me.tabKey.Controls.Add(Me.listKey)
        Me.tabKey.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tabKey.Location = New System.Drawing.Point(4, 27)
        Me.tabKey.Name = "tabKey"
        Me.tabKey.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKey.Size = New System.Drawing.Size(1258, 592)
        Me.tabKey.TabIndex = 7
        Me.tabKey.Text = "     Ключи     "
        Me.tabKey.UseVisualStyleBackColor = True
        '
        'btnDelAllKeys
        '
        Me.btnDelAllKeys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDelAllKeys.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDelAllKeys.Location = New System.Drawing.Point(587, 528)
        Me.btnDelAllKeys.Name = "btnDelAllKeys"
        Me.btnDelAllKeys.Size = New System.Drawing.Size(155, 44)
        Me.btnDelAllKeys.TabIndex = 198
        Me.btnDelAllKeys.Text = "Удалить все ключи"
        Me.btnDelAllKeys.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(587, 344)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 25)
        Me.TextBox1.TabIndex = 197
        Me.TextBox1.Visible = False
        '
        'Button256
        '
        Me.Button256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button256.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button256.Location = New System.Drawing.Point(587, 464)
        Me.Button256.Name = "Button256"
        Me.Button256.Size = New System.Drawing.Size(155, 44)
        Me.Button256.TabIndex = 196
        Me.Button256.Text = "Отменить"
        Me.Button256.UseVisualStyleBackColor = True
        Me.Button256.Visible = False
        '
        'btnAddKeys
        '
        Me.btnAddKeys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAddKeys.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnAddKeys.Location = New System.Drawing.Point(587, 401)
        Me.btnAddKeys.Name = "btnAddKeys"
        Me.btnAddKeys.Size = New System.Drawing.Size(155, 44)
        Me.btnAddKeys.TabIndex = 195
        Me.btnAddKeys.Text = "Добавить ключ"
        Me.btnAddKeys.UseVisualStyleBackColor = True
        '
        'Button253
        '
        Me.Button253.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button253.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button253.Location = New System.Drawing.Point(421, 337)
        Me.Button253.Name = "Button253"
        Me.Button253.Size = New System.Drawing.Size(155, 44)
        Me.Button253.TabIndex = 193
        Me.Button253.Text = "Ввести ключ"
        Me.Button253.UseVisualStyleBackColor = True
        Me.Button253.Visible = False
        '
        'listKeyOfChnInd
        '
        Me.listKeyOfChnInd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listKeyOfChnInd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.listKeyOfChnInd.FormattingEnabled = True
        Me.listKeyOfChnInd.HorizontalScrollbar = True
        Me.listKeyOfChnInd.ItemHeight = 17
        Me.listKeyOfChnInd.Location = New System.Drawing.Point(881, 364)
        Me.listKeyOfChnInd.Name = "listKeyOfChnInd"
        Me.listKeyOfChnInd.Size = New System.Drawing.Size(223, 140)
        Me.listKeyOfChnInd.TabIndex = 113
        '
        'Button250
        '
        Me.Button250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button250.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button250.Location = New System.Drawing.Point(742, 435)
        Me.Button250.Name = "Button250"
        Me.Button250.Size = New System.Drawing.Size(116, 44)
        Me.Button250.TabIndex = 192
        Me.Button250.Text = "Считать ключ"
        Me.Button250.UseVisualStyleBackColor = True
        Me.Button250.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(876, 340)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(233, 16)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Ключи выбранного канала индикации"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 598)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 17)
        Me.Label2.TabIndex = 171
        Me.Label2.Visible = False
        '
        'btnLinkKeyGraf
        '
        Me.btnLinkKeyGraf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnLinkKeyGraf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLinkKeyGraf.Location = New System.Drawing.Point(742, 481)
        Me.btnLinkKeyGraf.Name = "btnLinkKeyGraf"
        Me.btnLinkKeyGraf.Size = New System.Drawing.Size(115, 44)
        Me.btnLinkKeyGraf.TabIndex = 191
        Me.btnLinkKeyGraf.Text = "Привязать"
        Me.btnLinkKeyGraf.UseVisualStyleBackColor = True
        Me.btnLinkKeyGraf.Visible = False
        '
        'btnUnlinkKeyGraf
        '
        Me.btnUnlinkKeyGraf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUnlinkKeyGraf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnUnlinkKeyGraf.Location = New System.Drawing.Point(742, 529)
        Me.btnUnlinkKeyGraf.Name = "btnUnlinkKeyGraf"
        Me.btnUnlinkKeyGraf.Size = New System.Drawing.Size(115, 44)
        Me.btnUnlinkKeyGraf.TabIndex = 190
        Me.btnUnlinkKeyGraf.Text = "Отвязать"
        Me.btnUnlinkKeyGraf.UseVisualStyleBackColor = True
        Me.btnUnlinkKeyGraf.Visible = False
        '
        'AddPanelForKeys2
        '
        Me.AddPanelForKeys2.BackColor = System.Drawing.SystemColors.Window
        Me.AddPanelForKeys2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanelForKeys2.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.AddPanelForKeys2.Controls.Add(Me.CI_150)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_149)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_148)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_147)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_146)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_145)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_144)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_143)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_142)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_141)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_140)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_139)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_138)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_137)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_136)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_135)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_134)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_133)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_132)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_131)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_130)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_129)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_128)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_127)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_126)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_125)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_124)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_123)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_122)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_121)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_120)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_119)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_118)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_117)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_116)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_115)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_114)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_113)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_112)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_111)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_110)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_109)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_108)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_107)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_106)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_105)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_104)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_103)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_102)
        Me.AddPanelForKeys2.Controls.Add(Me.CI_101)
        Me.AddPanelForKeys2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AddPanelForKeys2.Location = New System.Drawing.Point(555, 31)
        Me.AddPanelForKeys2.Name = "AddPanelForKeys2"
        Me.AddPanelForKeys2.Size = New System.Drawing.Size(273, 284)
        Me.AddPanelForKeys2.TabIndex = 169
        '
        'ContextMenuStripForChnIndKeyMy
        '
        Me.ContextMenuStripForChnIndKeyMy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fixChanIndWithKeys, Me.undockChanIndWithKeys, Me.showAllKeysChnInd, Me.delAllKeysChnInd})
        Me.ContextMenuStripForChnIndKeyMy.Name = "ContextMenuStripForRichEditMy"
        Me.ContextMenuStripForChnIndKeyMy.Size = New System.Drawing.Size(288, 92)
        '
        'fixChanIndWithKeys
        '
        Me.fixChanIndWithKeys.Name = "fixChanIndWithKeys"
        Me.fixChanIndWithKeys.Size = New System.Drawing.Size(287, 22)
        Me.fixChanIndWithKeys.Text = "Привязать"
        '
        'undockChanIndWithKeys
        '
        Me.undockChanIndWithKeys.Name = "undockChanIndWithKeys"
        Me.undockChanIndWithKeys.Size = New System.Drawing.Size(287, 22)
        Me.undockChanIndWithKeys.Text = "Отвязать"
        '
        'showAllKeysChnInd
        '
        Me.showAllKeysChnInd.Name = "showAllKeysChnInd"
        Me.showAllKeysChnInd.Size = New System.Drawing.Size(287, 22)
        Me.showAllKeysChnInd.Text = "Все ключи канала индикации"
        Me.showAllKeysChnInd.Visible = False
        '
        'delAllKeysChnInd
        '
        Me.delAllKeysChnInd.Name = "delAllKeysChnInd"
        Me.delAllKeysChnInd.Size = New System.Drawing.Size(287, 22)
        Me.delAllKeysChnInd.Text = "Отвязать все ключи канала индикации"
        '
        'CI_150
        '
        Me.CI_150.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_150.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_150.Location = New System.Drawing.Point(226, 251)
        Me.CI_150.Name = "CI_150"
        Me.CI_150.Size = New System.Drawing.Size(42, 26)
        Me.CI_150.TabIndex = 197
        Me.CI_150.Text = "150"
        Me.CI_150.UseVisualStyleBackColor = True
        '
        'CI_149
        '
        Me.CI_149.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_149.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_149.Location = New System.Drawing.Point(226, 224)
        Me.CI_149.Name = "CI_149"
        Me.CI_149.Size = New System.Drawing.Size(42, 26)
        Me.CI_149.TabIndex = 196
        Me.CI_149.Text = "149"
        Me.CI_149.UseVisualStyleBackColor = True
        '
        'CI_148
        '
        Me.CI_148.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_148.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_148.Location = New System.Drawing.Point(226, 197)
        Me.CI_148.Name = "CI_148"
        Me.CI_148.Size = New System.Drawing.Size(42, 26)
        Me.CI_148.TabIndex = 195
        Me.CI_148.Text = "148"
        Me.CI_148.UseVisualStyleBackColor = True
        '
        'CI_147
        '
        Me.CI_147.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_147.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_147.Location = New System.Drawing.Point(226, 169)
        Me.CI_147.Name = "CI_147"
        Me.CI_147.Size = New System.Drawing.Size(42, 26)
        Me.CI_147.TabIndex = 194
        Me.CI_147.Text = "147"
        Me.CI_147.UseVisualStyleBackColor = True
        '
        'CI_146
        '
        Me.CI_146.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_146.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_146.Location = New System.Drawing.Point(226, 142)
        Me.CI_146.Name = "CI_146"
        Me.CI_146.Size = New System.Drawing.Size(42, 26)
        Me.CI_146.TabIndex = 193
        Me.CI_146.Text = "146"
        Me.CI_146.UseVisualStyleBackColor = True
        '
        'CI_145
        '
        Me.CI_145.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_145.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_145.Location = New System.Drawing.Point(226, 113)
        Me.CI_145.Name = "CI_145"
        Me.CI_145.Size = New System.Drawing.Size(42, 26)
        Me.CI_145.TabIndex = 192
        Me.CI_145.Text = "145"
        Me.CI_145.UseVisualStyleBackColor = True
        '
        'CI_144
        '
        Me.CI_144.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_144.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_144.Location = New System.Drawing.Point(226, 85)
        Me.CI_144.Name = "CI_144"
        Me.CI_144.Size = New System.Drawing.Size(42, 26)
        Me.CI_144.TabIndex = 191
        Me.CI_144.Text = "144"
        Me.CI_144.UseVisualStyleBackColor = True
        '
        'CI_143
        '
        Me.CI_143.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_143.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_143.Location = New System.Drawing.Point(226, 58)
        Me.CI_143.Name = "CI_143"
        Me.CI_143.Size = New System.Drawing.Size(42, 26)
        Me.CI_143.TabIndex = 190
        Me.CI_143.Text = "143"
        Me.CI_143.UseVisualStyleBackColor = True
        '
        'CI_142
        '
        Me.CI_142.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_142.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_142.Location = New System.Drawing.Point(226, 31)
        Me.CI_142.Name = "CI_142"
        Me.CI_142.Size = New System.Drawing.Size(42, 26)
        Me.CI_142.TabIndex = 189
        Me.CI_142.Text = "142"
        Me.CI_142.UseVisualStyleBackColor = True
        '
        'CI_141
        '
        Me.CI_141.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_141.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_141.Location = New System.Drawing.Point(226, 3)
        Me.CI_141.Name = "CI_141"
        Me.CI_141.Size = New System.Drawing.Size(42, 26)
        Me.CI_141.TabIndex = 188
        Me.CI_141.Text = "141"
        Me.CI_141.UseVisualStyleBackColor = True
        '
        'CI_140
        '
        Me.CI_140.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_140.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_140.Location = New System.Drawing.Point(170, 251)
        Me.CI_140.Name = "CI_140"
        Me.CI_140.Size = New System.Drawing.Size(42, 26)
        Me.CI_140.TabIndex = 187
        Me.CI_140.Text = "140"
        Me.CI_140.UseVisualStyleBackColor = True
        '
        'CI_139
        '
        Me.CI_139.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_139.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_139.Location = New System.Drawing.Point(170, 224)
        Me.CI_139.Name = "CI_139"
        Me.CI_139.Size = New System.Drawing.Size(42, 26)
        Me.CI_139.TabIndex = 186
        Me.CI_139.Text = "139"
        Me.CI_139.UseVisualStyleBackColor = True
        '
        'CI_138
        '
        Me.CI_138.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_138.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_138.Location = New System.Drawing.Point(170, 197)
        Me.CI_138.Name = "CI_138"
        Me.CI_138.Size = New System.Drawing.Size(42, 26)
        Me.CI_138.TabIndex = 185
        Me.CI_138.Text = "138"
        Me.CI_138.UseVisualStyleBackColor = True
        '
        'CI_137
        '
        Me.CI_137.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_137.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_137.Location = New System.Drawing.Point(170, 169)
        Me.CI_137.Name = "CI_137"
        Me.CI_137.Size = New System.Drawing.Size(42, 26)
        Me.CI_137.TabIndex = 184
        Me.CI_137.Text = "137"
        Me.CI_137.UseVisualStyleBackColor = True
        '
        'CI_136
        '
        Me.CI_136.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_136.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_136.Location = New System.Drawing.Point(170, 142)
        Me.CI_136.Name = "CI_136"
        Me.CI_136.Size = New System.Drawing.Size(42, 26)
        Me.CI_136.TabIndex = 183
        Me.CI_136.Text = "136"
        Me.CI_136.UseVisualStyleBackColor = True
        '
        'CI_135
        '
        Me.CI_135.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_135.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_135.Location = New System.Drawing.Point(170, 113)
        Me.CI_135.Name = "CI_135"
        Me.CI_135.Size = New System.Drawing.Size(42, 26)
        Me.CI_135.TabIndex = 182
        Me.CI_135.Text = "135"
        Me.CI_135.UseVisualStyleBackColor = True
        '
        'CI_134
        '
        Me.CI_134.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_134.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_134.Location = New System.Drawing.Point(170, 85)
        Me.CI_134.Name = "CI_134"
        Me.CI_134.Size = New System.Drawing.Size(42, 26)
        Me.CI_134.TabIndex = 181
        Me.CI_134.Text = "134"
        Me.CI_134.UseVisualStyleBackColor = True
        '
        'CI_133
        '
        Me.CI_133.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_133.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_133.Location = New System.Drawing.Point(170, 58)
        Me.CI_133.Name = "CI_133"
        Me.CI_133.Size = New System.Drawing.Size(42, 26)
        Me.CI_133.TabIndex = 180
        Me.CI_133.Text = "133"
        Me.CI_133.UseVisualStyleBackColor = True
        '
        'CI_132
        '
        Me.CI_132.ContextMenuStrip = Me.ContextMenuStripForChnIndKeyMy
        Me.CI_132.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CI_132.Location = New System.Drawing.Point(170, 31)
        Me.CI_132.Name = "CI_132"
        Me.CI_132.Size = New System.Drawing.Size(42, 26)
        Me.CI_132.TabIndex = 179
        Me.CI_132.Text = "132"
        Me.CI_132.UseVisualStyleBackColor = True
    End Sub

End Class
