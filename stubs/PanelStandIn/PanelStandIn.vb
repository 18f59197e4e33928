' PanelStandIn: a stand-in for the alarm panel's removable drive, for running and
' testing the configurator without the device. It watches the panel's root folder by polling and
' answers the request files the way the panel does:
'   GET-INF.TXT  -> publishes the stored configuration as CFG\SAVE.TXT, removes GET-INF.TXT
'   SET-INF.TXT  -> takes CFG\LOAD.TXT as the configuration, "restarts" (SAVE.TXT goes away and
'                   comes back with it), removes SET-INF.TXT; a bad LOAD.TXT is refused
'   SET-TIME.TXT -> keeps the time (dd.MM.yyyy HH:mm:ss) in CFG\TIME.TXT, removes SET-TIME.TXT
'   a hex code typed at the console = a Touch Memory key on the reader -> TM-CODE.TXT (0x<code>)
' Name_TM.txt and Name_PRIBOR.txt belong to the configurator and are never touched.
' Usage: mono PanelStandIn.exe ROOT      All files are Windows-1251 text.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Threading

Module Program

    Const TimeFormat As String = "dd.MM.yyyy HH:mm:ss"

    Private ReadOnly Enc As Encoding = Encoding.GetEncoding(1251)
    Private Root, CfgDir, SavePath, LoadPath, TimePath As String
    Private StoredConfig As Byte() = Nothing      ' конфигурация прибора (Nothing - её нет)
    Private RefusedLoad As String = Nothing       ' "подпись" LOAD.TXT, по которой SET-INF уже отклонён
    Private TimeWaitStart As DateTime = DateTime.MinValue
    Private TimeGaveUp As Boolean = False

    Sub Main(args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: PanelStandIn.exe ROOT")
            Environment.Exit(2)
        End If
        Root = Path.GetFullPath(args(0))
        CfgDir = Path.Combine(Root, "CFG")
        SavePath = Path.Combine(CfgDir, "SAVE.TXT")
        LoadPath = Path.Combine(CfgDir, "LOAD.TXT")
        TimePath = Path.Combine(CfgDir, "TIME.TXT")
        Directory.CreateDirectory(CfgDir)
        If File.Exists(SavePath) Then StoredConfig = File.ReadAllBytes(SavePath)
        Say("panel stand-in on " & Root & If(StoredConfig Is Nothing, ", no configuration stored",
            ", configuration stored (" & StoredConfig.Length & " bytes)"))

        Dim reader As New Thread(AddressOf ReadKeys)
        reader.IsBackground = True
        reader.Start()

        Do
            Try
                Poll()
            Catch ex As Exception
                Say("error: " & ex.Message)
            End Try
            Thread.Sleep(200)
        Loop
    End Sub

    Sub Say(text As String)
        SyncLock Console.Out
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
            Console.Out.Flush()
        End SyncLock
    End Sub

    Sub Poll()
        Directory.CreateDirectory(CfgDir)

        ' Запрос конфигурации
        Dim getInf = Path.Combine(Root, "GET-INF.TXT")
        If File.Exists(getInf) Then
            If StoredConfig IsNot Nothing Then
                File.WriteAllBytes(SavePath, StoredConfig)
                Say("GET-INF: configuration published as CFG/SAVE.TXT")
            Else
                Say("GET-INF: no configuration stored, nothing published")
            End If
            File.Delete(getInf)
        End If

        ' Запись конфигурации
        Dim setInf = Path.Combine(Root, "SET-INF.TXT")
        If Not File.Exists(setInf) Then
            RefusedLoad = Nothing
        ElseIf RefusedLoad Is Nothing OrElse RefusedLoad <> LoadSignature() Then
            DoSetInf(setInf)
        End If

        ' Установка времени
        Dim setTime = Path.Combine(Root, "SET-TIME.TXT")
        If Not File.Exists(setTime) Then
            TimeWaitStart = DateTime.MinValue
            TimeGaveUp = False
        Else
            DoSetTime(setTime)
        End If
    End Sub

    Function LoadSignature() As String
        If Not File.Exists(LoadPath) Then Return "none"
        Dim fi As New FileInfo(LoadPath)
        Return fi.Length & "/" & fi.LastWriteTimeUtc.Ticks
    End Function

    Sub DoSetInf(setInf As String)
        Dim data As Byte() = Nothing
        If File.Exists(LoadPath) Then data = File.ReadAllBytes(LoadPath)
        Dim why As String = Nothing
        If data Is Nothing Then
            why = "CFG/LOAD.TXT is missing"
        ElseIf data.Length = 0 Then
            why = "CFG/LOAD.TXT is empty"
        ElseIf Not IsConfiguration(Enc.GetString(data)) Then
            why = "CFG/LOAD.TXT is not a configuration file"
        End If
        If why IsNot Nothing Then
            Say("SET-INF: refused, " & why & " (SET-INF.TXT left in place)")
            RefusedLoad = LoadSignature()
            Return
        End If

        StoredConfig = data
        Say("SET-INF: configuration accepted (" & data.Length & " bytes), restarting")
        If File.Exists(SavePath) Then File.Delete(SavePath)
        File.Delete(setInf)
        Thread.Sleep(2000)
        File.WriteAllBytes(SavePath, StoredConfig)
        Say("SET-INF: restarted, SET-INF.TXT removed, CFG/SAVE.TXT written")
    End Sub

    Function IsConfiguration(text As String) As Boolean
        Dim lines = text.Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.None)
        If Not lines(0).StartsWith("****") Then Return False
        For Each line In lines
            If line.StartsWith("* TYPE=") Then Return True
        Next
        Return False
    End Function

    Sub DoSetTime(setTime As String)
        If TimeWaitStart = DateTime.MinValue Then TimeWaitStart = DateTime.Now
        Dim text As String = ""
        Try
            text = File.ReadAllText(setTime, Enc).Trim()
        Catch ex As IOException
            Return ' файл ещё пишется
        End Try
        Dim t As DateTime
        If DateTime.TryParseExact(text, TimeFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, t) Then
            File.WriteAllText(TimePath, t.ToString(TimeFormat, CultureInfo.InvariantCulture) & vbCrLf, Enc)
            File.Delete(setTime)
            Say("SET-TIME: time set to " & t.ToString(TimeFormat, CultureInfo.InvariantCulture) &
                " (CFG/TIME.TXT), SET-TIME.TXT removed")
            TimeWaitStart = DateTime.MinValue
            TimeGaveUp = False
        ElseIf Not TimeGaveUp AndAlso (DateTime.Now - TimeWaitStart).TotalSeconds > 10 Then
            Say("SET-TIME: no valid time after 10 s (content """ & text & """), SET-TIME.TXT left in place")
            TimeGaveUp = True
        End If
    End Sub

    ' Фоновый поток: строка с hex-кодом на консоли = ключ Touch Memory, приложенный к считывателю
    Sub ReadKeys()
        Do
            Dim line = Console.ReadLine()
            If line Is Nothing OrElse line.Trim() = "" Then
                Say("console: no more keys (stdin closed or empty line)")
                Exit Do
            End If
            Dim code = line.Trim().ToUpperInvariant()
            If code.StartsWith("0X") Then code = code.Substring(2)
            If code = "" OrElse Not code.All(Function(c) Uri.IsHexDigit(c)) Then
                Say("console: not a hex key code: " & line.Trim())
                Continue Do
            End If
            Try
                File.WriteAllText(Path.Combine(Root, "TM-CODE.TXT"), "0x" & code & vbCrLf, Enc)
                Say("key 0x" & code & " touched, TM-CODE.TXT written")
            Catch ex As Exception
                Say("error writing TM-CODE.TXT: " & ex.Message)
            End Try
        Loop
    End Sub

End Module
