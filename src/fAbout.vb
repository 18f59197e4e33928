''' <summary>
''' On load the version label's text serves as a format string for the assembly's major and minor
''' version; OK closes the window.
''' </summary>
Public Class fAbout

    Private Sub fAbout_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Как и заставка: номер версии сборки на место {0}.{1:00}.
        lbVersion.Text = String.Format(lbVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
