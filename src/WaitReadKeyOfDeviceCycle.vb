' Polls the device folder once per timer tick for the key file. The form closes with resWork 1
' once the file appears, or with Tag 4444 after maxTick ticks without it. Cancel closes it with
' Tag 2222. The caller reads these values after the form closes.
Imports System.IO

Public Class WaitReadKeyOfDeviceCycle

    Private pathToFile As String = ""
    Private calcTick As Integer = 0
    Private Const maxTick As Integer = 30 ' 30 секунд
    Public resWork As Integer = 123
    Private Const pressBtnCancel As Integer = 2222
    ''---------------------------------------------------------------------
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If File.Exists(pathToFile & "\" & fileTMCode) Then
            resWork = 1
            Me.Timer3.Enabled = False
            Me.Close()
        Else
            resWork = 222
            calcTick = calcTick + 1
            ' calcTick is reset on every load, so each opening of the form gets the full count of
            ' ticks.
            If calcTick = maxTick Then
                Me.Timer3.Enabled = False

                MsgBox("Внимание! Время ввода очередного ключа истекло. На чтение ключа отводится 30 секунд.", , "")
                Me.Tag = 4444
                Me.Close()
            End If
        End If
    End Sub

    Private Sub WaitReadKeyOfDevice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WriteLogFile(vbCrLf & "Sub Main_Load", fileNameLogG)
        pathToFile = getPathToDeviceVSPKGSM()
        Me.Timer3.Enabled = True
        ' The Tick handler runs on this UI thread, so it cannot fire before this reset.
        calcTick = 0
    End Sub

    Private Sub btnCancelReadKeyCycle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelReadKeyCycle.Click
        Me.Timer3.Enabled = False
        Me.Tag = pressBtnCancel
        Me.Close()
    End Sub
End Class
