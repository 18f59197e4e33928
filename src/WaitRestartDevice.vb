''' <summary>
''' Waits for a restarted device: on load it finds the device path and starts Timer1, then each tick
''' looks for CFG\SAVE.TXT there and closes the form, leaving the outcome in resWork.
''' </summary>
Public Class WaitRestartDevice
    Dim pathToFile As String = ""
    Dim calcTick As Integer = 0
    Const maxTick As Integer = 60
    ''' <summary>
    ''' Left at 123 if no device path is found; 0 once the file appears; 222 on timeout.
    ''' </summary>
    Public resWork As Integer = 123

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If System.IO.File.Exists(pathToFile & "CFG\SAVE.TXT") Then
            resWork = 0
            Timer1.Enabled = False
            Me.Close()
        Else
            resWork = 222
            calcTick = calcTick + 1
            ' With maxTick 60, the form gives up after 60 ticks without the file.
            If calcTick = maxTick Then
                Timer1.Enabled = False
                Me.Close()
            End If
        End If
        WriteLogFile(vbCrLf & "Sub Class WaitRestartDevice процедура Timer1_Tick закончили", fileNameLogG)
    End Sub

    Private Sub WaitRestartDevice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WriteLogFile(vbCrLf & "Sub WaitRestartDevice_Load Начало", fileNameLogG)
        ' pathToFile is joined directly with CFG\SAVE.TXT, so it needs a trailing separator.
        pathToFile = getPathToDeviceVSPKGSM()
        If pathToFile = "" Then
            MsgBox("Внимание! Прибор не подключён! Перед началом работы с прибором, подключите его к компьютеру.", MsgBoxStyle.Critical, "Внимание!")
            Me.Close()
        Else
            'и стартуем таймер
            Timer1.Enabled = True
            calcTick = 0
        End If
        WriteLogFile(vbCrLf & "Sub WaitRestartDevice_Load конец", fileNameLogG)
    End Sub
End Class
