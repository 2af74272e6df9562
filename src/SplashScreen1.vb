Partial Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' The design-time Version text is the format string, so only {0} and {1} in it become Major
    ''' and Minor.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set the application title
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' An empty Title falls back to the assembly name without its extension.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Format the version information using the text set into the Version control at design time as the
        '  formatting string.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)


        ' Copyright info
        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Version.Click

    End Sub

    Private Sub MainLayoutPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MainLayoutPanel.Paint

    End Sub

    Private Sub Quaverex_Software_Logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quaverex_Software_Logo.Click
        ' Opens the publisher page in the default browser.
        System.Diagnostics.Process.Start("http://software-vendor.example/")
    End Sub
End Class
