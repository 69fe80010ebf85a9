Imports My_DVD_Album

Public Class SearchOnlineTests

    ''' <summary>
    ''' Starts the shared search service on the first call only, switches to the search part, types
    ''' the keywords and clicks Search; returns the part for the assertions.
    ''' </summary>
    Private Function Search(ByVal form As MainForm, ByVal keywords As String) As SearchOnline
        StartSearchService()
        form.SearchOnlineButton.PerformClick()
        form.SearchOnlinePart.KeywordsTextBox.Text = keywords
        form.SearchOnlinePart.SearchButton.PerformClick()
        Return form.SearchOnlinePart
    End Function

    <Fact>
    Public Sub SearchListsJustTheDVDsThatMatchEveryKeyword()
        UseNewDatabase()
        Using form As MainForm = ShowMainForm()
            Dim part As SearchOnline = Search(form, "hitchcock")
            ' The catalogue's book "Hitchcock" is in another SearchIndex.
            Assert.Equal(New Object() {"Rear Window", "Vertigo"}, part.ResultsListBox.Items.Cast(Of Object)().ToArray())
            Assert.Equal("2 DVDs found.", part.MessageLabel.Text)
            ' Every keyword must appear in a DVD's title, director or actors, so only one DVD
            ' matches both words.
            Search(form, "bogart falcon")
            Assert.Equal(New Object() {"The Maltese Falcon"}, part.ResultsListBox.Items.Cast(Of Object)().ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AddedDVDAppearsInMyDVDs()
        ' One DVD is already in the collection, so after Vertigo is added the list holds two, with
        ' Vertigo at index 1.
        UseNewDatabase("Casablanca")
        Using form As MainForm = ShowMainForm()
            Dim part As SearchOnline = Search(form, "vertigo")
            ' Vertigo is the only result of the search, so it is at index 0.
            part.ResultsListBox.SelectedIndex = 0
            part.AddButton.PerformClick()
            Assert.Equal("Vertigo was added to My DVDs.", part.MessageLabel.Text)
            ' Showing the list part again makes it refill from the database, which is how the
            ' added row becomes visible there.
            form.ViewDetailsButton.PerformClick()
            Dim list As ListDetails = form.ListDetailsPart
            Assert.Equal(2, list.DVDsListBox.Items.Count)
            list.DVDsListBox.SelectedIndex = 1
            Assert.Contains("Title: Vertigo", list.DetailsLabel.Text)
            Assert.Contains("Actors: James Stewart, Kim Novak", list.DetailsLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyKeywordsOrAnUnreachableServiceGiveAMessage()
        UseNewDatabase()
        Using form As MainForm = ShowMainForm()
            Dim part As SearchOnline = Search(form, "vertigo")
            ' Whitespace-only keywords are rejected before any call, so the single result of the
            ' first search stays in the list.
            Search(form, "   ")
            Assert.Equal("Enter one or more keywords to search for.", part.MessageLabel.Text)
            Assert.Equal(1, part.ResultsListBox.Items.Count)
            ' AmazonLocale picks its own URL; here UK's points at a port where nothing listens.
            My_DVD_Album.My.Settings("AmazonUrlUK") = "http://127.0.0.1:9/onca/soap"
            My_DVD_Album.My.Settings.AmazonLocale = "UK"
            ' The Finally restores EN, because the tests share the settings and later searches
            ' must reach the test service again.
            Try
                Search(form, "vertigo")
            Finally
                My_DVD_Album.My.Settings.AmazonLocale = "EN"
            End Try
            Assert.StartsWith("The search failed: ", part.MessageLabel.Text)
            ' The results are cleared before the call, so a failed search leaves the list empty.
            Assert.Equal(0, part.ResultsListBox.Items.Count)
        End Using
    End Sub
End Class
