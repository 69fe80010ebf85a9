Imports My_DVD_Album

Public Class MainFormTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithMyDVDsFirst()
        UseNewDatabase()
        Using form As MainForm = ShowMainForm()
            ' The caption and the background image come from the main form's designer settings.
            Assert.Equal("My DVD Album - Amazon-enabled DVD Movie Collection", form.Text)
            Assert.NotNull(form.BackgroundImage)
            Assert.True(form.ListDetailsPart.Visible)
            Assert.False(form.SearchOnlinePart.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingShowsOnePartAndKeepsTheOthersState()
        UseNewDatabase()
        Using form As MainForm = ShowMainForm()
            form.SearchOnlineButton.PerformClick()
            Assert.True(form.SearchOnlinePart.Visible)
            Assert.False(form.ListDetailsPart.Visible)
            ' Typed text that is never searched for; it only has to survive the round trip.
            form.SearchOnlinePart.KeywordsTextBox.Text = "vertigo"
            form.ViewDetailsButton.PerformClick()
            Assert.True(form.ListDetailsPart.Visible)
            Assert.False(form.SearchOnlinePart.Visible)
            form.SearchOnlineButton.PerformClick()
            Assert.Equal("vertigo", form.SearchOnlinePart.KeywordsTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheProgramInfoAndOKClosesIt()
        UseNewDatabase()
        Using form As MainForm = ShowMainForm()
            form.HelpAbout.PerformClick()
            Dim about As HelpAbout = My_DVD_Album.My.MyProject.Forms.HelpAbout
            Assert.True(about.Visible)
            Assert.Equal("My DVD Album", about.TitleLabel.Text)
            Assert.Equal("Version 1.0.0.0", about.VersionLabel.Text)
            Assert.Contains("Copyright", about.CopyrightLabel.Text)
            Assert.Contains("DVD", about.DescriptionLabel.Text)
            ' OK closes the form, so afterwards it is no longer visible.
            about.OKButton.PerformClick()
            Assert.False(about.Visible)
        End Using
    End Sub
End Class
