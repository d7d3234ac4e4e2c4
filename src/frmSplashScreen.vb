''' <summary>
''' Fills the splash form when it loads, taking its colours and opacity from the user settings and
''' its label texts from the assembly's metadata.
''' </summary>
Public NotInheritable Class frmSplashScreen
    Private Sub frmSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set form design
        BackColor = My.Settings.ColorPrimary
        ForeColor = My.Settings.ColorSecondary
        ' The setting is a percentage and Opacity takes a 0 to 1 fraction, so a stored 80 gives
        ' 0.8.
        Opacity = My.Settings.Opacity / 100

        ' Set text of labels
        If My.Application.Info.Title <> "" Then
            lblApplicationTitle.Text = My.Application.Info.Title
        Else
            ' An empty title falls back to the assembly name without extension.
            lblApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        lblApplicationDescription.Text = My.Application.Info.Description
        lblVersion.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & _
                                        ".0"
        lblDeveloper.Text = "Created by " & My.Application.Info.CompanyName
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub
End Class
