' Declares every field of the Main form: the controls placed on it, grouped by tab page, and the
' constants and module-level arrays that the form's event handlers share. The class is Partial, so
' all of these members are also visible to every other part of Main, and the form's behaviour
' lives in those parts. No method is declared here, so no order of calls is imposed. Every field
' starts at its language default (Nothing, 0, False or an empty Color) until other code assigns
' it. Several families of Const values act as enumerations: device-type codes, channel states, -1
' "nothing" markers, and limits on keys, channels, zones and masks.
Imports System.Drawing.Rectangle
Imports RectangleF = System.Drawing.RectangleF
Imports System.Drawing.Point
Imports PointF = System.Drawing.PointF
Imports System.Drawing.Color
Imports System.Math
Imports System.Text.RegularExpressions ' для анализа строки в формате mask

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In the usual Windows Forms pattern, components created with this container are disposed
    ''' together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend WithEvents. Handlers anywhere in the partial class can
    ''' therefore attach with a Handles clause, and assigning a new object to one of these fields
    ''' moves those handlers to the new object. Each field is Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents StatusStripMy As System.Windows.Forms.StatusStrip
    Friend WithEvents statusBarMy_1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents exitPRO As System.Windows.Forms.ToolStripButton
    Friend WithEvents AboutPRO As System.Windows.Forms.ToolStripButton
    Friend WithEvents setWindConf As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnReadConf As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnWriteConf As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlstrMenuTop As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolTipMy As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread. Handlers for Timer3 and Timer_IsLinkDevice
    ''' can therefore update these controls directly, without Invoke.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents tabHelp As System.Windows.Forms.TabPage
    Friend WithEvents help As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Despite the Ctrl in its name, tabCtrlJrnEvnt is a TabPage, and so is tabCtrlConf further
    ''' down. The control that hosts the pages is the TabControl field tabCtrl_.
    ''' </summary>
    Friend WithEvents tabCtrlJrnEvnt As System.Windows.Forms.TabPage
    Friend WithEvents btnRefreshJrnEvnt As System.Windows.Forms.Button
    Friend WithEvents rtbJrnEvnt As System.Windows.Forms.RichTextBox
    Friend WithEvents tabKey As System.Windows.Forms.TabPage
    Friend WithEvents btnCodePortal As System.Windows.Forms.Button
    Friend WithEvents lbKey As System.Windows.Forms.Label
    Friend WithEvents btnDelKey As System.Windows.Forms.Button
    Friend WithEvents tabLinkPOO_Device As System.Windows.Forms.TabPage
    Friend WithEvents btnUnlinkPOO As System.Windows.Forms.Button
    Friend WithEvents btnLinkPOO As System.Windows.Forms.Button
    Friend WithEvents lbDevNotLinkPOO As System.Windows.Forms.Label
    Friend WithEvents listAddrDevUnlink As System.Windows.Forms.ListBox
    Friend WithEvents lbDevLinkPOO As System.Windows.Forms.Label
    Friend WithEvents listAddrDevLink As System.Windows.Forms.ListBox
    Friend WithEvents typeVectorAlertsLincks As System.Windows.Forms.Button
    Friend WithEvents typeVector2015Lincks As System.Windows.Forms.Button
    Friend WithEvents listAddrPOOFLink As System.Windows.Forms.ListBox
    Friend WithEvents lbPOO As System.Windows.Forms.Label
    Friend WithEvents typePOOLincks As System.Windows.Forms.Button
    Friend WithEvents tabReadWriteConf As System.Windows.Forms.TabPage
    Friend WithEvents btnRecording As System.Windows.Forms.Button
    Friend WithEvents btnReading As System.Windows.Forms.Button
    Friend WithEvents tabCtrlConf As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RadioButtons in the same container are mutually exclusive. If these five selectors share
    ''' Panel1, only one of them can be checked at a time.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents selTypPOO As System.Windows.Forms.RadioButton
    Friend WithEvents selTypMosk As System.Windows.Forms.RadioButton
    Friend WithEvents selTypVectAlerts As System.Windows.Forms.RadioButton
    Friend WithEvents selTypVectAR As System.Windows.Forms.RadioButton
    Friend WithEvents listAdrTypDevMask As System.Windows.Forms.ListBox
    Friend WithEvents labAddrDevice As System.Windows.Forms.Label
    Friend WithEvents AddPanel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These are indication-channel buttons, and the numbers in their names run up to 200, matching
    ''' maxNumChanlIndc. The CI_ fields further down form a second set with the same numbering. CI5
    ''' and CI_5 are different fields.
    ''' </summary>
    Friend WithEvents CI150 As System.Windows.Forms.Button
    Friend WithEvents CI149 As System.Windows.Forms.Button
    Friend WithEvents CI148 As System.Windows.Forms.Button
    Friend WithEvents CI147 As System.Windows.Forms.Button
    Friend WithEvents CI146 As System.Windows.Forms.Button
    Friend WithEvents CI145 As System.Windows.Forms.Button
    Friend WithEvents CI144 As System.Windows.Forms.Button
    Friend WithEvents CI143 As System.Windows.Forms.Button
    Friend WithEvents CI104 As System.Windows.Forms.Button
    Friend WithEvents CI103 As System.Windows.Forms.Button
    Friend WithEvents CI102 As System.Windows.Forms.Button
    Friend WithEvents CI101 As System.Windows.Forms.Button
    Friend WithEvents AddPanel3 As System.Windows.Forms.Panel
    Friend WithEvents CI200 As System.Windows.Forms.Button
    Friend WithEvents CI199 As System.Windows.Forms.Button
    Friend WithEvents CI198 As System.Windows.Forms.Button
    Friend WithEvents CI197 As System.Windows.Forms.Button
    Friend WithEvents CI196 As System.Windows.Forms.Button
    Friend WithEvents CI195 As System.Windows.Forms.Button
    Friend WithEvents CI194 As System.Windows.Forms.Button
    Friend WithEvents CI193 As System.Windows.Forms.Button
    Friend WithEvents CI192 As System.Windows.Forms.Button
    Friend WithEvents CI191 As System.Windows.Forms.Button
    Friend WithEvents CI190 As System.Windows.Forms.Button
    Friend WithEvents CI189 As System.Windows.Forms.Button
    Friend WithEvents CI188 As System.Windows.Forms.Button
    Friend WithEvents CI187 As System.Windows.Forms.Button
    Friend WithEvents CI186 As System.Windows.Forms.Button
    Friend WithEvents CI185 As System.Windows.Forms.Button
    Friend WithEvents CI184 As System.Windows.Forms.Button
    Friend WithEvents CI183 As System.Windows.Forms.Button
    Friend WithEvents CI182 As System.Windows.Forms.Button
    Friend WithEvents CI181 As System.Windows.Forms.Button
    Friend WithEvents CI180 As System.Windows.Forms.Button
    Friend WithEvents CI179 As System.Windows.Forms.Button
    Friend WithEvents CI178 As System.Windows.Forms.Button
    Friend WithEvents CI177 As System.Windows.Forms.Button
    Friend WithEvents CI176 As System.Windows.Forms.Button
    Friend WithEvents CI175 As System.Windows.Forms.Button
    Friend WithEvents CI174 As System.Windows.Forms.Button
    Friend WithEvents CI173 As System.Windows.Forms.Button
    Friend WithEvents CI172 As System.Windows.Forms.Button
    Friend WithEvents CI171 As System.Windows.Forms.Button
    Friend WithEvents CI170 As System.Windows.Forms.Button
    Friend WithEvents CI169 As System.Windows.Forms.Button
    Friend WithEvents CI168 As System.Windows.Forms.Button
    Friend WithEvents CI167 As System.Windows.Forms.Button
    Friend WithEvents CI166 As System.Windows.Forms.Button
    Friend WithEvents CI165 As System.Windows.Forms.Button
    Friend WithEvents CI164 As System.Windows.Forms.Button
    Friend WithEvents CI163 As System.Windows.Forms.Button
    Friend WithEvents CI162 As System.Windows.Forms.Button
    Friend WithEvents CI161 As System.Windows.Forms.Button
    Friend WithEvents CI160 As System.Windows.Forms.Button
    Friend WithEvents CI159 As System.Windows.Forms.Button
    Friend WithEvents CI158 As System.Windows.Forms.Button
    Friend WithEvents CI157 As System.Windows.Forms.Button
    Friend WithEvents CI156 As System.Windows.Forms.Button
    Friend WithEvents CI155 As System.Windows.Forms.Button
    Friend WithEvents CI154 As System.Windows.Forms.Button
    Friend WithEvents CI153 As System.Windows.Forms.Button
    Friend WithEvents CI152 As System.Windows.Forms.Button
    Friend WithEvents CI151 As System.Windows.Forms.Button
    Friend WithEvents AddPanel1 As System.Windows.Forms.Panel
    Friend WithEvents CI100 As System.Windows.Forms.Button
    Friend WithEvents CI99 As System.Windows.Forms.Button
    Friend WithEvents CI98 As System.Windows.Forms.Button
    Friend WithEvents CI97 As System.Windows.Forms.Button
    Friend WithEvents CI96 As System.Windows.Forms.Button
    Friend WithEvents CI95 As System.Windows.Forms.Button
    Friend WithEvents CI94 As System.Windows.Forms.Button
    Friend WithEvents CI93 As System.Windows.Forms.Button
    Friend WithEvents CI92 As System.Windows.Forms.Button
    Friend WithEvents CI91 As System.Windows.Forms.Button
    Friend WithEvents CI90 As System.Windows.Forms.Button
    Friend WithEvents CI89 As System.Windows.Forms.Button
    Friend WithEvents CI88 As System.Windows.Forms.Button
    Friend WithEvents CI87 As System.Windows.Forms.Button
    Friend WithEvents CI86 As System.Windows.Forms.Button
    Friend WithEvents CI85 As System.Windows.Forms.Button
    Friend WithEvents CI84 As System.Windows.Forms.Button
    Friend WithEvents CI83 As System.Windows.Forms.Button
    Friend WithEvents CI82 As System.Windows.Forms.Button
    Friend WithEvents CI81 As System.Windows.Forms.Button
    Friend WithEvents CI80 As System.Windows.Forms.Button
    Friend WithEvents CI79 As System.Windows.Forms.Button
    Friend WithEvents CI78 As System.Windows.Forms.Button
    Friend WithEvents CI77 As System.Windows.Forms.Button
    Friend WithEvents CI76 As System.Windows.Forms.Button
    Friend WithEvents CI75 As System.Windows.Forms.Button
    Friend WithEvents CI74 As System.Windows.Forms.Button
    Friend WithEvents CI73 As System.Windows.Forms.Button
    Friend WithEvents CI72 As System.Windows.Forms.Button
    Friend WithEvents CI71 As System.Windows.Forms.Button
    Friend WithEvents CI70 As System.Windows.Forms.Button
    Friend WithEvents CI69 As System.Windows.Forms.Button
    Friend WithEvents CI68 As System.Windows.Forms.Button
    Friend WithEvents CI67 As System.Windows.Forms.Button
    Friend WithEvents CI66 As System.Windows.Forms.Button
    Friend WithEvents CI65 As System.Windows.Forms.Button
    Friend WithEvents CI64 As System.Windows.Forms.Button
    Friend WithEvents CI63 As System.Windows.Forms.Button
    Friend WithEvents CI62 As System.Windows.Forms.Button
    Friend WithEvents CI61 As System.Windows.Forms.Button
    Friend WithEvents CI60 As System.Windows.Forms.Button
    Friend WithEvents CI59 As System.Windows.Forms.Button
    Friend WithEvents CI58 As System.Windows.Forms.Button
    Friend WithEvents CI57 As System.Windows.Forms.Button
    Friend WithEvents CI56 As System.Windows.Forms.Button
    Friend WithEvents CI55 As System.Windows.Forms.Button
    Friend WithEvents CI54 As System.Windows.Forms.Button
    Friend WithEvents CI53 As System.Windows.Forms.Button
    Friend WithEvents CI52 As System.Windows.Forms.Button
    Friend WithEvents CI51 As System.Windows.Forms.Button
    Friend WithEvents mainAddPanel As System.Windows.Forms.Panel
    Friend WithEvents CI50 As System.Windows.Forms.Button
    Friend WithEvents CI49 As System.Windows.Forms.Button
    Friend WithEvents CI48 As System.Windows.Forms.Button
    Friend WithEvents CI47 As System.Windows.Forms.Button
    Friend WithEvents CI46 As System.Windows.Forms.Button
    Friend WithEvents CI45 As System.Windows.Forms.Button
    Friend WithEvents CI44 As System.Windows.Forms.Button
    Friend WithEvents CI5 As System.Windows.Forms.Button
    Friend WithEvents CI4 As System.Windows.Forms.Button
    Friend WithEvents CI3 As System.Windows.Forms.Button
    Friend WithEvents CI2 As System.Windows.Forms.Button
    Friend WithEvents CI1 As System.Windows.Forms.Button
    Friend WithEvents lbChainInd As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the only field of type TabControl in the list. Every tab* field declared here is a
    ''' TabPage.
    ''' </summary>
    Friend WithEvents tabCtrl_ As System.Windows.Forms.TabControl
    Friend WithEvents AddPanelForKeys2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each AddPanelForKeys or MainPanelForKeys field is followed by a run of 50 CI_ numbers:
    ''' CI_101–150 after AddPanelForKeys2, CI_151–200 after AddPanelForKeys3, CI_51–100 after
    ''' AddPanelForKeys1 and CI_1–50 after MainPanelForKeys. Four runs of 50 cover 1 to 200 with no
    ''' gap.
    ''' </summary>
    Friend WithEvents CI_150 As System.Windows.Forms.Button
    Friend WithEvents CI_149 As System.Windows.Forms.Button
    Friend WithEvents CI_148 As System.Windows.Forms.Button
    Friend WithEvents CI_147 As System.Windows.Forms.Button
    Friend WithEvents CI_146 As System.Windows.Forms.Button
    Friend WithEvents CI_145 As System.Windows.Forms.Button
    Friend WithEvents CI_144 As System.Windows.Forms.Button
    Friend WithEvents CI_143 As System.Windows.Forms.Button
    Friend WithEvents CI_142 As System.Windows.Forms.Button
    Friend WithEvents CI_141 As System.Windows.Forms.Button
    Friend WithEvents CI_140 As System.Windows.Forms.Button
    Friend WithEvents CI_139 As System.Windows.Forms.Button
    Friend WithEvents CI_138 As System.Windows.Forms.Button
    Friend WithEvents CI_137 As System.Windows.Forms.Button
    Friend WithEvents CI_136 As System.Windows.Forms.Button
    Friend WithEvents CI_135 As System.Windows.Forms.Button
    Friend WithEvents CI_134 As System.Windows.Forms.Button
    Friend WithEvents CI_133 As System.Windows.Forms.Button
    Friend WithEvents CI_132 As System.Windows.Forms.Button
    Friend WithEvents CI_131 As System.Windows.Forms.Button
    Friend WithEvents CI_130 As System.Windows.Forms.Button
    Friend WithEvents CI_129 As System.Windows.Forms.Button
    Friend WithEvents CI_128 As System.Windows.Forms.Button
    Friend WithEvents CI_127 As System.Windows.Forms.Button
    Friend WithEvents CI_126 As System.Windows.Forms.Button
    Friend WithEvents CI_125 As System.Windows.Forms.Button
    Friend WithEvents CI_124 As System.Windows.Forms.Button
    Friend WithEvents CI_123 As System.Windows.Forms.Button
    Friend WithEvents CI_122 As System.Windows.Forms.Button
    Friend WithEvents CI_121 As System.Windows.Forms.Button
    Friend WithEvents CI_120 As System.Windows.Forms.Button
    Friend WithEvents CI_119 As System.Windows.Forms.Button
    Friend WithEvents CI_118 As System.Windows.Forms.Button
    Friend WithEvents CI_117 As System.Windows.Forms.Button
    Friend WithEvents CI_116 As System.Windows.Forms.Button
    Friend WithEvents CI_115 As System.Windows.Forms.Button
    Friend WithEvents CI_114 As System.Windows.Forms.Button
    Friend WithEvents CI_113 As System.Windows.Forms.Button
    Friend WithEvents CI_112 As System.Windows.Forms.Button
    Friend WithEvents CI_111 As System.Windows.Forms.Button
    Friend WithEvents CI_110 As System.Windows.Forms.Button
    Friend WithEvents CI_109 As System.Windows.Forms.Button
    Friend WithEvents CI_108 As System.Windows.Forms.Button
    Friend WithEvents CI_107 As System.Windows.Forms.Button
    Friend WithEvents CI_106 As System.Windows.Forms.Button
    Friend WithEvents CI_105 As System.Windows.Forms.Button
    Friend WithEvents CI_104 As System.Windows.Forms.Button
    Friend WithEvents CI_103 As System.Windows.Forms.Button
    Friend WithEvents CI_102 As System.Windows.Forms.Button
    Friend WithEvents CI_101 As System.Windows.Forms.Button
    Friend WithEvents AddPanelForKeys3 As System.Windows.Forms.Panel
    Friend WithEvents CI_200 As System.Windows.Forms.Button
    Friend WithEvents CI_199 As System.Windows.Forms.Button
    Friend WithEvents CI_198 As System.Windows.Forms.Button
    Friend WithEvents CI_197 As System.Windows.Forms.Button
    Friend WithEvents CI_196 As System.Windows.Forms.Button
    Friend WithEvents CI_195 As System.Windows.Forms.Button
    Friend WithEvents CI_194 As System.Windows.Forms.Button
    Friend WithEvents CI_193 As System.Windows.Forms.Button
    Friend WithEvents CI_192 As System.Windows.Forms.Button
    Friend WithEvents CI_191 As System.Windows.Forms.Button
    Friend WithEvents CI_190 As System.Windows.Forms.Button
    Friend WithEvents CI_189 As System.Windows.Forms.Button
    Friend WithEvents CI_188 As System.Windows.Forms.Button
    Friend WithEvents CI_187 As System.Windows.Forms.Button
    Friend WithEvents CI_186 As System.Windows.Forms.Button
    Friend WithEvents CI_185 As System.Windows.Forms.Button
    Friend WithEvents CI_184 As System.Windows.Forms.Button
    Friend WithEvents CI_183 As System.Windows.Forms.Button
    Friend WithEvents CI_182 As System.Windows.Forms.Button
    Friend WithEvents CI_181 As System.Windows.Forms.Button
    Friend WithEvents CI_180 As System.Windows.Forms.Button
    Friend WithEvents CI_179 As System.Windows.Forms.Button
    Friend WithEvents CI_178 As System.Windows.Forms.Button
    Friend WithEvents CI_177 As System.Windows.Forms.Button
    Friend WithEvents CI_176 As System.Windows.Forms.Button
    Friend WithEvents CI_175 As System.Windows.Forms.Button
    Friend WithEvents CI_174 As System.Windows.Forms.Button
    Friend WithEvents CI_173 As System.Windows.Forms.Button
    Friend WithEvents CI_172 As System.Windows.Forms.Button
    Friend WithEvents CI_171 As System.Windows.Forms.Button
    Friend WithEvents CI_170 As System.Windows.Forms.Button
    Friend WithEvents CI_169 As System.Windows.Forms.Button
    Friend WithEvents CI_168 As System.Windows.Forms.Button
    Friend WithEvents CI_167 As System.Windows.Forms.Button
    Friend WithEvents CI_166 As System.Windows.Forms.Button
    Friend WithEvents CI_165 As System.Windows.Forms.Button
    Friend WithEvents CI_164 As System.Windows.Forms.Button
    Friend WithEvents CI_163 As System.Windows.Forms.Button
    Friend WithEvents CI_162 As System.Windows.Forms.Button
    Friend WithEvents CI_161 As System.Windows.Forms.Button
    Friend WithEvents CI_160 As System.Windows.Forms.Button
    Friend WithEvents CI_159 As System.Windows.Forms.Button
    Friend WithEvents CI_158 As System.Windows.Forms.Button
    Friend WithEvents CI_157 As System.Windows.Forms.Button
    Friend WithEvents CI_156 As System.Windows.Forms.Button
    Friend WithEvents CI_155 As System.Windows.Forms.Button
    Friend WithEvents CI_154 As System.Windows.Forms.Button
    Friend WithEvents CI_153 As System.Windows.Forms.Button
    Friend WithEvents CI_152 As System.Windows.Forms.Button
    Friend WithEvents CI_151 As System.Windows.Forms.Button
    Friend WithEvents AddPanelForKeys1 As System.Windows.Forms.Panel
    Friend WithEvents CI_100 As System.Windows.Forms.Button
    Friend WithEvents CI_99 As System.Windows.Forms.Button
    Friend WithEvents CI_98 As System.Windows.Forms.Button
    Friend WithEvents CI_97 As System.Windows.Forms.Button
    Friend WithEvents CI_96 As System.Windows.Forms.Button
    Friend WithEvents CI_95 As System.Windows.Forms.Button
    Friend WithEvents CI_94 As System.Windows.Forms.Button
    Friend WithEvents CI_93 As System.Windows.Forms.Button
    Friend WithEvents CI_92 As System.Windows.Forms.Button
    Friend WithEvents CI_91 As System.Windows.Forms.Button
    Friend WithEvents CI_90 As System.Windows.Forms.Button
    Friend WithEvents CI_89 As System.Windows.Forms.Button
    Friend WithEvents CI_88 As System.Windows.Forms.Button
    Friend WithEvents CI_87 As System.Windows.Forms.Button
    Friend WithEvents CI_86 As System.Windows.Forms.Button
    Friend WithEvents CI_85 As System.Windows.Forms.Button
    Friend WithEvents CI_84 As System.Windows.Forms.Button
    Friend WithEvents CI_83 As System.Windows.Forms.Button
    Friend WithEvents CI_82 As System.Windows.Forms.Button
    Friend WithEvents CI_81 As System.Windows.Forms.Button
    Friend WithEvents CI_80 As System.Windows.Forms.Button
    Friend WithEvents CI_79 As System.Windows.Forms.Button
    Friend WithEvents CI_78 As System.Windows.Forms.Button
    Friend WithEvents CI_77 As System.Windows.Forms.Button
    Friend WithEvents CI_76 As System.Windows.Forms.Button
    Friend WithEvents CI_75 As System.Windows.Forms.Button
    Friend WithEvents CI_74 As System.Windows.Forms.Button
    Friend WithEvents CI_73 As System.Windows.Forms.Button
    Friend WithEvents CI_72 As System.Windows.Forms.Button
    Friend WithEvents CI_71 As System.Windows.Forms.Button
    Friend WithEvents CI_70 As System.Windows.Forms.Button
    Friend WithEvents CI_69 As System.Windows.Forms.Button
    Friend WithEvents CI_68 As System.Windows.Forms.Button
    Friend WithEvents CI_67 As System.Windows.Forms.Button
    Friend WithEvents CI_66 As System.Windows.Forms.Button
    Friend WithEvents CI_65 As System.Windows.Forms.Button
    Friend WithEvents CI_64 As System.Windows.Forms.Button
    Friend WithEvents CI_63 As System.Windows.Forms.Button
    Friend WithEvents CI_62 As System.Windows.Forms.Button
    Friend WithEvents CI_61 As System.Windows.Forms.Button
    Friend WithEvents CI_60 As System.Windows.Forms.Button
    Friend WithEvents CI_59 As System.Windows.Forms.Button
    Friend WithEvents CI_58 As System.Windows.Forms.Button
    Friend WithEvents CI_57 As System.Windows.Forms.Button
    Friend WithEvents CI_56 As System.Windows.Forms.Button
    Friend WithEvents CI_55 As System.Windows.Forms.Button
    Friend WithEvents CI_54 As System.Windows.Forms.Button
    Friend WithEvents CI_53 As System.Windows.Forms.Button
    Friend WithEvents CI_52 As System.Windows.Forms.Button
    Friend WithEvents CI_51 As System.Windows.Forms.Button
    Friend WithEvents MainPanelForKeys As System.Windows.Forms.Panel
    Friend WithEvents CI_50 As System.Windows.Forms.Button
    Friend WithEvents CI_49 As System.Windows.Forms.Button
    Friend WithEvents CI_48 As System.Windows.Forms.Button
    Friend WithEvents CI_47 As System.Windows.Forms.Button
    Friend WithEvents CI_46 As System.Windows.Forms.Button
    Friend WithEvents CI_45 As System.Windows.Forms.Button
    Friend WithEvents CI_44 As System.Windows.Forms.Button
    Friend WithEvents CI_43 As System.Windows.Forms.Button
    Friend WithEvents CI_42 As System.Windows.Forms.Button
    Friend WithEvents CI_41 As System.Windows.Forms.Button
    Friend WithEvents CI_40 As System.Windows.Forms.Button
    Friend WithEvents CI_39 As System.Windows.Forms.Button
    Friend WithEvents CI_38 As System.Windows.Forms.Button
    Friend WithEvents CI_37 As System.Windows.Forms.Button
    Friend WithEvents CI_36 As System.Windows.Forms.Button
    Friend WithEvents CI_35 As System.Windows.Forms.Button
    Friend WithEvents CI_34 As System.Windows.Forms.Button
    Friend WithEvents CI_33 As System.Windows.Forms.Button
    Friend WithEvents CI_32 As System.Windows.Forms.Button
    Friend WithEvents CI_31 As System.Windows.Forms.Button
    Friend WithEvents CI_30 As System.Windows.Forms.Button
    Friend WithEvents CI_29 As System.Windows.Forms.Button
    Friend WithEvents CI_28 As System.Windows.Forms.Button
    Friend WithEvents CI_27 As System.Windows.Forms.Button
    Friend WithEvents CI_26 As System.Windows.Forms.Button
    Friend WithEvents CI_25 As System.Windows.Forms.Button
    Friend WithEvents CI_24 As System.Windows.Forms.Button
    Friend WithEvents CI_23 As System.Windows.Forms.Button
    Friend WithEvents CI_22 As System.Windows.Forms.Button
    Friend WithEvents CI_21 As System.Windows.Forms.Button
    Friend WithEvents CI_20 As System.Windows.Forms.Button
    Friend WithEvents CI_19 As System.Windows.Forms.Button
    Friend WithEvents CI_18 As System.Windows.Forms.Button
    Friend WithEvents CI_17 As System.Windows.Forms.Button
    Friend WithEvents CI_16 As System.Windows.Forms.Button
    Friend WithEvents CI_15 As System.Windows.Forms.Button
    Friend WithEvents CI_14 As System.Windows.Forms.Button
    Friend WithEvents CI_13 As System.Windows.Forms.Button
    Friend WithEvents CI_12 As System.Windows.Forms.Button
    Friend WithEvents CI_11 As System.Windows.Forms.Button
    Friend WithEvents CI_10 As System.Windows.Forms.Button
    Friend WithEvents CI_9 As System.Windows.Forms.Button
    Friend WithEvents CI_8 As System.Windows.Forms.Button
    Friend WithEvents CI_7 As System.Windows.Forms.Button
    Friend WithEvents CI_6 As System.Windows.Forms.Button
    Friend WithEvents CI_5 As System.Windows.Forms.Button
    Friend WithEvents CI_4 As System.Windows.Forms.Button
    Friend WithEvents CI_3 As System.Windows.Forms.Button
    Friend WithEvents CI_2 As System.Windows.Forms.Button
    Friend WithEvents CI_1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnLinkKeyGraf As System.Windows.Forms.Button
    Friend WithEvents btnUnlinkKeyGraf As System.Windows.Forms.Button
    Friend WithEvents lbCurDateTime As System.Windows.Forms.Label
    Friend WithEvents lblbCurrentTime As System.Windows.Forms.Label
    Friend WithEvents lbCurrentTime As System.Windows.Forms.Label
    Friend WithEvents lbTimeDevice As System.Windows.Forms.Label
    Friend WithEvents setTimeDevice As System.Windows.Forms.Button
    ''' <summary>
    ''' This menu carries showAllKeysChnInd and delAllKeysChnInd, declared a few lines below. The
    ''' form has separate context-menu strips for indication channels, devices, keys and switching
    ''' channels.
    ''' </summary>
    Friend WithEvents ContextMenuStripForChnIndKeyMy As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents showAllKeysChnInd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents listKeyOfChnInd As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents delAllKeysChnInd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbDevices As System.Windows.Forms.Label
    Friend WithEvents totalForDev As System.Windows.Forms.Label
    Friend WithEvents labZonaVectorAR As System.Windows.Forms.Label
    Friend WithEvents Button250 As System.Windows.Forms.Button
    Friend WithEvents totalForChInd As System.Windows.Forms.Label
    Friend WithEvents btnUnpinAllZones As System.Windows.Forms.Button
    ''' <summary>
    ''' This panel groups the line, encryption and wait settings. cbIsCrypt is a CheckBox, and the
    ''' wait and line choices are radio pairs held in the separate panels panelWait and
    ''' panelSelNLine.
    ''' </summary>
    Friend WithEvents panelForNLineCryptWait As System.Windows.Forms.Panel
    Friend WithEvents lbSetLineCryptWait As System.Windows.Forms.Label
    Friend WithEvents btnWriteNLineCryptWait As System.Windows.Forms.Button
    Friend WithEvents cbIsCrypt As System.Windows.Forms.CheckBox
    Friend WithEvents panelWait As System.Windows.Forms.Panel
    Friend WithEvents rbWait200ms As System.Windows.Forms.RadioButton
    Friend WithEvents rbWait50ms As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' rbNlineIs1 and rbNlineIs2 offer the two line numbers that numHighway_Default's note allows
    ''' (1 or 2). Because they sit in their own panel, one line choice and one wait choice (50 ms or
    ''' 200 ms) can both be checked at once.
    ''' </summary>
    Friend WithEvents panelSelNLine As System.Windows.Forms.Panel
    Friend WithEvents rbNlineIs2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbNlineIs1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents showLinkDevZoneWithChInd As System.Windows.Forms.Button
    Friend WithEvents showLinkChIndWithDevZone As System.Windows.Forms.Button
    Friend WithEvents listKey As System.Windows.Forms.ListBox
    Friend WithEvents Button253 As System.Windows.Forms.Button
    Friend WithEvents btnAddKeys As System.Windows.Forms.Button
    Friend WithEvents Button256 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents panelZones As System.Windows.Forms.Panel
    ''' <summary>
    ''' There are 18 zone buttons, suffixed 0 to 17 and declared out of numeric order. The count
    ''' equals maxNumZone = 18, so with zone numbers starting at 0 the last zone is 17.
    ''' </summary>
    Friend WithEvents zn14Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn10Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn6Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn2Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn17Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn13Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn9Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn5Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn1Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn0Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn16Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn12Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn8Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn4Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn15Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn11Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn7Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents zn3Vc2015_ As System.Windows.Forms.Button
    Friend WithEvents curNumZone As System.Windows.Forms.Label
    Friend WithEvents curAdrDev As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStripChanelIndic As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemUndock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemFix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripForDevice As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fixChanIndWithKeys As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents undockChanIndWithKeys As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemUndockAllZones As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Identifiers may contain Cyrillic letters, as here and in ДобавитьКлючToolStripMenuItem and
    ''' ЗадатьНаименованиеToolStripMenuItem. VB accepts Unicode letters in names, so these must be
    ''' referenced exactly as spelled.
    ''' </summary>
    Friend WithEvents ОткрепитьВсеЗоныПрибораToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripForKeys As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemDelKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДобавитьКлючToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabGroupsAlerts As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Buttons 344–422 and 849–861 follow tabGroupsAlerts, Panel4, ListBox2 and Panel5 in this
    ''' list. Their numbers say nothing about their role, so find each one through the handler or
    ''' layout that uses it.
    ''' </summary>
    Friend WithEvents Button344 As System.Windows.Forms.Button
    Friend WithEvents Button345 As System.Windows.Forms.Button
    Friend WithEvents Button346 As System.Windows.Forms.Button
    Friend WithEvents Button347 As System.Windows.Forms.Button
    Friend WithEvents Button348 As System.Windows.Forms.Button
    Friend WithEvents Button349 As System.Windows.Forms.Button
    Friend WithEvents Button350 As System.Windows.Forms.Button
    Friend WithEvents Button351 As System.Windows.Forms.Button
    Friend WithEvents Button352 As System.Windows.Forms.Button
    Friend WithEvents Button353 As System.Windows.Forms.Button
    Friend WithEvents Button354 As System.Windows.Forms.Button
    Friend WithEvents Button355 As System.Windows.Forms.Button
    Friend WithEvents Button356 As System.Windows.Forms.Button
    Friend WithEvents Button357 As System.Windows.Forms.Button
    Friend WithEvents Button358 As System.Windows.Forms.Button
    Friend WithEvents Button359 As System.Windows.Forms.Button
    Friend WithEvents Button360 As System.Windows.Forms.Button
    Friend WithEvents Button361 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button362 As System.Windows.Forms.Button
    Friend WithEvents Button363 As System.Windows.Forms.Button
    Friend WithEvents Button364 As System.Windows.Forms.Button
    Friend WithEvents Button365 As System.Windows.Forms.Button
    Friend WithEvents Button366 As System.Windows.Forms.Button
    Friend WithEvents Button367 As System.Windows.Forms.Button
    Friend WithEvents Button368 As System.Windows.Forms.Button
    Friend WithEvents Button369 As System.Windows.Forms.Button
    Friend WithEvents Button370 As System.Windows.Forms.Button
    Friend WithEvents Button371 As System.Windows.Forms.Button
    Friend WithEvents Button372 As System.Windows.Forms.Button
    Friend WithEvents Button373 As System.Windows.Forms.Button
    Friend WithEvents Button374 As System.Windows.Forms.Button
    Friend WithEvents Button375 As System.Windows.Forms.Button
    Friend WithEvents Button376 As System.Windows.Forms.Button
    Friend WithEvents Button377 As System.Windows.Forms.Button
    Friend WithEvents Button378 As System.Windows.Forms.Button
    Friend WithEvents Button379 As System.Windows.Forms.Button
    Friend WithEvents Button380 As System.Windows.Forms.Button
    Friend WithEvents Button381 As System.Windows.Forms.Button
    Friend WithEvents Button382 As System.Windows.Forms.Button
    Friend WithEvents Button383 As System.Windows.Forms.Button
    Friend WithEvents Button384 As System.Windows.Forms.Button
    Friend WithEvents Button385 As System.Windows.Forms.Button
    Friend WithEvents Button386 As System.Windows.Forms.Button
    Friend WithEvents Button387 As System.Windows.Forms.Button
    Friend WithEvents Button388 As System.Windows.Forms.Button
    Friend WithEvents Button389 As System.Windows.Forms.Button
    Friend WithEvents Button390 As System.Windows.Forms.Button
    Friend WithEvents Button391 As System.Windows.Forms.Button
    Friend WithEvents Button392 As System.Windows.Forms.Button
    Friend WithEvents Button393 As System.Windows.Forms.Button
    Friend WithEvents Button394 As System.Windows.Forms.Button
    Friend WithEvents Button395 As System.Windows.Forms.Button
    Friend WithEvents Button396 As System.Windows.Forms.Button
    Friend WithEvents Button397 As System.Windows.Forms.Button
    Friend WithEvents Button398 As System.Windows.Forms.Button
    Friend WithEvents Button399 As System.Windows.Forms.Button
    Friend WithEvents Button400 As System.Windows.Forms.Button
    Friend WithEvents Button401 As System.Windows.Forms.Button
    Friend WithEvents Button402 As System.Windows.Forms.Button
    Friend WithEvents Button403 As System.Windows.Forms.Button
    Friend WithEvents Button404 As System.Windows.Forms.Button
    Friend WithEvents Button405 As System.Windows.Forms.Button
    Friend WithEvents Button406 As System.Windows.Forms.Button
    Friend WithEvents Button407 As System.Windows.Forms.Button
    Friend WithEvents Button408 As System.Windows.Forms.Button
    Friend WithEvents Button409 As System.Windows.Forms.Button
    Friend WithEvents Button410 As System.Windows.Forms.Button
    Friend WithEvents Button411 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button412 As System.Windows.Forms.Button
    Friend WithEvents Button413 As System.Windows.Forms.Button
    Friend WithEvents Button414 As System.Windows.Forms.Button
    Friend WithEvents Button415 As System.Windows.Forms.Button
    Friend WithEvents Button416 As System.Windows.Forms.Button
    Friend WithEvents Button417 As System.Windows.Forms.Button
    Friend WithEvents Button418 As System.Windows.Forms.Button
    Friend WithEvents Button419 As System.Windows.Forms.Button
    Friend WithEvents Button420 As System.Windows.Forms.Button
    Friend WithEvents Button421 As System.Windows.Forms.Button
    Friend WithEvents Button422 As System.Windows.Forms.Button
    Friend WithEvents Button849 As System.Windows.Forms.Button
    Friend WithEvents Button850 As System.Windows.Forms.Button
    Friend WithEvents Button851 As System.Windows.Forms.Button
    Friend WithEvents Button852 As System.Windows.Forms.Button
    Friend WithEvents Button853 As System.Windows.Forms.Button
    Friend WithEvents Button854 As System.Windows.Forms.Button
    Friend WithEvents Button855 As System.Windows.Forms.Button
    Friend WithEvents Button856 As System.Windows.Forms.Button
    Friend WithEvents Button857 As System.Windows.Forms.Button
    Friend WithEvents Button858 As System.Windows.Forms.Button
    Friend WithEvents Button859 As System.Windows.Forms.Button
    Friend WithEvents Button860 As System.Windows.Forms.Button
    Friend WithEvents Button861 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' listboxTypeCC, lbOperatingTimeCC, lbDelayOperationCC, chbConstWorkCC and grbWorkCC share the
    ''' CC suffix used for switching-channel settings. minNpdOperatingTimeCC = 1 is the named lower
    ''' limit for the relay operating interval.
    ''' </summary>
    Friend WithEvents listboxTypeCC As System.Windows.Forms.ListBox
    Friend WithEvents lbTypeCC As System.Windows.Forms.Label
    Friend WithEvents lbOperatingTimeCC As System.Windows.Forms.Label
    Friend WithEvents lbDelayOperationCC As System.Windows.Forms.Label
    Friend WithEvents btnSaveJrnEvnt As System.Windows.Forms.Button
    Friend WithEvents listChComLinkChnInd As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents fixChanCommWithRele As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents undockChanCommWithRele As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripForChsComms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cbCheckConf As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The 25 ToolStripTextBox fields are numbered 1 to 25 with no gap, though they are declared
    ''' out of order.
    ''' </summary>
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox5 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox7 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox8 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox9 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox10 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox11 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox13 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox14 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox15 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox12 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox16 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox17 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox18 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox19 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox20 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox25 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox24 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox23 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox22 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox21 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents numZoneSelectLast As System.Windows.Forms.Label
    ''' <summary>
    ''' countSecWaitLinkDevice is the remaining-seconds counter for this timer. As an Integer field
    ''' it starts at 0, so it has to be set before the timer starts if a countdown is to run.
    ''' </summary>
    Friend WithEvents Timer_IsLinkDevice As System.Windows.Forms.Timer
    Friend WithEvents btnDelAllKeys As System.Windows.Forms.Button
    Friend WithEvents chbConstWorkCC As System.Windows.Forms.CheckBox
    Friend WithEvents grbWorkCC As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripMenuInputNameDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ЗадатьНаименованиеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' At class level, Dim means Private. These fields keep their values between event handlers for
    ''' the life of the form.
    ''' </summary>
    Dim isChIndEnabled As Boolean
    Dim countSecWaitLinkDevice As Integer ' счетчик оставшихся секунд ожидания от прибора при подключении (для таймера Timer_IsLinkDevice)
    ''' <summary>
    ''' This array is declared without bounds, so it is Nothing until ReDim or an assignment.
    ''' Reading Length or an element before then throws NullReferenceException, and the same holds
    ''' for every other array field below.
    ''' </summary>
    Dim arrAllKeyChanInd() As PrjConstants.allKeyOfChIndType
    ''' <summary>
    ''' This field starts at 0, not -1. Before any click it therefore reads as channel number 0
    ''' rather than as one of the -1 "no value" markers such as noValue.
    ''' </summary>
    Dim lastNumChnIndClickMouse As Integer

#Region "перечисления ключей для запросов запись в панель"
    ''' <summary>
    ''' These hold strings in mask format. The Regex import at the top is noted as being for parsing
    ''' this format, and emptyMaska gives a full mask length of 50 characters.
    ''' </summary>
    Dim arrKeysMask() As String
    ''' <summary>
    ''' POO masks may use the shorter lenMaskConnectDevs length of 10 rather than the 50-character
    ''' mask length. Nothing shown here fixes which length these strings have.
    ''' </summary>
    Dim arrPOOMasks() As String
#End Region ' перечисления ключей для запросов запись в панель

#Region "описание для панели ppkp"
    ''' <summary>
    ''' There is one flag per additional panel, numbered 1–3 like AddPanel1–3, AddPanelForKeys1–3
    ''' and the addPanl1–3 string pairs. All three start False.
    ''' </summary>
    Dim isAddPanel1 As Boolean
    Dim isAddPanel2 As Boolean
    Dim isAddPanel3 As Boolean


    ''' <summary>
    ''' These limits are Const Integer, so anything sized from them is fixed at build time. If the
    ''' +1 in the note holds, 7 stands for six modules per relay block.
    ''' </summary>
    Const maxRelayModule As Integer = 7 ' кол-во модулей в одном блоке реле+1
    ''' <summary>
    ''' maxRele further down also equals 4 but is a separate constant. Changing one does not change
    ''' the other.
    ''' </summary>
    Const maxRelayNumber As Integer = 4  ' кол- во реле в одном модуле

    ' Все строки в формате mask 

    Const emptyMaska As String = "00000000000000000000000000000000000000000000000000" ' пустой 50-ти символьный формат mask

    ' Значения переменных "Конфигурации ППКП (с ПК)" по умолчанию
    Const numHighway_Default As Integer = 1  ' Номер линии RS-485 (1 или 2)
    ''' <summary>
    ''' The _Default constants form one set of starting values for the configuration.
    ''' maxLenTrans_Default sits at the lowest point of its 10–255 byte range. Because they are
    ''' Const, restoring defaults means copying these values back into the working fields.
    ''' </summary>
    Const encryption_Default As Integer = 0 '  Шифрование 0 - Нет, 1 - 1-й вариант, 2 - 2-й вариант
    Const maxLenTrans_Default As Integer = 10 '     Максимальная длина передачи (10-255 байт)
    Const timeLimDetectUnrespDev_Default As Integer = 2 '  Лимит времени обнаружения неотвечающего прибора
    Const numReTtransReqIfDevResp_Default As Integer = 2 ' Количество повтора запросов, в случае отсутствия ответа прибора

    ' Массив реле контролируемого блока реле
    Dim arrRelayModul_SwitchChans(,) As PrjConstants.typeChComm

    ' номер группы тревог
    Dim numGroupAlertsSource As Integer

