Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports conf_Mitavik_KP

' Тесты описок в Main_Form: по одному на описку.
Public Class SlipTests
    <Fact>
    Public Sub CheckReadingConf_PooMask_StaysHex()
        Using form As New Main_Form()
            CallForm(form, "ReadFileConf", DataFile("SAVE.TXT"), False, False)
            For d As Integer = 1 To 3
                configDateDevice.sectionConctDevice(d).typeDev = 1
            Next
            configDateDevice.sectionConctDevice(4).maskForPOO = "000000000F"
            CallForm(form, "CheckReadingConf")
            Assert.Equal("000000000F", configDateDevice.sectionConctDevice(4).maskForPOO)
        End Using
    End Sub

    <Fact>
    Public Sub WriteNLineCryptWait_50ms_StaysZero()
        Using form As New Main_Form()
            configDateDevice.sectionHighwayRS485.maxLenTrans = 0
            CallForm(form, "FeelNLineCryptWait")
            Raise(form.btnWriteNLineCryptWait, "OnClick", EventArgs.Empty)
            Assert.Equal(0, configDateDevice.sectionHighwayRS485.maxLenTrans)
            CallForm(form, "FeelNLineCryptWait")
            Assert.True(form.rbWait50ms.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub RightClick_CI145_SelectsChannel145()
        Using form As New Main_Form()
            ' The channel is reset to 0 first, so a value left over from another test cannot
            ' satisfy the assertion.
            channelCurrent.channelNum = 0
            Raise(form.CI145, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            Assert.Equal(145, channelCurrent.channelNum)
        End Using
    End Sub

    <Fact>
    Public Sub Click_CI_120_SelectsItOnRelayTab()
        Using form As New Main_Form()
            Raise(form.CI_120_, "OnClick", EventArgs.Empty)
            ' Yellow is the colour this control must take when clicked on the relay tab.
            Assert.Equal(Color.Yellow, form.CI_120_.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub DoAndShowZoneNew_GeneralZone_UsesDeviceNumberMinusOne()
        Using form As New Main_Form()
            CallForm(form, "ReadFileConf", DataFile("SAVE.TXT"), False, False)
            ' D50 (последний прибор, индекс 49) - АР220-32-8, общая зона 21, на канале 5 как "Z*".
            configDateDevice.sectionConctDevice(49).typeDev = 53
            configDateDevice.sectionConctDevice(49).subTypeDev = 20
            configDateDevice.sectionChInd(4).adrDev = "D50"
            configDateDevice.sectionChInd(4).adrZone = "Z*"
            ' The call returns 1 and links general zone 21 to channel 5, the channel at
            ' sectionChInd index 4.
            Assert.Equal(1, form.DoAndShowZoneNew("50"))
            Assert.Equal(5, CType(FieldOf(form, "zoneLinkChnInd"), Integer())(21))
        End Using
    End Sub
End Class
