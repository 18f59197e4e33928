' Holds the field declarations of the designer-marked partial class for the main window: status
' strip, toolbar, dialogs, tab pages, list boxes, context menus and long runs of numbered buttons,
' plus the constants and state that the form's code shares. Controls are Friend WithEvents so that
' Handles clauses can bind their events. No other field has an initializer, so arrays start as
' Nothing, numbers as zero, Booleans as False and Colors as Color.Empty until code assigns them.
' The numeric constants give device type codes, subtype ranges, limits and sentinels, and several
' share one value, so a single code cannot always tell two constants apart.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer disposes whatever components were added to it when it is itself disposed, so
    ''' components registered here have their lifetime tied to the form's disposal.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents means that assigning a new instance to one of these fields detaches the
    ''' Handles-bound handlers from the old object and attaches them to the new one. Replacing a
    ''' control at run time therefore keeps its event wiring, while a control created but never
    ''' stored in the field gets none.
    ''' </summary>
    Friend WithEvents StatusStripMy As StatusStrip
    Friend WithEvents statusBarMy_1 As ToolStripStatusLabel
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents exitPRO As ToolStripButton
    Friend WithEvents AboutPRO As ToolStripButton
    Friend WithEvents setWindConf As ToolStripButton
    Friend WithEvents tsBtnReadConf As ToolStripButton
    Friend WithEvents tsBtnWriteConf As ToolStripButton
    Friend WithEvents tlstrMenuTop As ToolStrip
    Friend WithEvents ToolTipMy As ToolTip
    ''' <summary>
    ''' Qualified in full because System.Threading, imported above, has its own Timer, and the bare
    ''' name would be ambiguous alongside the Forms types used unqualified here. A Windows Forms
    ''' timer raises Tick on the UI thread, so its handler may touch controls directly.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents tabHelp As TabPage
    Friend WithEvents help As RichTextBox
    Friend WithEvents tabCtrlJrnEvnt As TabPage
    Friend WithEvents btnRefreshJrnEvnt As Button
    Friend WithEvents rtbJrnEvnt As RichTextBox
    Friend WithEvents tabKey As TabPage
    Friend WithEvents btnCodePortal As Button
    Friend WithEvents lbKey As Label
    Friend WithEvents btnDelKey As Button
    Friend WithEvents tabLinkPOO_Device As TabPage
    Friend WithEvents btnUnlinkPOO As Button
    Friend WithEvents btnLinkPOO As Button
    Friend WithEvents lbDevNotLinkPOO As Label
    Friend WithEvents listAddrDevUnlink As ListBox
    Friend WithEvents lbDevLinkPOO As Label
    Friend WithEvents listAddrDevLink As ListBox
    Friend WithEvents typeVectorAlertsLincks As Button
    Friend WithEvents typeVector2015Lincks As Button
    Friend WithEvents listAddrPOOFLink As ListBox
    Friend WithEvents lbPOO As Label
    Friend WithEvents typePOOLincks As Button
    Friend WithEvents tabReadWriteConf As TabPage
    Friend WithEvents btnRecording As Button
    Friend WithEvents btnReading As Button
    Friend WithEvents tabCtrlConf As TabPage
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents selTypPOO As RadioButton
    Friend WithEvents selTypMosk As RadioButton
    Friend WithEvents selTypVectAlerts As RadioButton
    Friend WithEvents selTypVectAR As RadioButton
    Friend WithEvents listAdrTypDevMask As ListBox
    Friend WithEvents labAddrDevice As Label
    Friend WithEvents AddPanel2 As Panel
    ''' <summary>
    ''' Eight buttons, CI150 down to CI143, are declared in descending order. The trailing number in
    ''' the name, not the declaration order, identifies each one.
    ''' </summary>
    Friend WithEvents CI150 As Button
    Friend WithEvents CI149 As Button
    Friend WithEvents CI148 As Button
    Friend WithEvents CI147 As Button
    Friend WithEvents CI146 As Button
    Friend WithEvents CI145 As Button
    Friend WithEvents CI144 As Button
    Friend WithEvents CI143 As Button
    Friend WithEvents panelWait As Panel
    Friend WithEvents rbWait200ms As RadioButton
    Friend WithEvents rbWait50ms As RadioButton
    Friend WithEvents panelSelNLine As Panel
    Friend WithEvents rbNlineIs2 As RadioButton
    Friend WithEvents rbNlineIs1 As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents showLinkDevZoneWithChInd As Button
    Friend WithEvents showLinkChIndWithDevZone As Button
    Friend WithEvents listKey As ListBox
    Friend WithEvents Button253 As Button
    Friend WithEvents btnAddKeys As Button
    Friend WithEvents Button256 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents curNumZone As Label
    Friend WithEvents curAdrDev As Label
    Friend WithEvents ContextMenuStripChanelIndic As ContextMenuStrip
    Friend WithEvents ToolStripMenuItemUndock As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemFix As ToolStripMenuItem
    Friend WithEvents ContextMenuStripForDevice As ContextMenuStrip
    Friend WithEvents ToolStripMenuItemDel As ToolStripMenuItem
    Friend WithEvents fixChanIndWithKeys As ToolStripMenuItem
    Friend WithEvents undockChanIndWithKeys As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemUndockAllZones As ToolStripMenuItem
    Friend WithEvents ОткрепитьВсеЗоныПрибораToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStripForKeys As ContextMenuStrip
    Friend WithEvents ToolStripMenuItemDelKey As ToolStripMenuItem
    Friend WithEvents ДобавитьКлючToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tabGroupsAlerts As TabPage
    ''' <summary>
    ''' Each index 0 through 7 has one Label, one ListBox and one control named pnlGroupsAlerts, and
    ''' that last control is declared as a Button. Code that walks the eight groups has to match the
    ''' three fields by their shared suffix.
    ''' </summary>
    Friend WithEvents lbGroupsAlerts3 As Label
    Friend WithEvents lboxGroupsAlerts3 As ListBox
    Friend WithEvents pnlGroupsAlerts3 As Button
    Friend WithEvents lbGroupsAlerts2 As Label
    Friend WithEvents lboxGroupsAlerts2 As ListBox
    Friend WithEvents lbGroupsAlerts1 As Label
    Friend WithEvents lboxGroupsAlerts1 As ListBox
    Friend WithEvents pnlGroupsAlerts2 As Button
    Friend WithEvents pnlGroupsAlerts1 As Button
    Friend WithEvents lboxGroupsAlerts0 As ListBox
    Friend WithEvents lbGroupsAlerts0 As Label
    Friend WithEvents pnlGroupsAlerts0 As Button
    Friend WithEvents lbGroupsAlerts7 As Label
    Friend WithEvents lboxGroupsAlerts7 As ListBox
    Friend WithEvents pnlGroupsAlerts7 As Button
    Friend WithEvents lbGroupsAlerts6 As Label
    Friend WithEvents lboxGroupsAlerts6 As ListBox
    Friend WithEvents lbGroupsAlerts5 As Label
    Friend WithEvents lboxGroupsAlerts5 As ListBox
    Friend WithEvents pnlGroupsAlerts6 As Button
    Friend WithEvents pnlGroupsAlerts5 As Button
    Friend WithEvents lboxGroupsAlerts4 As ListBox
    Friend WithEvents lbGroupsAlerts4 As Label
    Friend WithEvents pnlGroupsAlerts4 As Button
    Friend WithEvents tabRele As TabPage
    Friend WithEvents AddPanelForCC2 As Panel
    ''' <summary>
    ''' Thirty-seven buttons, CI_150_ down to CI_114_, are declared in descending order with a
    ''' trailing underscore. This keeps them apart from the CI143 to CI150 set above, which shares
    ''' some of the same numbers.
    ''' </summary>
    Friend WithEvents CI_150_ As Button
    Friend WithEvents CI_149_ As Button
    Friend WithEvents CI_148_ As Button
    Friend WithEvents CI_147_ As Button
    Friend WithEvents CI_146_ As Button
    Friend WithEvents CI_145_ As Button
    Friend WithEvents CI_144_ As Button
    Friend WithEvents CI_143_ As Button
    Friend WithEvents CI_142_ As Button
    Friend WithEvents CI_141_ As Button
    Friend WithEvents CI_140_ As Button
    Friend WithEvents CI_139_ As Button
    Friend WithEvents CI_138_ As Button
    Friend WithEvents CI_137_ As Button
    Friend WithEvents CI_136_ As Button
    Friend WithEvents CI_135_ As Button
    Friend WithEvents CI_134_ As Button
    Friend WithEvents CI_133_ As Button
    Friend WithEvents CI_132_ As Button
    Friend WithEvents CI_131_ As Button
    Friend WithEvents CI_130_ As Button
    Friend WithEvents CI_129_ As Button
    Friend WithEvents CI_128_ As Button
    Friend WithEvents CI_127_ As Button
    Friend WithEvents CI_126_ As Button
    Friend WithEvents CI_125_ As Button
    Friend WithEvents CI_124_ As Button
    Friend WithEvents CI_123_ As Button
    Friend WithEvents CI_122_ As Button
    Friend WithEvents CI_121_ As Button
    Friend WithEvents CI_120_ As Button
    Friend WithEvents CI_119_ As Button
    Friend WithEvents CI_118_ As Button
    Friend WithEvents CI_117_ As Button
    Friend WithEvents CI_116_ As Button
    Friend WithEvents CI_115_ As Button
    Friend WithEvents CI_114_ As Button
    ''' <summary>
    ''' Button376 through Button411 make a contiguous run of 36 buttons, followed by ListBox2 and
    ''' Panel5.
    ''' </summary>
    Friend WithEvents Button376 As Button
    Friend WithEvents Button377 As Button
    Friend WithEvents Button378 As Button
    Friend WithEvents Button379 As Button
    Friend WithEvents Button380 As Button
    Friend WithEvents Button381 As Button
    Friend WithEvents Button382 As Button
    Friend WithEvents Button383 As Button
    Friend WithEvents Button384 As Button
    Friend WithEvents Button385 As Button
    Friend WithEvents Button386 As Button
    Friend WithEvents Button387 As Button
    Friend WithEvents Button388 As Button
    Friend WithEvents Button389 As Button
    Friend WithEvents Button390 As Button
    Friend WithEvents Button391 As Button
    Friend WithEvents Button392 As Button
    Friend WithEvents Button393 As Button
    Friend WithEvents Button394 As Button
    Friend WithEvents Button395 As Button
    Friend WithEvents Button396 As Button
    Friend WithEvents Button397 As Button
    Friend WithEvents Button398 As Button
    Friend WithEvents Button399 As Button
    Friend WithEvents Button400 As Button
    Friend WithEvents Button401 As Button
    Friend WithEvents Button402 As Button
    Friend WithEvents Button403 As Button
    Friend WithEvents Button404 As Button
    Friend WithEvents Button405 As Button
    Friend WithEvents Button406 As Button
    Friend WithEvents Button407 As Button
    Friend WithEvents Button408 As Button
    Friend WithEvents Button409 As Button
    Friend WithEvents Button410 As Button
    Friend WithEvents Button411 As Button
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Panel5 As Panel
    ''' <summary>
    ''' Button412 through Button455 make a contiguous run of 44 buttons.
    ''' </summary>
    Friend WithEvents Button412 As Button
    Friend WithEvents Button413 As Button
    Friend WithEvents Button414 As Button
    Friend WithEvents Button415 As Button
    Friend WithEvents Button416 As Button
    Friend WithEvents Button417 As Button
    Friend WithEvents Button418 As Button
    Friend WithEvents Button419 As Button
    Friend WithEvents Button420 As Button
    Friend WithEvents Button421 As Button
    Friend WithEvents Button422 As Button
    Friend WithEvents Button423 As Button
    Friend WithEvents Button424 As Button
    Friend WithEvents Button425 As Button
    Friend WithEvents Button426 As Button
    Friend WithEvents Button427 As Button
    Friend WithEvents Button428 As Button
    Friend WithEvents Button429 As Button
    Friend WithEvents Button430 As Button
    Friend WithEvents Button431 As Button
    Friend WithEvents Button432 As Button
    Friend WithEvents Button433 As Button
    Friend WithEvents Button434 As Button
    Friend WithEvents Button435 As Button
    Friend WithEvents Button436 As Button
    Friend WithEvents Button437 As Button
    Friend WithEvents Button438 As Button
    Friend WithEvents Button439 As Button
    Friend WithEvents Button440 As Button
    Friend WithEvents Button441 As Button
    Friend WithEvents Button442 As Button
    Friend WithEvents Button443 As Button
    Friend WithEvents Button444 As Button
    Friend WithEvents Button445 As Button
    Friend WithEvents Button446 As Button
    Friend WithEvents Button447 As Button
    Friend WithEvents Button448 As Button
    Friend WithEvents Button449 As Button
    Friend WithEvents Button450 As Button
    Friend WithEvents Button451 As Button
    Friend WithEvents Button452 As Button
    Friend WithEvents Button453 As Button
    Friend WithEvents Button454 As Button
    Friend WithEvents Button455 As Button
    ''' <summary>
    ''' Button802 through Button811 make 10 buttons, and after ListBox3 and Panel13 come Button812
    ''' through Button861, a contiguous run of 50.
    ''' </summary>
    Friend WithEvents Button802 As Button
    Friend WithEvents Button803 As Button
    Friend WithEvents Button804 As Button
    Friend WithEvents Button805 As Button
    Friend WithEvents Button806 As Button
    Friend WithEvents Button807 As Button
    Friend WithEvents Button808 As Button
    Friend WithEvents Button809 As Button
    Friend WithEvents Button810 As Button
    Friend WithEvents Button811 As Button
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Button812 As Button
    Friend WithEvents Button813 As Button
    Friend WithEvents Button814 As Button
    Friend WithEvents Button815 As Button
    Friend WithEvents Button816 As Button
    Friend WithEvents Button817 As Button
    Friend WithEvents Button818 As Button
    Friend WithEvents Button819 As Button
    Friend WithEvents Button820 As Button
    Friend WithEvents Button821 As Button
    Friend WithEvents Button822 As Button
    Friend WithEvents Button823 As Button
    Friend WithEvents Button824 As Button
    Friend WithEvents Button825 As Button
    Friend WithEvents Button826 As Button
    Friend WithEvents Button827 As Button
    Friend WithEvents Button828 As Button
    Friend WithEvents Button829 As Button
    Friend WithEvents Button830 As Button
    Friend WithEvents Button831 As Button
    Friend WithEvents Button832 As Button
    Friend WithEvents Button833 As Button
    Friend WithEvents Button834 As Button
    Friend WithEvents Button835 As Button
    Friend WithEvents Button836 As Button
    Friend WithEvents Button837 As Button
    Friend WithEvents Button838 As Button
    Friend WithEvents Button839 As Button
    Friend WithEvents Button840 As Button
    Friend WithEvents Button841 As Button
    Friend WithEvents Button842 As Button
    Friend WithEvents Button843 As Button
    Friend WithEvents Button844 As Button
    Friend WithEvents Button845 As Button
    Friend WithEvents Button846 As Button
    Friend WithEvents Button847 As Button
    Friend WithEvents Button848 As Button
    Friend WithEvents Button849 As Button
    Friend WithEvents Button850 As Button
    Friend WithEvents Button851 As Button
    Friend WithEvents Button852 As Button
    Friend WithEvents Button853 As Button
    Friend WithEvents Button854 As Button
    Friend WithEvents Button855 As Button
    Friend WithEvents Button856 As Button
    Friend WithEvents Button857 As Button
    Friend WithEvents Button858 As Button
    Friend WithEvents Button859 As Button
    Friend WithEvents Button860 As Button
    Friend WithEvents Button861 As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents listboxTypeCC As ListBox
    Friend WithEvents lbTypeCC As Label
    Friend WithEvents lbOperatingTimeCC As Label
    Friend WithEvents lbDelayOperationCC As Label
    Friend WithEvents btnSaveJrnEvnt As Button
    Friend WithEvents listChComLinkChnInd As ListBox
    Friend WithEvents Label9 As Label
    Friend WithEvents fixChanCommWithRele As ToolStripMenuItem
    Friend WithEvents undockChanCommWithRele As ToolStripMenuItem
    Friend WithEvents ContextMenuStripForChsComms As ContextMenuStrip
    Friend WithEvents Label22 As Label
    Friend WithEvents cbCheckConf As CheckBox
    ''' <summary>
    ''' Thirty-two zone buttons are declared in interleaved order (14, 10, 6, 2, 17 and so on).
    ''' Their suffixes cover 0, 1, 2, 5, 6, 9, 10, 13, 14, 17 and every value from 30 to 51.
    ''' Anything that needs zone order must parse the number in the name, because the declaration
    ''' order is not numeric.
    ''' </summary>
    Friend WithEvents zn14Vc2015_ As Button
    Friend WithEvents zn10Vc2015_ As Button
    Friend WithEvents zn6Vc2015_ As Button
    Friend WithEvents zn2Vc2015_ As Button
    Friend WithEvents zn17Vc2015_ As Button
    Friend WithEvents zn13Vc2015_ As Button
    Friend WithEvents zn9Vc2015_ As Button
    Friend WithEvents zn5Vc2015_ As Button
    Friend WithEvents zn1Vc2015_ As Button
    Friend WithEvents zn0Vc2015_ As Button
    Friend WithEvents zn48Vc2015_ As Button
    Friend WithEvents zn44Vc2015_ As Button
    Friend WithEvents zn47Vc2015_ As Button
    Friend WithEvents zn43Vc2015_ As Button
    Friend WithEvents zn46Vc2015_ As Button
    Friend WithEvents zn42Vc2015_ As Button
    Friend WithEvents zn49Vc2015_ As Button
    Friend WithEvents zn45Vc2015_ As Button
    Friend WithEvents zn41Vc2015_ As Button
    Friend WithEvents zn40Vc2015_ As Button
    Friend WithEvents zn38Vc2015_ As Button
    Friend WithEvents zn34Vc2015_ As Button
    Friend WithEvents zn37Vc2015_ As Button
    Friend WithEvents zn33Vc2015_ As Button
    Friend WithEvents zn36Vc2015_ As Button
    Friend WithEvents zn32Vc2015_ As Button
    Friend WithEvents zn39Vc2015_ As Button
    Friend WithEvents zn35Vc2015_ As Button
    Friend WithEvents zn31Vc2015_ As Button
    Friend WithEvents zn30Vc2015_ As Button
    Friend WithEvents zn50Vc2015_ As Button
    Friend WithEvents zn51Vc2015_ As Button

    ''' <summary>
    ''' Declared As Object, so member calls on it are late-bound and resolve only at run time.
    ''' </summary>
    Private FirstStartPro As Object
    Private isChIndEnabled As Boolean
    Private countSecWaitLinkDevice As Integer
    ''' <summary>
    ''' This array starts as Nothing, so it must be sized with ReDim before any element is read or
    ''' written.
    ''' </summary>
    Private arrAllKeyChanInd() As PrjConstants.allKeyOfChIndType
    ''' <summary>
    ''' An Integer field starts at 0, not at the -1 sentinels declared below. Until it is assigned,
    ''' a zero here cannot be told apart from a real index 0.
    ''' </summary>
    Private lastNumChnIndClickMouse As Integer
    Private arrKeysMask() As String
    Private arrPOOMasks() As String
    Private isAddPanel1 As Boolean
    Private isAddPanel2 As Boolean
    Private isAddPanel3 As Boolean
    ''' <summary>
    ''' maxRelayModule and maxCountRM_MJ are both 7, and maxRelayNumber matches maxRele and
    ''' maxInpPwr at 4.
    ''' </summary>
    Private Const maxRelayModule As Integer = 7
    Private Const maxRelayNumber As Integer = 4
    Private Const maxCountRM_MJ As Integer = 7
    Private Const maxNumDevice As Integer = 50
    ''' <summary>
    ''' The string is 50 characters long, the same as maxNumDevice and maxNumTetrInMask.
    ''' </summary>
    Private Const emptyMaska As String = "00000000000000000000000000000000000000000000000000"
    ''' <summary>
    ''' These five constants give the starting values 1, 0, 10, 2 and 2 for the settings their names
    ''' carry.
    ''' </summary>
    Private Const numHighway_Default As Integer = 1
    Private Const encryption_Default As Integer = 0
    Private Const maxLenTrans_Default As Integer = 10
    Private Const timeLimDetectUnrespDev_Default As Integer = 2
    Private Const numReTtransReqIfDevResp_Default As Integer = 2
    ''' <summary>
    ''' A two-dimensional array that is Nothing until it is sized. Both bounds must be set in one
    ''' ReDim before any cell is used.
    ''' </summary>
    Private arrRelayModul_SwitchChans(,) As PrjConstants.typeChComm
    Private numGroupAlertsSource As Integer
    ''' <summary>
    ''' Small type codes from 0 to 12. Values 3 and 4 are skipped, and the next code declared is 49.
    ''' </summary>
    Private Const typeReserve As Integer = 0
    Private Const typeMainPanel As Integer = 1
    Private Const typeAddPanel As Integer = 2
    Private Const typeVectorMP As Integer = 5
    Private Const typeVectorMPRepeater As Integer = 6
    Private Const typeVectorMR As Integer = 7
    Private Const typeVectorMRRepeater As Integer = 8
    Private Const typeRele As Integer = 9
    Private Const typeblockElectrKeys As Integer = 10
    Private Const typeTextInfDisplay As Integer = 11
    ''' <summary>
    ''' 1100 to 1119 equals typeTextInfDisplay × 100 plus 0 to 19, and 1120 to 1199 continues the
    ''' same base with 20 to 99. Together the two ranges cover 11 × 100 + 0 through 11 × 100 + 99
    ''' with no overlap.
    ''' </summary>
    Private Const typeTextInfDisplayMin1 As Integer = 1100
    Private Const typeTextInfDisplayMax1 As Integer = 1119
    Private Const typeInfDisplDeviceMin1 As Integer = 1120
    Private Const typeInfDisplDeviceMax1 As Integer = 1199
    Private Const typeCommunicGSMOrEthernet As Integer = 12
    Private Const typeImitatorPPKP As Integer = 49
    ''' <summary>
    ''' typeDevice_50, typeVctAr2015 and typeVctr_120_typ50 are all 50. A test against one of them
    ''' is therefore true for the others, and only the subtype ranges below separate them.
    ''' </summary>
    Private Const typeDevice_50 As Integer = 50
    Private Const typeVctAr2015 As Integer = 50
    Private Const typeVctr_116 As Integer = 54
    Private Const typeVctAlert_114 As Integer = 51
    Private Const typeBlockWireSignProtect As Integer = 52
    Private Const typeVctr_AP250_or_AP220 As Integer = 53
    Private Const typeVctr_120_typ50 As Integer = 50
    Private Const typeVctr_120_typ55 As Integer = 55
    ''' <summary>
    ''' Under type 50 the subtype ranges are 1–9, 10–19 and 20–29, which do not overlap, so a
    ''' subtype of 0 falls in none of them. Under type 55 the two ranges are 0–19 and 20–39.
    ''' </summary>
    Private Const subTypeVctr_115_typ50MinSubTyp As Integer = 1
    Private Const subTypeVctr_115_typ50MaxSubTyp As Integer = 9
    Private Const subTypeVctr_116_typ50MinSubTyp As Integer = 10
    Private Const subTypeVctr_116_typ50MaxSubTyp As Integer = 19
    Private Const subTypeVctr_120_typ50MinSubTyp As Integer = 20
    Private Const subTypeVctr_120_typ50MaxSubTyp As Integer = 29
    Private Const subTypeVctr_120_typ55MinSubTyp As Integer = 0
    Private Const subTypeVctr_120_typ55MaxSubTyp As Integer = 19
    Private Const subTypeVctr_120_typ55MinSubTyp2 As Integer = 20
    Private Const subTypeVctr_120_typ55MaxSubTyp2 As Integer = 39
    ''' <summary>
    ''' Each combined code equals type × 100 plus a subtype. For example, 50 × 100 + 20 = 5020 and
    ''' 50 × 100 + 29 = 5029 match the type-50 subtype range 20–29, and 55 × 100 + 0 = 5500 through
    ''' 5519 match type-55 subtypes 0–19. Likewise 5350 and 5320 are 53 × 100 plus 50 and plus 20.
    ''' </summary>
    Private Const typeVctr_AP250 As Integer = 5350
    Private Const typeVctr_AP220 As Integer = 5320
    Private Const typeVctr_120min1 As Integer = 5020
    Private Const typeVctr_120max1 As Integer = 5029
    Private Const typeVctr_120min2 As Integer = 5500
    Private Const typeVctr_120max2 As Integer = 5519
    ''' <summary>
    ''' 55555 lies outside every min/max range declared here, the highest of which ends at 5519, so
    ''' it cannot collide with a real combined code.
    ''' </summary>
    Private Const typeunKnownDevice As Integer = 55555
    ''' <summary>
    ''' notSelectDev, noDevice, noValue, noValue_ and keyNotFound all equal -1. Any of them can be
    ''' tested against any other, but only an explicit assignment ever puts -1 into an Integer
    ''' field.
    ''' </summary>
    Private Const notSelectDev As Integer = -1
    ''' <summary>
    ''' Display strings paired by name stem with the type code constants above. The strings
    ''' themselves carry no code, so the pairing from code to text lives only in whatever code
    ''' selects between them.
    ''' </summary>
    Private Const unKnownDevice As String = "Неизвестное устройство"
    Private Const typeReserveStr As String = "резерв"
    Private Const typeMainPanelStr As String = "Основная панель"
    Private Const typeAddPanelStr As String = "Дополнительная панель"
    Private Const typeVectorMPStr As String = "ВЕТТА-МП (в режиме ПОО)"
    Private Const typeVectorMPRepeaterStr As String = "ВЕТТА-МП (в режиме РТР)"
    Private Const typeVectorMRStr As String = "ВЕТТА-МР (в режиме ПОО)"
    Private Const typeVectorMRRepeaterStr As String = "ВЕТТА-МР (в режиме РТР)"
    Private Const typeReleStr As String = "Блок реле"
    Private Const typeblockElectrKeysStr As String = "Блок электронных ключей"
    Private Const typeTextInfDisplayStr As String = "ВС-УРС ВЕКТОР"
    Private Const typeInfDisplDeviceStr As String = "Устройство отображения"
    Private Const typeVctr_AP250Str As String = "ВС ВЕКТОР-АП250"
    Private Const typeVctr_AP220Str As String = "ВС ВЕКТОР-АП220"
    Private Const typeVctr_120Str As String = "ВС-ПК ВЕКТОР-120"
    Private Const typeCommunicGSMOrEthernetStr As String = "Коммуникатор GSM/Ethernet"
    Private Const typeImitatorPPKPStr As String = "Имитатор ППКП"
    Private Const typeVctAr2015Str As String = "ВС-ПК ВЕКТОР-115"
    Private Const typeVct116Str As String = "ВС-ПК ВЕКТОР-116"
    Private Const typeVctAlert2015Str As String = "ВС-ВЕКТОР-ОПОВЕЩЕНИЕ"
    Private Const typeBlockWireSignProtectStr As String = "БШСО"
    ''' <summary>
    ''' Nine consecutive codes, 0 through 8, with 0 meaning the channel is not in use. A zero-filled
    ''' Integer array therefore reads as all channels unused.
    ''' </summary>
    Private Const chCommNotUse As Integer = 0
    Private Const allAssignChIndAbleDuty As Integer = 1
    Private Const ChInStateRemovOrDelayRelease As Integer = 2
    Private Const ChInStateAlarm As Integer = 3
    Private Const ChInStateFire As Integer = 4
    Private Const ChInStateWarning As Integer = 5
    Private Const ChNoInStateFault As Integer = 6
    Private Const ChInStateWorkedTechnAL As Integer = 7
    Private Const ChIsInStateNotRemov As Integer = 8
    ''' <summary>
    ''' An inclusive range from 1 to 60000. A zero value, which is the Integer default, falls
    ''' outside it.
    ''' </summary>
    Private Const minNpdOperatingTimeCC As Integer = 1
    Private Const maxNpdOperatingTimeCC As Integer = 60000
    ''' <summary>
    ''' 53 is the same value as typeVctr_AP250_or_AP220.
    ''' </summary>
    Private Const excludingNumTypeDevice As Integer = 53
    ''' <summary>
    ''' General zone numbers per device kind: 21, 22, 51 and 4. All of them fit within maxNumZone,
    ''' which is 52.
    ''' </summary>
    Private Const numGeneralZoneAP220 As Integer = 21
    Private Const numGeneralZoneVector120 As Integer = 22
    Private Const numGeneralZoneAP250 As Integer = 51
    Private Const numGeneralZoneVectorAlert As Integer = 4
    Private Const zoneTotalStr As String = "Z*"
    ''' <summary>
    ''' Public and typed As Object, so any caller can replace it, and members reached through it are
    ''' late-bound.
    ''' </summary>
    Public curObject As Object
    Private memListKey() As String
    Private Const noDevice As Integer = -1
    Private Const noValue As Integer = -1
    ''' <summary>
    ''' Each pair gives the same panel number with and without the leading "D", for example "D41"
    ''' and "41". Code comparing against one form will not match text written in the other.
    ''' </summary>
    Private Const addPanl1 As String = "D41"
    Private Const addPanl1_2 As String = "41"
    Private Const addPanl2 As String = "D42"
    Private Const addPanl2_2 As String = "42"
    Private Const addPanl3 As String = "D43"
    Private Const addPanl3_2 As String = "43"
    ''' <summary>
    ''' A public array of Buttons that stays Nothing until sized and filled. Its elements are plain
    ''' references, so storing a button here does not wire its events.
    ''' </summary>
    Public BtnChnIndBoxes() As Button
    Private childSetting As setting
    ''' <summary>
    ''' Paired Color and Boolean arrays. These declarations do not tie their lengths together, so
    ''' each pair has to be resized together to keep indexes aligned.
    ''' </summary>
    Private ColorChnIndLinkChComm() As Color
    Private ISChnIndLinkChComm() As Boolean
    ''' <summary>
    ''' Protected, so forms derived from Main_Form can read and replace these child-window
    ''' references.
    ''' </summary>
    Protected childKeys As Keys
    Protected childKeyEdit As KeyEdit
    Protected childDeviceNameEdit As DevicEdit
    ''' <summary>
    ''' A compile-time True, so any branch testing it picks the same side on every run.
    ''' </summary>
    Private Const notShowMsgOnScr As Boolean = True
    Private selChnIndandZone As Color
    Private seekingLabel As String
    Private Const windJREvn As Integer = 6
    Private Const windReadWriteConf As Integer = 1
    ''' <summary>
    ''' Equal to the Integer default of 0, so an address array just sized with ReDim reads as
    ''' entirely free.
    ''' </summary>
    Private Const isFreeAdrDev As Integer = 0
    Private Const maxNumZone As Integer = 52
    ''' <summary>
    ''' Each of the four starting counts is 10.
    ''' </summary>
    Private Const numDevInBegin2015 As Integer = 10
    Private Const numDevInBeginAlerts As Integer = 10
    Private Const numDevInBeginPOO As Integer = 10
    Private Const numDevInBeginMock As Integer = 10

