''' <summary>
''' About dialog that, on load, takes its colors and opacity from user settings and fills its labels
''' from the assembly's information; the two link labels each open their own displayed text as a web
''' address or a mail address.
''' </summary>
Public NotInheritable Class frmAboutBox

  Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.BackColor = My.Settings.ColorPrimary
    Me.ForeColor = My.Settings.ColorSecondary
    ' The setting is read as a percentage, so a stored 80 becomes 0.8 in the 0–1 range that
    ' Opacity takes.
    Me.Opacity = My.Settings.Opacity / 100
    lnkFeatureRequests.LinkColor = My.Settings.ColorTertiary
    lnkWebsite.LinkColor = My.Settings.ColorTertiary

    ' Set the application title label.
    If My.Application.Info.Title <> "" Then
      lblApplicationTitle.Text = My.Application.Info.Title
    Else
      lblApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
    End If

    ' Initialize all of the text displayed on the About Box.
    lblApplicationDescription.Text = My.Application.Info.Description
    lblVersion.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ".0"

    lblDeveloper.Text = "Created by " & My.Application.Info.CompanyName
    lblCopyright.Text = My.Application.Info.Copyright
    ' Reads Title directly, so an empty title gives just "About " even though the label fell back
    ' to the assembly name.
    Me.Text = "About " & My.Application.Info.Title
  End Sub

  Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.Close()
  End Sub

  Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
    Me.Close()
  End Sub

  Private Sub lnkWebsite_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWebsite.LinkClicked
    ' The label's visible text is the address, so it must be written without a scheme.
    System.Diagnostics.Process.Start("http://" & sender.Text)
  End Sub

  Private Sub lnkFeatureRequests_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFeatureRequests.LinkClicked
    System.Diagnostics.Process.Start("mailto:" & sender.Text)
  End Sub
End Class
