Imports System.IO
Imports Xunit
Imports conf_Mitavik_KP

Public Class ConfigTests
    <Fact>
    Public Sub ReadFileConf_ReadsSaveTxt_AndWrittenConfigReadsBackEqual()
        Using form As New Main_Form()
            Assert.True(CallForm(form, "ReadFileConf", DataFile("SAVE.TXT"), False, False))
            Dim c = configDateDevice
            Assert.Equal(5, c.sectionConctDevice(4).typeDev)
            Assert.Equal("000000001F", c.sectionConctDevice(4).maskForPOO)
            Assert.Equal(3, c.sectionConctDevice(11).groupNumNotific)
            Assert.Equal(-1, c.sectionConctDevice(1).typeDev)
            Assert.True(FieldOf(form, "isAddPanel1"))
            Assert.Equal("Z*", c.sectionChInd(1).adrZone)
            Assert.Equal("0123456789AB", c.sectionTM(0).keyID)
            Assert.Equal(-1, c.sectionTM(2).numKey)
            Assert.True(c.sectionChCommut(1).isConstTimeWorkCC)
            Assert.Equal(1, c.sectionHighwayRS485.maxLenTrans)

            ' Writing, reading that output back and writing again must give identical text.
            Dim first As String = Path.GetTempFileName(), second As String = Path.GetTempFileName()
            WriteConfig(form, first)
            Assert.True(CallForm(form, "ReadFileConf", first, False, False))
            WriteConfig(form, second)
            Assert.Equal(File.ReadAllText(first), File.ReadAllText(second))
            ' Line endings are normalized to LF, so the first write must match the source SAVE.TXT
            ' in content whatever line ending either file uses.
            Assert.Equal(File.ReadAllText(DataFile("SAVE.TXT")).Replace(vbCrLf, vbLf), File.ReadAllText(first).Replace(vbCrLf, vbLf))
        End Using
    End Sub

    <Fact>
    Public Sub ReadFileConf_MissingFile_IsFalse()
        Using form As New Main_Form()
            Assert.False(CallForm(form, "ReadFileConf", DataFile("NONE.TXT"), False, False))
        End Using
    End Sub

    <Fact>
    Public Sub MaskBits_SetReadAndClear()
        Using form As New Main_Form()
            Dim mask As String = New String("0"c, 50)
            ' Key 14 gives 0x2000 in the last digits, that is bit 13 counted from zero, so
            ' ChangeMaskKey takes a 1-based key number while IsDevLinckPoo takes a 0-based bit.
            mask = form.ChangeMaskKey(14, mask, True)
            Assert.Equal(New String("0"c, 46) & "2000", mask)
            Assert.True(form.IsDevLinckPoo(13, mask))
            Assert.False(form.IsDevLinckPoo(12, mask))
            ' 0x1F has bits 0 to 4 set, so bit 4 is linked and bit 5 is not.
            Assert.True(form.IsDevLinckPoo(4, "000000001F"))
            Assert.False(form.IsDevLinckPoo(5, "000000001F"))
            ' Clearing the same key restores the all-zero mask of the original length.
            Assert.Equal(New String("0"c, 50), form.ChangeMaskKey(14, mask, False))
        End Using
    End Sub

    <Fact>
    Public Sub GeneralZone_ResolvedOnRead_GoesBackToZStarOnWrite()
        Using form As New Main_Form()
            CallForm(form, "ReadFileConf", DataFile("SAVE.TXT"), False, False)
            form.TransGeneralZonToNumZon()
            ' After the read, channel record 1's Z* is resolved to a numeric zone, Z04 here.
            Assert.Equal("Z04", configDateDevice.sectionChInd(1).adrZone)
            ' For device D12 on channel 1 the resolved Z04 maps back to Z*, while Z01 for D20 on
            ' channel 2 stays numeric.
            Assert.Equal("Z*", form.TransNumZonToGeneralZon("D12", "Z04", 1))
            Assert.Equal("Z01", form.TransNumZonToGeneralZon("D20", "Z01", 2))
        End Using
    End Sub
End Class