#Region "Переменные класса меню настроек"
    ''' <summary>
    ''' Boolean elements start as False once the array is sized.
    ''' </summary>
    Dim arrChannelIndication() As Boolean

    Dim arrAddressVectAlerts() As typeAddrDevAndAdrPOO
    ''' <summary>
    ''' Two-dimensional and Nothing until a ReDim sets both bounds.
    ''' </summary>
    Dim arrSignZonesVect2015(,) As Integer

    ''' <summary>
    ''' notKey is 0, the same as the Integer default, so every cell reads as notKey right after the
    ''' array is sized.
    ''' </summary>
    Dim arrChanInd_Keys(,) As Integer
    Dim arrIDKeys() As String
    Dim indxSelChInd As Integer

#End Region


#Region "Переменные класса меню упр-я"
    ''' <summary>
    ''' With no As clause these are Object arrays under Option Strict Off, so each element holds any
    ''' value and is late-bound when used.
    ''' </summary>
    Dim arrBoolConct(,)
    Dim arr2BoolConct(,)

    ''' <summary>
    ''' Colors are structures, so until they are assigned each holds Color.Empty, not a visible
    ''' colour.
    ''' </summary>
    Dim colorOff As Drawing.Color
    Dim colorZoneFree As Drawing.Color

    Dim colorOn As Drawing.Color
    Dim colorSel As Drawing.Color
    Dim colorSelChnIndOfKeys As Drawing.Color
    ''' <summary>
    ''' No As clause, so its type is Object and a Color assigned to it is boxed.
    ''' </summary>
    Dim colorError


    ''' <summary>
    ''' Boolean busy/free flags. The Integer forms сhanelBusy and сhanelNotBusy below use 1 and 0
    ''' for the same idea, so the two sets cannot be compared directly.
    ''' </summary>
    Const channelBusy As Boolean = True
    Const channelFree As Boolean = False

    ''' <summary>
    ''' Display text for address status, compared as whole strings.
    ''' </summary>
    Const isBusyAddrPoo As String = "Занят"
    Const isFreeAddrPoo As String = "Свободен"

    Const notKey As Integer = 0
    ''' <summary>
    ''' maxPOO and maxDeviceForPOO are both 40, and maxDevice equals maxNumDevice at 50.
    ''' </summary>
    Const maxPOO As Integer = 40
    Const maxDevice As Integer = 50
    Const maxDeviceForPOO As Integer = 40

    Const maxInpPwr As Integer = 4
    Const maxRele As Integer = 4
    ''' <summary>
    ''' maxNumChComm is 20, while maxNumChanl and maxNumTetrInMask are 50, the same as the length of
    ''' emptyMaska.
    ''' </summary>
    Const maxNumChComm As Integer = 20
    Const maxNumChanl As Integer = 50
    Const maxNumTetrInMask As Integer = 50
    ''' <summary>
    ''' A length of 10, the same value as the numDevInBegin constants.
    ''' </summary>
    Const lenMaskConnectDevs As Integer = 10

    Const noValue_ As Integer = -1

    Const keyNotFound As Integer = -1


    ''' <summary>
    ''' Starts as False, so index changes are not blocked until code sets it.
    ''' </summary>
    Dim isBlockChangIndxAdrDev As Boolean

#End Region

    ''' <summary>
    ''' An Integer array that is Nothing until sized. Its elements then start at 0, not at the -1
    ''' sentinel.
    ''' </summary>
    Private zoneLinkChnInd() As Integer
    Private ColorChnIndLinkKeys() As Color
    Private ISChnIndLinkKeys() As Boolean
    ''' <summary>
    ''' A Button reference that starts as Nothing, so it must be checked or assigned before any
    ''' member is used.
    ''' </summary>
    Private tempButtn As Button
    ''' <summary>
    ''' The first letter of these three names is the Cyrillic с, so references must use that
    ''' character; a Latin c names a different identifier. The values are 1 for busy, 0 for not busy
    ''' and -1 for error.
    ''' </summary>
    Private Const сhanelBusy As Integer = 1
    Private Const сhanelNotBusy As Integer = 0
    Private Const сhanelError As Integer = -1
    ''' <summary>
    ''' isFreeKK is 1, unlike isFreeAdrDev's 0, so a freshly zeroed array does not read as free
    ''' under this constant. isNotRele is 0 and does match that default.
    ''' </summary>
    Private Const isFreeKK As Integer = 1
    Private Const isNotRele As Integer = 0
    ''' <summary>
    ''' Both start at 0 and hold no sentinel until they are assigned.
    ''' </summary>
    Private numSelectIndx As Integer
    Private numAttribtChanComm As Integer
    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Private isSelectNewFixedChComm As Boolean

End Class
