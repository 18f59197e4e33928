''' <summary>
''' Dialog that splits the entry selected in Main_Form.listAdrTypDevMask into number, type and name
''' fields, and records through Me.Tag which button dismissed it (1, 2 or 3). Only the buttons
''' setting 2 and 3 close the form.
''' </summary>
Public Class DevicEdit

    Private Sub cancelEditDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelEditDevice.Click
        ' Tag 1 marks a cancel that leaves the dialog open.
        Me.Tag = 1
    End Sub

    Private Sub cancelEditDeviceAndExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelEditDeviceAndExit.Click
        Me.Tag = 2

        Me.Close()
    End Sub

    Private Sub okEditDeviceAndExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okEditDeviceAndExit.Click
        Me.Tag = 3

        Me.Close()
    End Sub

    Private Sub DevicEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim posPokdStr As Integer
        Dim numDev As String

        Dim typeDevTmp As String = ""
        Dim kodKomm As String

        Dim posStrSravn As Integer

        kodKomm = ""
        ' The entry is read as "number, type[, name]"; for "12, TX, Pump" this gives "12", " TX"
        ' (untrimmed) and "Pump".
        If Main_Form.listAdrTypDevMask.Items.Count > 0 Then
            posPokdStr = InStr(Main_Form.listAdrTypDevMask.SelectedItem, ",")
            numDev = Trim(Mid(Main_Form.listAdrTypDevMask.SelectedItem, 1, posPokdStr - 1))


            posStrSravn = InStr(posPokdStr + 1, Main_Form.listAdrTypDevMask.SelectedItem, ",")
            ' With no second comma, everything after the first comma is the type and the name
            ' stays empty.
            If posStrSravn <= 0 Then
                typeDevTmp = Mid(Main_Form.listAdrTypDevMask.SelectedItem, posPokdStr + 1)
                kodKomm = ""
            Else
                typeDevTmp = Mid(Main_Form.listAdrTypDevMask.SelectedItem, posPokdStr + 1, posStrSravn - posPokdStr - 1)
                kodKomm = Trim(Mid(Main_Form.listAdrTypDevMask.SelectedItem, posStrSravn + 1))
            End If

            mtbDeviceNum.Text = numDev
            mtbDeviceType.Text = typeDevTmp
            tbDeviceNameEdit.Text = kodKomm

            ' Focus goes to the name field.
            tbDeviceNameEdit.Focus()
        End If

    End Sub
End Class
