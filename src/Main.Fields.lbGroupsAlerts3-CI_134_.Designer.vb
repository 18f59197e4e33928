Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbGroupsAlerts3 As System.Windows.Forms.Label
    Friend WithEvents lboxGroupsAlerts3 As System.Windows.Forms.ListBox
    Friend WithEvents pnlGroupsAlerts3 As System.Windows.Forms.Button
    Friend WithEvents lbGroupsAlerts2 As System.Windows.Forms.Label
    Friend WithEvents lboxGroupsAlerts2 As System.Windows.Forms.ListBox
    Friend WithEvents lbGroupsAlerts1 As System.Windows.Forms.Label
    Friend WithEvents lboxGroupsAlerts1 As System.Windows.Forms.ListBox
    Friend WithEvents pnlGroupsAlerts2 As System.Windows.Forms.Button
    Friend WithEvents pnlGroupsAlerts1 As System.Windows.Forms.Button
    Friend WithEvents lboxGroupsAlerts0 As System.Windows.Forms.ListBox
    Friend WithEvents lbGroupsAlerts0 As System.Windows.Forms.Label
    Friend WithEvents pnlGroupsAlerts0 As System.Windows.Forms.Button
    Friend WithEvents lbGroupsAlerts7 As System.Windows.Forms.Label
    Friend WithEvents lboxGroupsAlerts7 As System.Windows.Forms.ListBox
    Friend WithEvents pnlGroupsAlerts7 As System.Windows.Forms.Button
    Friend WithEvents lbGroupsAlerts6 As System.Windows.Forms.Label
    Friend WithEvents lboxGroupsAlerts6 As System.Windows.Forms.ListBox
    Friend WithEvents lbGroupsAlerts5 As System.Windows.Forms.Label
    Friend WithEvents lboxGroupsAlerts5 As System.Windows.Forms.ListBox
    Friend WithEvents pnlGroupsAlerts6 As System.Windows.Forms.Button
    Friend WithEvents pnlGroupsAlerts5 As System.Windows.Forms.Button
    Friend WithEvents lboxGroupsAlerts4 As System.Windows.Forms.ListBox
    Friend WithEvents lbGroupsAlerts4 As System.Windows.Forms.Label
    Friend WithEvents pnlGroupsAlerts4 As System.Windows.Forms.Button
    Friend WithEvents tabRele As System.Windows.Forms.TabPage
    Friend WithEvents AddPanelForCC2 As System.Windows.Forms.Panel
    Friend WithEvents CI_150_ As System.Windows.Forms.Button
    Friend WithEvents CI_149_ As System.Windows.Forms.Button
    Friend WithEvents CI_148_ As System.Windows.Forms.Button
    Friend WithEvents CI_147_ As System.Windows.Forms.Button
    Friend WithEvents CI_146_ As System.Windows.Forms.Button
    Friend WithEvents CI_145_ As System.Windows.Forms.Button
    Friend WithEvents CI_144_ As System.Windows.Forms.Button
    Friend WithEvents CI_143_ As System.Windows.Forms.Button
    Friend WithEvents CI_142_ As System.Windows.Forms.Button
    Friend WithEvents CI_141_ As System.Windows.Forms.Button
    Friend WithEvents CI_140_ As System.Windows.Forms.Button
    Friend WithEvents CI_139_ As System.Windows.Forms.Button
    Friend WithEvents CI_138_ As System.Windows.Forms.Button
    Friend WithEvents CI_137_ As System.Windows.Forms.Button
    Friend WithEvents CI_136_ As System.Windows.Forms.Button
    Friend WithEvents CI_135_ As System.Windows.Forms.Button
    Friend WithEvents CI_134_ As System.Windows.Forms.Button
End Class