#End Region ' описание для панели ppkp

#Region "типы контролируемых приборов и их наименование"   

    ''' <summary>
    ''' Device-type codes are not contiguous: 0–2, 5–9 and 50–52 have names, while 3, 4 and 10–49
    ''' have none here. An array indexed directly by type code would need 53 slots (0 to 52), most
    ''' of them unnamed.
    ''' </summary>
    Const typeReserve As Integer = 0
    Const typeMainPanel As Integer = 1
    Const typeAddPanel As Integer = 2
    ''' <summary>
    ''' Each of the two device types has two codes, one apart: the base code and then the repeater
    ''' code. For example, typeVectorMR is 7 and typeVectorMRRepeater is 8. The display strings mark
    ''' the pairs with the words ПОО and РТР.
    ''' </summary>
    Const typeVectorMP As Integer = 5
    Const typeVectorMPRepeater As Integer = 6
    Const typeVectorMR As Integer = 7
    Const typeVectorMRRepeater As Integer = 8
    Const typeRele As Integer = 9 ' блок реле
    ''' <summary>
    ''' The numeric suffix in these names is not the code: typeVctr_115 is 50 and typeVctAlert_114
    ''' is 51.
    ''' </summary>
    Const typeVctr_115 As Integer = 50
    Const typeVctAlert_114 As Integer = 51
    Const typeBlockWireSignProtect As Integer = 52

    ''' <summary>
    ''' notSelectDev is -1, the same value as noDevice, noValue, noValue_, keyNotFound and
    ''' сhanelError.
    ''' </summary>
    Const notSelectDev As Integer = -1 ' новое значение "ничего не выбрали"
    ' Наименование типа прибора
    Const typeReserveStr As String = "резерв"
    ''' <summary>
    ''' These are display names that pair by stem with the integer codes (typeMainPanel with
    ''' typeMainPanelStr, typeReleStr with typeRele). The text of typeVctAr2015Str names 115,
    ''' matching the typeVctr_115 constant rather than its own stem.
    ''' </summary>
    Const typeMainPanelStr As String = "Основная панель"
    Const typeAddPanelStr As String = "Дополнительная панель"
    Const typeVectorMPStr As String = "ВЕТТА-МП (в режиме ПОО)"
    Const typeVectorMPRepeaterStr As String = "ВЕТТА-МП (в режиме РТР)"
    Const typeVectorMRStr As String = "ВЕТТА-МР (в режиме ПОО)"
    Const typeVectorMRRepeaterStr As String = "ВЕТТА-МР (в режиме РТР)"
    Const typeReleStr As String = "Блок реле"
    Const typeImitatorPPKPStr As String = "Имитатор ППКП"
    Const typeVctAr2015Str As String = "ВС-ПК ВЕКТОР-115"
    Const typeVct116Str As String = "ВС-ПК ВЕКТОР-116"
    Const typeVctAlert2015Str As String = "ВС-ПК ВЕКТОР ОПОВЕЩЕНИЕ-114"
    Const typeBlockWireSignProtectStr As String = "БШСО"
#End Region ' типы контролируемых приборов и их наименование

#Region "типы состояния каналов коммутации"
    ''' <summary>
    ''' Channel states 0–8 form a contiguous range. Because 0 is chCommNotUse, an Integer state
    ''' array that has only been dimensioned (all zeros) reads as every channel unused.
    ''' </summary>
    Const chCommNotUse As Integer = 0
    Const allAssignChIndAbleDuty As Integer = 1
    Const ChInStateRemovOrDelayRelease As Integer = 2              ' При работе в режиме "Нет тревоги" изменяется на "Задержка включения"
    Const ChInStateAlarm As Integer = 3
    Const ChInStateFire As Integer = 4
    Const ChInStateWarning As Integer = 5
    Const ChNoInStateFault As Integer = 6
    Const ChInStateWorkedTechnAL As Integer = 7
    Const ChIsInStateNotRemov As Integer = 8
#End Region 'типы состояния каналов коммутации

#Region "параметры для реле при открытом релейном канале коммутации"
    ' время интервала работы реле
    Const minNpdOperatingTimeCC As Integer = 1

    ' эванопаты запрещенные для 53-ей конфигурации
#End Region ' переметры для реле при открытом релейном канале коммутации

#Region "перечисления типов услуг и каналов"
    ''' <summary>
    ''' This field is typed Object, so member access on it is late-bound and resolved at run time. A
    ''' misspelled member fails only when that line executes.
    ''' </summary>
    Public curObject As Object ' объект с характеристиками

    ' ключи контроллера
    Dim memListKey() As String  ' массив ключей из ШК контроллера
#End Region '  перечисления типов услуг и каналов

#Region "перечисление констант для элементов глобальных массивов"
    ''' <summary>
    ''' Several constants use -1 to mean "nothing". Because they share the value, a test against any
    ''' one of them also matches the others. Since 0 is a valid array index, -1 cannot be mistaken
    ''' for a real position.
    ''' </summary>
    Const noDevice As Integer = -1 ' нет прибора для выбора в массиве  
    Const noValue As Integer = -1 ' в массиве нет значения 

    ' заполняемая строка при проверке на вхождения в строку
    Const addPanl1 As String = "D41"
    ''' <summary>
    ''' Each panel has a "D"-prefixed and a bare form. A substring test with the bare form is
    ''' looser: "41" is found in "D41" and also in any other text containing 41, while "D41"
    ''' requires the prefix.
    ''' </summary>
    Const addPanl1_2 As String = "41"
    Const addPanl2 As String = "D42"
    Const addPanl2_2 As String = "42"
    Const addPanl3 As String = "D43"
    Const addPanl3_2 As String = "43"
#End Region ' перечисление констант для элементов глобальных массивов

#Region "объявление свойств по использованию размещенных каналов индикации в Testbox"
    ' Свойства: добавляет возможность изменения индекса элемента управления
    ' Назначение переменных: загоняем представление каналов в массив
    Public BtnChnIndBoxes() As System.Windows.Forms.Button
    ' --	Назначение: номер первой панели.
    ' --	0-   Основная(отображение каналов для основной панели). 1,2, . – отображение панелей расширения. 
    ' -------------------------------------------------------------------------------------------------------------------
    ' назначение: хранение ключей в массивах в настроечном мену
    Dim childSetting As setting

    'объявляем и подключаем дочернее окно
    Dim ColorChnIndLinkChComm() As Color  ' объявляем массив цветов для отображения канала индикации в данном канале комм прибора
    ''' <summary>
    ''' Boolean elements start False after ReDim, so every indication channel reads as not connected
    ''' until code sets it. ColorChnIndLinkChComm above holds the matching display colours.
    ''' </summary>
    Dim ISChnIndLinkChComm() As Boolean  ' Истинно, если канал индикации подключен к ключу

    ''' <summary>
    ''' These three fields are Protected rather than Dim, so classes derived from Main can also
    ''' reach these editor windows. Each one is Nothing until it is created.
    ''' </summary>
    Protected childKeys As Keys ' объявляем поле с редактированием ключей ПКП В-Вектор
    Protected childKeyEdit As KeyEdit ' объявляем поле с редактированием типа ключей ПКП В-Вектор
    Protected childDeviceNameEdit As DevicEdit ' объявляем поле с редактированием Наименования внешних приборов к ппкп

#End Region ' кол-во блоков в приборах

#Region "банки массивов типов приборов"

    ''' <summary>
    ''' The value is False, so the name's "do not show" is switched off and error messages are
    ''' shown. Setting it to True silences them wherever code tests this constant.
    ''' </summary>
    Const notShowMsgOnScr As Boolean = False ' показ на экране всех сообщений об ошибках

    ' Обнуление указателей при выборе нового канала связи 
    Dim selChnIndandZone As Color
    ''' <summary>
    ''' Despite its note, this is a String. It can hold only text, such as a control's name, found
    ''' during a pass over a collection, not a reference to the control itself.
    ''' </summary>
    Dim seekingLabel As String ' указатель на объект, найденный при проходе по коллекции 

    Const windJREvn As Integer = 6

    Const windReadWriteConf As Integer = 1

    ''' <summary>
    ''' A free address is 0, so a freshly dimensioned Integer address array reads as all addresses
    ''' free. maxNumZone just below is 18, the number of zn0–zn17 zone buttons.
    ''' </summary>
    Const isFreeAdrDev As Integer = 0 ' свободной адрес прибора в массиве свободных адрусов для ВЕКТОР-М  - 2015
    ' номер максимального управляющего ключа
    Const maxNumZone As Integer = 18 ' номер максимального управляющего ключа

    'индексы зон для добавления прибора в конкретную аппаратуру
    Const numDevInBegin2015 As Integer = 10

    ''' <summary>
    ''' The four numDevInBegin constants (2015, Alerts, POO, Mock) all equal 10 but are separate.
    ''' Each family can be changed without affecting the others.
    ''' </summary>
    Const numDevInBeginAlerts As Integer = 10
    'индексы зон для добавления прибора в конкретную аппаратуру
    Const numDevInBeginPOO As Integer = 10

    'индексы зон для добавления прибора в конкретную аппаратуру
    Const numDevInBeginMock As Integer = 10


#End Region ' банки массивов типов приборов


#Region "Переменные по каналам связи "

    ''' <summary>
    ''' New Boolean elements are False, which is the value of channelFree. A freshly dimensioned
    ''' array therefore shows every indication channel as free.
    ''' </summary>
    Dim arrChannelIndication() As Boolean     ' Истинно, если используется канал индикации

    Dim arrAddressVectAlerts() As typeAddrDevAndAdrPOO

    Dim arrSignZonesVect2015(,) As Integer


    ''' <summary>
    ''' Integer elements start at 0, the value of notKey. An unset cell therefore means that no key
    ''' belongs to that channel position.
    ''' </summary>
    Dim arrChanInd_Keys(,) As Integer           ' массив принадлежности ключей каналов индикации
    Dim arrIDKeys() As String

    ' переменные для показа нумерации канала индиикации в проверке каналов индикации
    Dim indxSelChInd As Integer

    ' введение переменных для формирования цветовой схемы Узла индикации в первой панели
    Dim arrBoolConct(,) As Object
    ''' <summary>
    ''' The elements are Object, so stored Booleans or Colors are boxed and converted back
    ''' implicitly when read. This works because the file compiles with Option Strict Off, which the
    ''' As-less colorError declaration below requires.
    ''' </summary>
    Dim arr2BoolConct(,) As Object ' контакты с двумя состояниями ключ - Индикация в панели

    ''' <summary>
    ''' Color is a structure, so each of these fields starts as the default Color, equal to
    ''' Color.Empty, until it is assigned a real colour.
    ''' </summary>
    Dim colorOff As Color  ' нормальное состояние 
    Dim colorZoneFree As Color  ' Зоны не занятые --->normal
    Dim colorOn As Color ' включено
    Dim colorSel As Color ' выделение в режиме Программирование при Загрузке конфигурации
    Dim colorSelChnIndOfKeys As Color ' выделение элемента при проверке коллекции каналов индикации в КА
    ''' <summary>
    ''' colorError has no As clause, so it is typed Object. Assigning a Color to it stores a boxed
    ''' copy.
    ''' </summary>
    Dim colorError 'состояние ошибка 

    ' каналы индикации всегда свободны 
    Const channelBusy As Boolean = True
    ''' <summary>
    ''' Because free is False, Not arr(i) reads as a free channel and a plain If arr(i) test means
    ''' the channel is busy.
    ''' </summary>
    Const channelFree As Boolean = False

    ''' <summary>
    ''' These are Const String status texts in Russian. Changing the wording changes every place
    ''' that shows them or compares against them.
    ''' </summary>
    Const isBusyAddrPoo As String = "Занят" ' адрес ппоо занят
    Const isFreeAddrPoo As String = "Свободен" ' адрес ппоо свободен

#End Region '  каналы связи 


#Region "перечисления номеров ключей, панелей, каналов, приборов"

    ''' <summary>
    ''' Key number 0 is reserved to mean "no key", so real key numbers start at 1. With maxKey at
    ''' 256, that allows keys 1 to 256 if maxKey is used as an inclusive upper bound.
    ''' </summary>
    Const notKey As Integer = 0     ' нет номера ключа 

    Const maxKey As Integer = 256     ' максимальное кол-во ключей в системе (новая конфигурация)

    ''' <summary>
    ''' maxPOO and maxDeviceForPOO are both 40, and maxDevice and maxNumChanl are both 50. Each pair
    ''' is two independent constants, so changing one limit leaves its twin as it was.
    ''' </summary>
    Const maxPOO As Integer = 40    ' максимальное кол-во пооф  в частности в вектор ПКП
    Const maxDevice As Integer = 50   ' максимльное кол-во приборов
    Const maxDeviceForPOO As Integer = 40   ' максимльное кол-во приборов подключено в ка
    Const maxInpPwr As Integer = 4    ' количесво входов питания
    Const maxRele As Integer = 4     ' количество релейных выходов

    Const maxNumChComm As Integer = 20     ' максимальный номер для канала коммутации
    ''' <summary>
    ''' The value 200 matches both indication-button sets, CI and CI_, which are numbered up to 200.
    ''' The CI_ set is laid out as 4 panels × 50 buttons.
    ''' </summary>
    Const maxNumChanlIndc As Integer = 200    ' максимальный номер для канала индикации
    Const maxNumChanl As Integer = 50 ' максимальный номер для нумерации приборов в панели управления


    ''' <summary>
    ''' emptyMaska above is 50 characters long, one character per tetrad. A tetrad is 4 bits, so a
    ''' full mask carries 50 × 4 = 200 bits, the same number as maxNumChanlIndc.
    ''' </summary>
    Const maxNumTetrInMask As Integer = 50 ' максимальное число тетрадей для mask
    ''' <summary>
    ''' If this length also counts tetrads, 10 × 4 gives 40 bits, equal to maxPOO and
    ''' maxDeviceForPOO.
    ''' </summary>
    Const lenMaskConnectDevs As Integer = 10 ' длина маски 

    '------------------------------------------------------------------------------
    Const noValue_ As Integer = -1  '  Пустая ячейка в массиве
    ''' <summary>
    ''' keyNotFound (-1) and notKey (0) are different values. -1 is the result of a failed lookup,
    ''' while 0 is the stored "no key" number. Mixing them makes an empty cell look like a found
    ''' key, or the reverse.
    ''' </summary>
    Const keyNotFound As Integer = -1  ' ключ не найдена
#End Region ' перечисления номеров ключей, панелей, каналов, приборов

#Region "перечисления номеров панелей"
    Dim isBlockChangIndxAdrDev As Boolean ' блокировка связи с новым адресом для КОММ  с ключом +

    ''' <summary>
    ''' Two declarations share this line through the ':' separator. zoneLinkChnInd is the Integer
    ''' array and ColorChnIndLinkKeys is the Color array.
    ''' </summary>
    Dim zoneLinkChnInd() As Integer : Dim ColorChnIndLinkKeys() As Color ' объявляем массив цветов для отображения канала индикации в данном канале комм ключей
    ''' <summary>
    ''' This is the key-side counterpart of ISChnIndLinkChComm. Both start all False once
    ''' dimensioned.
    ''' </summary>
    Dim ISChnIndLinkKeys() As Boolean  ' Истинно, если канал индикации подключен к ключу

#End Region '  перечисления номеров панелей

    ''' <summary>
    ''' The field holds a reference to one Button, not a copy. Changes made through it change that
    ''' control itself.
    ''' </summary>
    Dim tempButtn As Button

#Region "состояние канала связи"

    ''' <summary>
    ''' The first letter of these three names is Cyrillic, so a search typed with a Latin c will not
    ''' find them. Busy is 1, free is 0 and error is -1.
    ''' </summary>
    Const сhanelBusy As Integer = 1  ' канал занят
    Const сhanelNotBusy As Integer = 0  ' канал свободен
    Const сhanelError As Integer = -1  ' ошибка
#End Region '  состояние канала связи

#Region "для реле"
#Region "  номер свиетодиода  "
    ''' <summary>
    ''' Here "free" is 1, unlike isFreeAdrDev and сhanelNotBusy, where free is 0. A zero-filled
    ''' relay array therefore reads as isNotRele, not as free.
    ''' </summary>
    Const isFreeKK As Integer = 1  ' свободное К-К 
    Const isNotRele As Integer = 0

#End Region ' траектория реле
    ''' <summary>
    ''' This selection state for switching channels starts at 0 and False. Until assigned, it reads
    ''' as index 0 rather than as one of the -1 markers.
    ''' </summary>
    Dim numSelectIndx As Integer
    Dim numAttribtChanComm As Integer ' запись инд-ва выбранного КК в массив
    Dim isSelectNewFixedChComm As Boolean

#End Region '  для реле

End Class
