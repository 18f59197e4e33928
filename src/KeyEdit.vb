''' <summary>
''' On load, this form takes the selected entry of Main_Form.listKey, splits it at its first two
''' commas and fills one new row of keysZone, then opens column 3 of that row for editing. Each
''' button leaves a distinct code in Me.Tag (1, 2 or 4), and two of them also close the form.
''' </summary>
Public Class KeyEdit
    Public Const indCodeKey = 0
    Public Const indOrdNumKeyDB = 1
    Public Const indNumKeyDev = 2
    Public Const indFIOKey = 3
    Public Const indTypeKey = 4
    Public Const indIDKey = 5
    Public Const indIDKeyPortal = 6

    Private Sub KeyEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim patternKey As String
        Dim tmpKeyy As String
        Dim tmpKeyyP As String
        Dim sAllKey As String

        tmpKeyy = ""
        tmpKeyyP = "" : sAllKey = ""


        'Ключи прибора
        keysZone.Rows.Add()

        sAllKey = Main_Form.listKey.SelectedItem

        ' An empty list exits here after the blank row has already been added.
        If Main_Form.listKey.Items.Count <= 0 Then
            Exit Sub
        End If

        Dim iPosCom0 As Integer = InStr(Main_Form.listKey.SelectedItem, ",")
        patternKey = Mid(Main_Form.listKey.SelectedItem, 1, iPosCom0 - 1)
        Dim iPosCom1 As Integer = InStr(iPosCom0 + 1, Main_Form.listKey.SelectedItem, ",")
        'если в ключе есть владелец
        If iPosCom1 Then
            '                            01234,12345,123456789,123445
            tmpKeyyP = Trim(Mid(Main_Form.listKey.SelectedItem, iPosCom0 + 1, iPosCom1 - iPosCom0 - 1))
            ' Everything after the second comma goes to tmpKeyy, so "A,B,C,D" gives tmpKeyyP "B"
            ' and tmpKeyy "C,D".
            tmpKeyy = Trim(Mid(Main_Form.listKey.SelectedItem, iPosCom1 + 1))
        Else 'если у ключа нет владельца
            ' Mid returns the remainder when the length runs past the end, so tmpKeyyP becomes all
            ' text after the first comma.
            tmpKeyyP = Trim(Mid(Main_Form.listKey.SelectedItem, iPosCom0 + 1, sAllKey.Length - 1))
            tmpKeyy = ""
        End If

        keysZone(2, keysZone.RowCount - 1).Value = patternKey
        keysZone(3, keysZone.RowCount - 1).Value = tmpKeyy
        keysZone(5, keysZone.RowCount - 1).Value = tmpKeyyP

        keysZone.Refresh()

        ' Column 3 receives the text from after the second comma, and BeginEdit(True) opens it
        ' with that text selected.
        keysZone.Columns(3).ReadOnly = False
        keysZone.CurrentCell = keysZone(3, keysZone.RowCount - 1)
        keysZone.BeginEdit(True)

    End Sub

    Private Sub cancelEditKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelEditKey.Click
        ' Sets the code without closing the form.
        Me.Tag = 1
    End Sub

    Private Sub cancelEditKeyAndExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelEditKeyAndExit.Click
        Me.Tag = 2
        Me.Close()
    End Sub

    Private Sub okEditKeyAndExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okEditKeyAndExit.Click

        Me.Tag = 4
        Me.Close()
    End Sub

End Class
