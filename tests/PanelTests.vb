Imports System.Diagnostics
Imports System.IO
Imports Xunit
Imports conf_Mitavik_KP

' Панель-заменитель (stubs/PanelStandIn) на папке, смонтированной как диск (mount --bind, нужен root);
' seekingLabel указывает на неё, как это делает настройка программы.
Public Class PanelFixture
    Implements IDisposable
    ''' <summary>
    ''' The folder name includes the process id, so runs in separate processes get separate folders.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "panel-" & Process.GetCurrentProcess().Id)
    Public ReadOnly StandIn As Process

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "CFG"))
        File.Copy(DataFile("SAVE.TXT"), Path.Combine(Root, "CFG", "SAVE.TXT"), True)
        ' The folder is bind-mounted onto itself; the exit code is not checked, and the
        ' constructor goes on even if the mount failed.
        Process.Start("mount", "--bind " & Root & " " & Root).WaitForExit()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PanelStandIn.exe") & """ " & Root)
        info.UseShellExecute = False : info.RedirectStandardInput = True : info.RedirectStandardOutput = True
        StandIn = Process.Start(info)
        StandIn.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StandIn.Kill()
        Process.Start("umount", Root).WaitForExit()
        Directory.Delete(Root, True)
        seekingLabel = "PANEL"
    End Sub
End Class

Public Class PanelTests
    Implements IClassFixture(Of PanelFixture)
    Private ReadOnly panel As PanelFixture
    Private ReadOnly root As String

    Public Sub New(ByVal fixture As PanelFixture)
        panel = fixture
        seekingLabel = panel.Root
        root = getPathToDeviceVSPKGSM()
    End Sub

    ''' <summary>
    ''' Polls cond up to 100 times, 100 ms apart, about ten seconds in all, and returns True as soon
    ''' as cond holds.
    ''' </summary>
    Private Shared Function WaitFor(ByVal cond As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 100
            If cond() Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub ReadFromPanel_AtStart()
        Using form As New Main_Form()
            Dim args() As Object = {"", False, True}
            ' Reflection copies ByRef results back into args, so args(0) holds the path of the
            ' configuration found on the panel.
            Assert.True(CallForm(form, "ReadFileConfNewDev", args))
            Assert.Equal(panel.Root & Path.DirectorySeparatorChar & "CFG\SAVE.TXT", args(0))
            Assert.True(WaitFor(Function() Not File.Exists(root & "GET-INF.TXT")))
            Assert.True(CallForm(form, "ReadFileConf", args(0), False, True))
            Assert.Equal("000000001F", configDateDevice.sectionConctDevice(4).maskForPOO)
        End Using
    End Sub

    <Fact>
    Public Sub WriteToPanel_PanelHoldsWhatWasWritten()
        Using form = LoadedForm()
            configDateDevice.sectionHighwayRS485.numHighway = 2
            Assert.True(CallForm(form, "WriteConfDevToFileAndDevice", True, False))
            Assert.Equal(0, form.WriteNewFile("", "SET-INF.TXT", "", True))
            Assert.True(WaitFor(Function() Not File.Exists(root & "SET-INF.TXT") AndAlso File.Exists(root & "CFG\SAVE.TXT")))
            ' Resetting numHighway before the read means the final 2 can only have come back from
            ' the panel's SAVE.TXT.
            configDateDevice.sectionHighwayRS485.numHighway = 1
            Assert.True(CallForm(form, "ReadFileConf", root & "CFG\SAVE.TXT", False, True))
            Assert.Equal(2, configDateDevice.sectionHighwayRS485.numHighway)
        End Using
    End Sub

    <Fact>
    Public Sub RefusedWrite_LeavesSetInf()
        Using form As New Main_Form()
            File.WriteAllText(root & "CFG\LOAD.TXT", "garbage")
            Assert.Equal(0, form.WriteNewFile("", "SET-INF.TXT", "", True))
            Threading.Thread.Sleep(1500)
            Assert.True(File.Exists(root & "SET-INF.TXT"))
            Assert.Equal(111, form.WriteNewFile("", "SET-INF.TXT", "", True))
            ' Removes the leftover request so the later write tests start without a pending
            ' SET-INF.TXT.
            File.Delete(root & "SET-INF.TXT")
        End Using
    End Sub

    <Fact>
    Public Sub SetTime_PanelKeepsIt()
        Using form As New Main_Form()
            Raise(form.setTimeDevice, "OnClick", EventArgs.Empty)
            Assert.NotEqual("", form.lbTimeDevice.Text)
            ' The panel must keep exactly the time shown in lbTimeDevice, surrounding whitespace
            ' aside.
            Assert.True(WaitFor(Function() File.Exists(root & "CFG\TIME.TXT") AndAlso File.ReadAllText(root & "CFG\TIME.TXT").Trim = form.lbTimeDevice.Text))
        End Using
    End Sub

    <Fact>
    Public Sub KeyTouchedToReader_LandsInKeyList()
        Using keys As New Keys()
            panel.StandIn.StandardInput.WriteLine("0123456789AB")
            Assert.True(WaitFor(Function() File.Exists(root & fileTMCode)))
            Dim code As String = CallForm(keys, "ReadIDKeyInFileDevice", root)
            Assert.Equal("0123456789AB", code)
            keys.OutInfoKeyInTablKey(code)
            Assert.Equal("0123456789AB", keys.keysZone.Item(5, keys.keysZone.RowCount - 1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub KeysReadAtTheReader_AfterATypedKey_AreAccepted()
        Using form = LoadedForm(), keys As New Keys()
            keys.Show()
            AddTypedKey(keys, "C1C2C3C4C5C6")
            Raise(keys.newKey, "OnClick", EventArgs.Empty)
            Dim toRead As New Queue(Of String)({"0000000000C1", "0000000000C2"})
            ' Ключ подносится к считывателю, когда окно ожидания открыто и прежний ключ уже в таблице.
            Messages(Sub() Raise(keys.inputViaDevice, "OnClick", EventArgs.Empty),
                     Sub()
                         Dim wait = System.Windows.Forms.Application.OpenForms.OfType(Of WaitReadKeyOfDeviceCycle)().FirstOrDefault()
                         ' One key is fed per tick, only while the wait window is open and the
                         ' previous key has landed. Row count 1 with two queued feeds C1, count 2
                         ' with one queued feeds C2, and count 3 with none left presses cancel.
                         If wait Is Nothing OrElse keys.keysZone.RowCount <> 3 - toRead.Count Then Return
                         If toRead.Count > 0 Then panel.StandIn.StandardInput.WriteLine(toRead.Dequeue()) Else wait.btnCancelReadKeyCycle.PerformClick()
                     End Sub)
            Assert.Equal("0000000000C2", keys.keysZone.Item(5, 2).Value)
            Assert.Empty(Messages(Sub() PressMouse(keys.okEditKey)))
            Assert.False(keys.okEditKey.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NoPanel_NoRequestFile()
        ' The fixture's Dispose also restores this value, and the next test's constructor sets
        ' seekingLabel back to Root.
        seekingLabel = "PANEL"
        Using form As New Main_Form()
            Dim rootFound As String = ""
            Assert.Equal(111, form.WriteNewFile(rootFound, "GET-INF.TXT", "", True))
            ' With no panel found, WriteNewFile returns 111 and leaves rootFound empty.
            Assert.Equal("", rootFound)
        End Using
    End Sub
End Class
