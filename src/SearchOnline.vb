Imports My_DVD_Album.com.amazon.webservices

Public Class SearchOnline

    ' The DVDs of the last search, in the order of ResultsListBox.
    Private m_FoundItems As New List(Of Item)

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        ' Whitespace-only input counts as empty, and the results of the previous search stay on
        ' screen.
        If Me.KeywordsTextBox.Text.Trim() = "" Then
            Me.MessageLabel.Text = "Enter one or more keywords to search for."
            Return
        End If
        Dim search As New ItemSearch
        search.SubscriptionId = My.Settings.AmazonSubscriptionId
        search.AssociateTag = My.Settings.AmazonAssociateTag
        ' One request per search; its SearchIndex comes from the AmazonSearchMode setting.
        search.Request = New ItemSearchRequest() {New ItemSearchRequest With {.Keywords = Me.KeywordsTextBox.Text.Trim(), .SearchIndex = My.Settings.AmazonSearchMode}}
        ' Cleared before the call, so a failed search leaves an empty list instead of stale titles
        ' that AddButton could still index.
        m_FoundItems.Clear()
        Me.ResultsListBox.Items.Clear()
        Try
            Dim service As New AWSECommerceService
            ' AmazonLocale (EN, UK, DE, JP, FR, CA) picks the setting AmazonUrlEN ... AmazonUrlCA.
            service.Url = CStr(My.Settings("AmazonUrl" & My.Settings.AmazonLocale))
            Dim response As ItemSearchResponse = service.ItemSearch(search)
            ' Items is null when the reply carries none; the empty array turns that into zero
            ' results instead of an exception.
            For Each items As Items In If(response.Items, New Items() {})
                If items.Item IsNot Nothing Then
                    m_FoundItems.AddRange(items.Item)
                End If
            Next
        Catch ex As Exception
            Me.MessageLabel.Text = "The search failed: " & ex.Message
            Return
        End Try
        ' Filled only after the call succeeded and in the same order, so index i in the list box
        ' is index i in m_FoundItems.
        For Each found As Item In m_FoundItems
            Me.ResultsListBox.Items.Add(found.ItemAttributes.Title)
        Next
        Me.MessageLabel.Text = m_FoundItems.Count & " DVDs found."
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If Me.ResultsListBox.SelectedIndex < 0 Then
            Me.MessageLabel.Text = "Select a DVD to add."
            Return
        End If
        ' Depends on that shared order to find the Item behind the selected title.
        Dim chosen As Item = m_FoundItems(Me.ResultsListBox.SelectedIndex)
        With chosen.ItemAttributes
            ' Several directors or actors are stored as one comma-separated string; for example,
            ' actors James Stewart and Kim Novak become "James Stewart, Kim Novak".
            Me.DVDsTableAdapter.Insert(chosen.ASIN, .Title, Join(.Director, ", "), Join(.Actor, ", "), .Studio, .ReleaseDate)
            Me.MessageLabel.Text = .Title & " was added to My DVDs."
        End With
    End Sub
End Class
