''' <summary>
''' An about box that fills its caption and labels from the program's assembly information when it
''' loads, and closes when OK is clicked.
''' </summary>
Public NotInheritable Class HelpAbout

    Private Sub HelpAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        Me.TitleLabel.Text = My.Application.Info.Title
        Me.VersionLabel.Text = "Version " & My.Application.Info.Version.ToString()
        Me.CopyrightLabel.Text = My.Application.Info.Copyright
        Me.DescriptionLabel.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
