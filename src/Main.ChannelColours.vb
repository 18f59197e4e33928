' Colours the channel indicators CI1 to CI200 from the table
' PrjConstants.configDateDevice.sectionChInd and sets a tooltip naming each one's device and zone.
' ShowActualInfPanels refreshes all 200, and the three Add methods refresh 51–100, 101–150 and
' 151–200. Each line passes a control and its number to SetColorChInd, which reads entry number-1,
' sets the tooltip, and returns colorOn for an occupied channel or colorOff for a free one. The
' SetColorZone overloads derive a colour from a control's current back colour or from a table
' entry. The table must be loaded first; while sectionChInd is Nothing the colour functions return
' an empty Color.
Imports Microsoft.Win32

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes every indicator, with one SetColorChInd call per control in ascending order. Each
    ''' call both colours the control and replaces its tooltip, so afterwards every indicator
    ''' reflects the current table. If sectionChInd is Nothing, each control receives an empty
    ''' Color, which a WinForms control treats as falling back to its ambient background, and
    ''' tooltips are left as they were.
    ''' </summary>
    Public Sub ShowActualInfPanels()
        Dim cd As Color = Color.Beige
        'Set color border select Devices/Channels(Zones)
        CI1.BackColor = SetColorChInd(CI1, 1)
        ' The number passed with each control must equal the control's suffix. It selects entry
        ' number-1 of sectionChInd, so CI2 reads element 1, and the tooltip lands on the control
        ' passed in. A mismatched pair would colour one indicator from another channel's data.
        CI2.BackColor = SetColorChInd(CI2, 2)
        CI3.BackColor = SetColorChInd(CI3, 3)
        CI4.BackColor = SetColorChInd(CI4, 4)
        CI5.BackColor = SetColorChInd(CI5, 5)
        CI6.BackColor = SetColorChInd(CI6, 6)
        CI7.BackColor = SetColorChInd(CI7, 7)
        CI8.BackColor = SetColorChInd(CI8, 8)
        CI9.BackColor = SetColorChInd(CI9, 9)
        CI10.BackColor = SetColorChInd(CI10, 10)
        CI11.BackColor = SetColorChInd(CI11, 11)
        CI12.BackColor = SetColorChInd(CI12, 12)
        CI13.BackColor = SetColorChInd(CI13, 13)
        CI14.BackColor = SetColorChInd(CI14, 14)
        CI15.BackColor = SetColorChInd(CI15, 15)
        CI16.BackColor = SetColorChInd(CI16, 16)
        CI17.BackColor = SetColorChInd(CI17, 17)
        CI18.BackColor = SetColorChInd(CI18, 18)
        CI19.BackColor = SetColorChInd(CI19, 19)
        CI20.BackColor = SetColorChInd(CI20, 20)
        CI21.BackColor = SetColorChInd(CI21, 21)
        CI22.BackColor = SetColorChInd(CI22, 22)
        CI23.BackColor = SetColorChInd(CI23, 23)
        CI24.BackColor = SetColorChInd(CI24, 24)
        CI25.BackColor = SetColorChInd(CI25, 25)
        CI26.BackColor = SetColorChInd(CI26, 26)
        CI27.BackColor = SetColorChInd(CI27, 27)
        CI28.BackColor = SetColorChInd(CI28, 28)
        CI29.BackColor = SetColorChInd(CI29, 29)
        CI30.BackColor = SetColorChInd(CI30, 30)
        CI31.BackColor = SetColorChInd(CI31, 31)
        CI32.BackColor = SetColorChInd(CI32, 32)
        CI33.BackColor = SetColorChInd(CI33, 33)
        CI34.BackColor = SetColorChInd(CI34, 34)
        CI35.BackColor = SetColorChInd(CI35, 35)
        CI36.BackColor = SetColorChInd(CI36, 36)
        CI37.BackColor = SetColorChInd(CI37, 37)
        CI38.BackColor = SetColorChInd(CI38, 38)
        CI39.BackColor = SetColorChInd(CI39, 39)
        CI40.BackColor = SetColorChInd(CI40, 40)
        CI41.BackColor = SetColorChInd(CI41, 41)
        CI42.BackColor = SetColorChInd(CI42, 42)
        CI43.BackColor = SetColorChInd(CI43, 43)
        CI44.BackColor = SetColorChInd(CI44, 44)
        CI45.BackColor = SetColorChInd(CI45, 45)
        CI46.BackColor = SetColorChInd(CI46, 46)
        CI47.BackColor = SetColorChInd(CI47, 47)
        CI48.BackColor = SetColorChInd(CI48, 48)
        CI49.BackColor = SetColorChInd(CI49, 49)
        CI50.BackColor = SetColorChInd(CI50, 50)
        ' From CI51 onward these lines repeat what ShowActualInfPanelsAdd1, Add2 and Add3 do for
        ' the same controls with the same numbers, so keep both in step when changing the
        ' numbering.
        CI51.BackColor = SetColorChInd(CI51, 51)
        CI52.BackColor = SetColorChInd(CI52, 52)
        CI53.BackColor = SetColorChInd(CI53, 53)
        CI54.BackColor = SetColorChInd(CI54, 54)
        CI55.BackColor = SetColorChInd(CI55, 55)
        CI56.BackColor = SetColorChInd(CI56, 56)
        CI57.BackColor = SetColorChInd(CI57, 57)
        CI58.BackColor = SetColorChInd(CI58, 58)
        CI59.BackColor = SetColorChInd(CI59, 59)
        CI60.BackColor = SetColorChInd(CI60, 60)
        CI61.BackColor = SetColorChInd(CI61, 61)
        CI62.BackColor = SetColorChInd(CI62, 62)
        CI63.BackColor = SetColorChInd(CI63, 63)
        CI64.BackColor = SetColorChInd(CI64, 64)
        CI65.BackColor = SetColorChInd(CI65, 65)
        CI66.BackColor = SetColorChInd(CI66, 66)
        CI67.BackColor = SetColorChInd(CI67, 67)
        CI68.BackColor = SetColorChInd(CI68, 68)
        CI69.BackColor = SetColorChInd(CI69, 69)
        CI70.BackColor = SetColorChInd(CI70, 70)
        CI71.BackColor = SetColorChInd(CI71, 71)
        CI72.BackColor = SetColorChInd(CI72, 72)
        CI73.BackColor = SetColorChInd(CI73, 73)
        CI74.BackColor = SetColorChInd(CI74, 74)
        CI75.BackColor = SetColorChInd(CI75, 75)
        CI76.BackColor = SetColorChInd(CI76, 76)
        CI77.BackColor = SetColorChInd(CI77, 77)
        CI78.BackColor = SetColorChInd(CI78, 78)
        CI79.BackColor = SetColorChInd(CI79, 79)
        CI80.BackColor = SetColorChInd(CI80, 80)
        CI81.BackColor = SetColorChInd(CI81, 81)
        CI82.BackColor = SetColorChInd(CI82, 82)
        CI83.BackColor = SetColorChInd(CI83, 83)
        CI84.BackColor = SetColorChInd(CI84, 84)
        CI85.BackColor = SetColorChInd(CI85, 85)
        CI86.BackColor = SetColorChInd(CI86, 86)
        CI87.BackColor = SetColorChInd(CI87, 87)
        CI88.BackColor = SetColorChInd(CI88, 88)
        CI89.BackColor = SetColorChInd(CI89, 89)
        CI90.BackColor = SetColorChInd(CI90, 90)
        CI91.BackColor = SetColorChInd(CI91, 91)
        CI92.BackColor = SetColorChInd(CI92, 92)
        CI93.BackColor = SetColorChInd(CI93, 93)
        CI94.BackColor = SetColorChInd(CI94, 94)
        CI95.BackColor = SetColorChInd(CI95, 95)
        CI96.BackColor = SetColorChInd(CI96, 96)
        CI97.BackColor = SetColorChInd(CI97, 97)
        CI98.BackColor = SetColorChInd(CI98, 98)
        CI99.BackColor = SetColorChInd(CI99, 99)
        CI100.BackColor = SetColorChInd(CI100, 100)
        CI101.BackColor = SetColorChInd(CI101, 101)
        CI102.BackColor = SetColorChInd(CI102, 102)
        CI103.BackColor = SetColorChInd(CI103, 103)
        CI104.BackColor = SetColorChInd(CI104, 104)
        CI105.BackColor = SetColorChInd(CI105, 105)
        CI106.BackColor = SetColorChInd(CI106, 106)
        CI107.BackColor = SetColorChInd(CI107, 107)
        CI108.BackColor = SetColorChInd(CI108, 108)
        CI109.BackColor = SetColorChInd(CI109, 109)
        CI110.BackColor = SetColorChInd(CI110, 110)
        CI111.BackColor = SetColorChInd(CI111, 111)
        CI112.BackColor = SetColorChInd(CI112, 112)
        CI113.BackColor = SetColorChInd(CI113, 113)
        CI114.BackColor = SetColorChInd(CI114, 114)
        CI115.BackColor = SetColorChInd(CI115, 115)
        CI116.BackColor = SetColorChInd(CI116, 116)
        CI117.BackColor = SetColorChInd(CI117, 117)
        CI118.BackColor = SetColorChInd(CI118, 118)
        CI119.BackColor = SetColorChInd(CI119, 119)
        CI120.BackColor = SetColorChInd(CI120, 120)
        CI121.BackColor = SetColorChInd(CI121, 121)
        CI122.BackColor = SetColorChInd(CI122, 122)
        CI123.BackColor = SetColorChInd(CI123, 123)
        CI124.BackColor = SetColorChInd(CI124, 124)
        CI125.BackColor = SetColorChInd(CI125, 125)
        CI126.BackColor = SetColorChInd(CI126, 126)
        CI127.BackColor = SetColorChInd(CI127, 127)
        CI128.BackColor = SetColorChInd(CI128, 128)
        CI129.BackColor = SetColorChInd(CI129, 129)
        CI130.BackColor = SetColorChInd(CI130, 130)
        CI131.BackColor = SetColorChInd(CI131, 131)
        CI132.BackColor = SetColorChInd(CI132, 132)
        CI133.BackColor = SetColorChInd(CI133, 133)
        CI134.BackColor = SetColorChInd(CI134, 134)
        CI135.BackColor = SetColorChInd(CI135, 135)
        CI136.BackColor = SetColorChInd(CI136, 136)
        CI137.BackColor = SetColorChInd(CI137, 137)
        CI138.BackColor = SetColorChInd(CI138, 138)
        CI139.BackColor = SetColorChInd(CI139, 139)
        CI140.BackColor = SetColorChInd(CI140, 140)
        CI141.BackColor = SetColorChInd(CI141, 141)
        CI142.BackColor = SetColorChInd(CI142, 142)
        CI143.BackColor = SetColorChInd(CI143, 143)
        CI144.BackColor = SetColorChInd(CI144, 144)
        CI145.BackColor = SetColorChInd(CI145, 145)
        CI146.BackColor = SetColorChInd(CI146, 146)
        CI147.BackColor = SetColorChInd(CI147, 147)
        CI148.BackColor = SetColorChInd(CI148, 148)
        CI149.BackColor = SetColorChInd(CI149, 149)
        CI150.BackColor = SetColorChInd(CI150, 150)
        CI151.BackColor = SetColorChInd(CI151, 151)
        CI152.BackColor = SetColorChInd(CI152, 152)
        CI153.BackColor = SetColorChInd(CI153, 153)
        CI154.BackColor = SetColorChInd(CI154, 154)
        CI155.BackColor = SetColorChInd(CI155, 155)
        CI156.BackColor = SetColorChInd(CI156, 156)
        CI157.BackColor = SetColorChInd(CI157, 157)
        CI158.BackColor = SetColorChInd(CI158, 158)
        CI159.BackColor = SetColorChInd(CI159, 159)
        CI160.BackColor = SetColorChInd(CI160, 160)
        CI161.BackColor = SetColorChInd(CI161, 161)
        CI162.BackColor = SetColorChInd(CI162, 162)
        CI163.BackColor = SetColorChInd(CI163, 163)
        CI164.BackColor = SetColorChInd(CI164, 164)
        CI165.BackColor = SetColorChInd(CI165, 165)
        CI166.BackColor = SetColorChInd(CI166, 166)
        CI167.BackColor = SetColorChInd(CI167, 167)
        CI168.BackColor = SetColorChInd(CI168, 168)
        CI169.BackColor = SetColorChInd(CI169, 169)
        CI170.BackColor = SetColorChInd(CI170, 170)
        CI171.BackColor = SetColorChInd(CI171, 171)
        CI172.BackColor = SetColorChInd(CI172, 172)
        CI173.BackColor = SetColorChInd(CI173, 173)
        CI174.BackColor = SetColorChInd(CI174, 174)
        CI175.BackColor = SetColorChInd(CI175, 175)
        CI176.BackColor = SetColorChInd(CI176, 176)
        CI177.BackColor = SetColorChInd(CI177, 177)
        CI178.BackColor = SetColorChInd(CI178, 178)
        CI179.BackColor = SetColorChInd(CI179, 179)
        CI180.BackColor = SetColorChInd(CI180, 180)
        CI181.BackColor = SetColorChInd(CI181, 181)
        CI182.BackColor = SetColorChInd(CI182, 182)
        CI183.BackColor = SetColorChInd(CI183, 183)
        CI184.BackColor = SetColorChInd(CI184, 184)
        CI185.BackColor = SetColorChInd(CI185, 185)
        CI186.BackColor = SetColorChInd(CI186, 186)
        CI187.BackColor = SetColorChInd(CI187, 187)
        CI188.BackColor = SetColorChInd(CI188, 188)
        CI189.BackColor = SetColorChInd(CI189, 189)
        CI190.BackColor = SetColorChInd(CI190, 190)
        CI191.BackColor = SetColorChInd(CI191, 191)
        CI192.BackColor = SetColorChInd(CI192, 192)
        CI193.BackColor = SetColorChInd(CI193, 193)
        CI194.BackColor = SetColorChInd(CI194, 194)
        CI195.BackColor = SetColorChInd(CI195, 195)
        CI196.BackColor = SetColorChInd(CI196, 196)
        CI197.BackColor = SetColorChInd(CI197, 197)
        CI198.BackColor = SetColorChInd(CI198, 198)
        CI199.BackColor = SetColorChInd(CI199, 199)
        ' The highest number read is 200, which is element 199, so sectionChInd needs at least 200
        ' entries. A shorter table makes a read throw IndexOutOfRangeException after the lower
        ' indicators have already been updated.
        CI200.BackColor = SetColorChInd(CI200, 200)
    End Sub

    ''' <summary>
    ''' Refreshes indicators 51 to 100 only. For those controls the outcome matches
    ''' ShowActualInfPanels, while CI1–CI50 and CI101–CI200 keep their current colours and tooltips.
    ''' The table needs at least 100 entries.
    ''' </summary>
    Public Sub ShowActualInfPanelsAdd1()
        Dim cd As Color = Color.Beige
        'Set color border select Devices/Channels(Zones)
        CI51.BackColor = SetColorChInd(CI51, 51)
        CI52.BackColor = SetColorChInd(CI52, 52)
        CI53.BackColor = SetColorChInd(CI53, 53)
        CI54.BackColor = SetColorChInd(CI54, 54)
        CI55.BackColor = SetColorChInd(CI55, 55)
        CI56.BackColor = SetColorChInd(CI56, 56)
        CI57.BackColor = SetColorChInd(CI57, 57)
        CI58.BackColor = SetColorChInd(CI58, 58)
        CI59.BackColor = SetColorChInd(CI59, 59)
        CI60.BackColor = SetColorChInd(CI60, 60)
        CI61.BackColor = SetColorChInd(CI61, 61)
        CI62.BackColor = SetColorChInd(CI62, 62)
        CI63.BackColor = SetColorChInd(CI63, 63)
        CI64.BackColor = SetColorChInd(CI64, 64)
        CI65.BackColor = SetColorChInd(CI65, 65)
        CI66.BackColor = SetColorChInd(CI66, 66)
        CI67.BackColor = SetColorChInd(CI67, 67)
        CI68.BackColor = SetColorChInd(CI68, 68)
        CI69.BackColor = SetColorChInd(CI69, 69)
        CI70.BackColor = SetColorChInd(CI70, 70)
        CI71.BackColor = SetColorChInd(CI71, 71)
        CI72.BackColor = SetColorChInd(CI72, 72)
        CI73.BackColor = SetColorChInd(CI73, 73)
        CI74.BackColor = SetColorChInd(CI74, 74)
        CI75.BackColor = SetColorChInd(CI75, 75)
        CI76.BackColor = SetColorChInd(CI76, 76)
        CI77.BackColor = SetColorChInd(CI77, 77)
        CI78.BackColor = SetColorChInd(CI78, 78)
        CI79.BackColor = SetColorChInd(CI79, 79)
        CI80.BackColor = SetColorChInd(CI80, 80)
        CI81.BackColor = SetColorChInd(CI81, 81)
        CI82.BackColor = SetColorChInd(CI82, 82)
        CI83.BackColor = SetColorChInd(CI83, 83)
        CI84.BackColor = SetColorChInd(CI84, 84)
        CI85.BackColor = SetColorChInd(CI85, 85)
        CI86.BackColor = SetColorChInd(CI86, 86)
        CI87.BackColor = SetColorChInd(CI87, 87)
        CI88.BackColor = SetColorChInd(CI88, 88)
        CI89.BackColor = SetColorChInd(CI89, 89)
        CI90.BackColor = SetColorChInd(CI90, 90)
        CI91.BackColor = SetColorChInd(CI91, 91)
        CI92.BackColor = SetColorChInd(CI92, 92)
        CI93.BackColor = SetColorChInd(CI93, 93)
        CI94.BackColor = SetColorChInd(CI94, 94)
        CI95.BackColor = SetColorChInd(CI95, 95)
        CI96.BackColor = SetColorChInd(CI96, 96)
        CI97.BackColor = SetColorChInd(CI97, 97)
        CI98.BackColor = SetColorChInd(CI98, 98)
        CI99.BackColor = SetColorChInd(CI99, 99)
        CI100.BackColor = SetColorChInd(CI100, 100)
    End Sub

    ''' <summary>
    ''' Refreshes indicators 101 to 150 with the same per-control logic. Every other indicator is
    ''' left untouched, and the table needs at least 150 entries.
    ''' </summary>
    Public Sub ShowActualInfPanelsAdd2()
        Dim cd As Color = Color.Beige
        'Set color border select Devices/Channels(Zones)
        CI101.BackColor = SetColorChInd(CI101, 101)
        CI102.BackColor = SetColorChInd(CI102, 102)
        CI103.BackColor = SetColorChInd(CI103, 103)
        CI104.BackColor = SetColorChInd(CI104, 104)
        CI105.BackColor = SetColorChInd(CI105, 105)
        CI106.BackColor = SetColorChInd(CI106, 106)
        CI107.BackColor = SetColorChInd(CI107, 107)
        CI108.BackColor = SetColorChInd(CI108, 108)
        CI109.BackColor = SetColorChInd(CI109, 109)
        CI110.BackColor = SetColorChInd(CI110, 110)
        CI111.BackColor = SetColorChInd(CI111, 111)
        CI112.BackColor = SetColorChInd(CI112, 112)
        CI113.BackColor = SetColorChInd(CI113, 113)
        CI114.BackColor = SetColorChInd(CI114, 114)
        CI115.BackColor = SetColorChInd(CI115, 115)
        CI116.BackColor = SetColorChInd(CI116, 116)
        CI117.BackColor = SetColorChInd(CI117, 117)
        CI118.BackColor = SetColorChInd(CI118, 118)
        CI119.BackColor = SetColorChInd(CI119, 119)
        CI120.BackColor = SetColorChInd(CI120, 120)
        CI121.BackColor = SetColorChInd(CI121, 121)
        CI122.BackColor = SetColorChInd(CI122, 122)
        CI123.BackColor = SetColorChInd(CI123, 123)
        CI124.BackColor = SetColorChInd(CI124, 124)
        CI125.BackColor = SetColorChInd(CI125, 125)
        CI126.BackColor = SetColorChInd(CI126, 126)
        CI127.BackColor = SetColorChInd(CI127, 127)
        CI128.BackColor = SetColorChInd(CI128, 128)
        CI129.BackColor = SetColorChInd(CI129, 129)
        CI130.BackColor = SetColorChInd(CI130, 130)
        CI131.BackColor = SetColorChInd(CI131, 131)
        CI132.BackColor = SetColorChInd(CI132, 132)
        CI133.BackColor = SetColorChInd(CI133, 133)
        CI134.BackColor = SetColorChInd(CI134, 134)
        CI135.BackColor = SetColorChInd(CI135, 135)
        CI136.BackColor = SetColorChInd(CI136, 136)
        CI137.BackColor = SetColorChInd(CI137, 137)
        CI138.BackColor = SetColorChInd(CI138, 138)
        CI139.BackColor = SetColorChInd(CI139, 139)
        CI140.BackColor = SetColorChInd(CI140, 140)
        CI141.BackColor = SetColorChInd(CI141, 141)
        CI142.BackColor = SetColorChInd(CI142, 142)
        CI143.BackColor = SetColorChInd(CI143, 143)
        CI144.BackColor = SetColorChInd(CI144, 144)
        CI145.BackColor = SetColorChInd(CI145, 145)
        CI146.BackColor = SetColorChInd(CI146, 146)
        CI147.BackColor = SetColorChInd(CI147, 147)
        CI148.BackColor = SetColorChInd(CI148, 148)
        CI149.BackColor = SetColorChInd(CI149, 149)
        CI150.BackColor = SetColorChInd(CI150, 150)
    End Sub

    ''' <summary>
    ''' Refreshes the last slice, 151 to 200, which needs a table of at least 200 entries. Other
    ''' indicators are left untouched.
    ''' </summary>
    Public Sub ShowActualInfPanelsAdd3()
        Dim cd As Color = Color.Beige
        'Set color border select Devices/Channels(Zones)
        CI151.BackColor = SetColorChInd(CI151, 151)
        CI152.BackColor = SetColorChInd(CI152, 152)
        CI153.BackColor = SetColorChInd(CI153, 153)
        CI154.BackColor = SetColorChInd(CI154, 154)
        CI155.BackColor = SetColorChInd(CI155, 155)
        CI156.BackColor = SetColorChInd(CI156, 156)
        CI157.BackColor = SetColorChInd(CI157, 157)
        CI158.BackColor = SetColorChInd(CI158, 158)
        CI159.BackColor = SetColorChInd(CI159, 159)
        CI160.BackColor = SetColorChInd(CI160, 160)
        CI161.BackColor = SetColorChInd(CI161, 161)
        CI162.BackColor = SetColorChInd(CI162, 162)
        CI163.BackColor = SetColorChInd(CI163, 163)
        CI164.BackColor = SetColorChInd(CI164, 164)
        CI165.BackColor = SetColorChInd(CI165, 165)
        CI166.BackColor = SetColorChInd(CI166, 166)
        CI167.BackColor = SetColorChInd(CI167, 167)
        CI168.BackColor = SetColorChInd(CI168, 168)
        CI169.BackColor = SetColorChInd(CI169, 169)
        CI170.BackColor = SetColorChInd(CI170, 170)
        CI171.BackColor = SetColorChInd(CI171, 171)
        CI172.BackColor = SetColorChInd(CI172, 172)
        CI173.BackColor = SetColorChInd(CI173, 173)
        CI174.BackColor = SetColorChInd(CI174, 174)
        CI175.BackColor = SetColorChInd(CI175, 175)
        CI176.BackColor = SetColorChInd(CI176, 176)
        CI177.BackColor = SetColorChInd(CI177, 177)
        CI178.BackColor = SetColorChInd(CI178, 178)
        CI179.BackColor = SetColorChInd(CI179, 179)
        CI180.BackColor = SetColorChInd(CI180, 180)
        CI181.BackColor = SetColorChInd(CI181, 181)
        CI182.BackColor = SetColorChInd(CI182, 182)
        CI183.BackColor = SetColorChInd(CI183, 183)
        CI184.BackColor = SetColorChInd(CI184, 184)
        CI185.BackColor = SetColorChInd(CI185, 185)
        CI186.BackColor = SetColorChInd(CI186, 186)
        CI187.BackColor = SetColorChInd(CI187, 187)
        CI188.BackColor = SetColorChInd(CI188, 188)
        CI189.BackColor = SetColorChInd(CI189, 189)
        CI190.BackColor = SetColorChInd(CI190, 190)
        CI191.BackColor = SetColorChInd(CI191, 191)
        CI192.BackColor = SetColorChInd(CI192, 192)
        CI193.BackColor = SetColorChInd(CI193, 193)
        CI194.BackColor = SetColorChInd(CI194, 194)
        CI195.BackColor = SetColorChInd(CI195, 195)
        CI196.BackColor = SetColorChInd(CI196, 196)
        CI197.BackColor = SetColorChInd(CI197, 197)
        CI198.BackColor = SetColorChInd(CI198, 198)
        CI199.BackColor = SetColorChInd(CI199, 199)
        CI200.BackColor = SetColorChInd(CI200, 200)
    End Sub

    ''' <summary>
    ''' Returns the colour for channel indChInd, counted from 1, and as a side effect sets the
    ''' tooltip of objBtn. A channel counts as occupied when its adrDev is neither empty nor "D00".
    ''' The tooltip then shows the device number taken from adrDev and, if present, the zone number
    ''' taken from adrZone; otherwise it says the channel is free.
    ''' </summary>
    Public Function SetColorChInd(ByVal objBtn As Object, ByVal indChInd As Integer) As Color
        Dim strTmp As String = ""
        Dim TmpNumZone As Integer = 0

        ' Without a loaded table the function exits early and returns the default Color value
        ' (Color.Empty). The control's tooltip is not changed.
        If PrjConstants.configDateDevice.sectionChInd Is Nothing Then
            Exit Function
        End If

        ' VB's Trim turns a Nothing adrZone into an empty string, so a missing zone and a blank
        ' zone are handled the same way below.
        strTmp = Trim(PrjConstants.configDateDevice.sectionChInd(indChInd - 1).adrZone)
        If strTmp <> "" Then
            ' The first character is dropped and the rest is parsed as an integer, so a zone text
            ' whose characters after the first are "07" gives 7. A one-character value leaves an
            ' empty string, and that or any non-numeric remainder makes CInt throw
            ' InvalidCastException before any colour is returned.
            TmpNumZone = CInt(Mid(strTmp, 2))
        Else
            ' -1 marks "no zone" so the tooltip branch below can leave out the zone part.
            TmpNumZone = -1
        End If

        If indChInd > 0 Then
            ' In VB string comparison Nothing equals "", so an adrDev of Nothing is treated like
            ' an empty one and the channel counts as free.
            If PrjConstants.configDateDevice.sectionChInd(indChInd - 1).adrDev <> "" And PrjConstants.configDateDevice.sectionChInd(indChInd - 1).adrDev <> "D00" Then
                ' An empty strTmp already implies TmpNumZone = -1, so the second test only adds
                ' the case of a zone text whose remainder parses to -1.
                If strTmp = "" Or TmpNumZone = -1 Then
                    ' Device-only tooltip ("Прибор" is Russian for "device"). The first character
                    ' of the trimmed adrDev is dropped and the rest is kept as text, so "D05"
                    ' becomes "Прибор 05" with its leading zero.
                    ToolTipMy.SetToolTip(objBtn, "Прибор " + (Mid(Trim(PrjConstants.configDateDevice.sectionChInd(indChInd - 1).adrDev.ToString), 2)))
                Else
                    ' Device-and-zone tooltip ("Зона" means "zone"). The device part keeps leading
                    ' zeros, but the zone number has passed through CInt, so adrDev "D05" with
                    ' zone digits "07" gives "Прибор 05, Зона 7".
                    ToolTipMy.SetToolTip(objBtn, "Прибор " + (Mid(Trim(PrjConstants.configDateDevice.sectionChInd(indChInd - 1).adrDev.ToString), 2) + ", Зона " + CStr(TmpNumZone)))
                End If

                ' Occupied channels get colorOn whether or not a zone is assigned.
                Return colorOn
            Else
                ' Free channels (empty adrDev or "D00") get the tooltip "Канал свободен", meaning
                ' "channel free", which replaces any earlier device text.
                ToolTipMy.SetToolTip(objBtn, "Канал свободен")
                Return colorOff
            End If
        End If

    End Function

    ''' <summary>
    ''' Derives a colour from the control's current BackColor rather than from the table.
    ''' SaddleBrown or colorOn maps to colorOn, DarkGray maps to Gray, and every other colour maps
    ''' to colorError. objBtn is late-bound, so it must expose a BackColor convertible to Color,
    ''' otherwise the access fails at run time.
    ''' </summary>
    Public Function SetColorZone(ByVal objBtn As Object, ByVal indZone As Integer) As Color
        Dim strTmp As String = ""
        Dim TmpNumZone As Integer = 0

        ' The table is not read below, but a Nothing table still makes the function return the
        ' default Color before the back colour is examined.
        If PrjConstants.configDateDevice.sectionChInd Is Nothing Then
            Exit Function
        End If

        ' Both SaddleBrown and colorOn map to colorOn, so a control already showing colorOn keeps
        ' that colour when this mapping is applied repeatedly.
        If CType(objBtn.BackColor, Color) = Color.SaddleBrown Or CType(objBtn.BackColor, Color) = colorOn Then
            Return colorOn
        End If
        ' In System.Drawing the named DarkGray (169,169,169) is lighter than Gray (128,128,128),
        ' so this mapping darkens the control.
        If CType(objBtn.BackColor, Color) = Color.DarkGray Then
            Return Color.Gray
        End If
        ' Any colour not matched above falls through to colorError.
        Return colorError


    End Function

    ''' <summary>
    ''' Table-based overload that applies the same occupied test as SetColorChInd to entry indZone-1
    ''' but sets no tooltip. For example, indZone 3 reads element 2 and returns colorOn if that
    ''' entry's adrDev is neither empty nor "D00".
    ''' </summary>
    Public Function SetColorZone(ByVal indZone As Integer) As Color

        ' For an indZone of 0 or less neither branch runs, and the function ends without a Return,
        ' yielding the default Color value.
        If indZone > 0 Then
            ' Here too a Nothing adrDev compares equal to "", so it counts as free.
            If PrjConstants.configDateDevice.sectionChInd(indZone - 1).adrDev <> "" And PrjConstants.configDateDevice.sectionChInd(indZone - 1).adrDev <> "D00" Then
                Return colorOn
            Else
                ' Free entries give colorOff, the same colour SetColorChInd returns for them.
                Return colorOff
            End If
        End If
    End Function

End Class
