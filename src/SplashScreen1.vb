''' <summary>
''' Fills the splash labels on load: the title comes from the assembly title, or the assembly file
''' name when that is blank. The version line joins the about form's version and date label texts,
''' then fills any format placeholders with the major and minor version numbers.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Set the title label.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' Initialize all of the text displayed on the SplashScreen form.
        Me.Version.Text = My.Forms.fAbout.lbVersion.Text & "   " & _
                My.Forms.fAbout.lbDate.Text

        Me.Version.Text = System.String.Format(Me.Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Me.Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
