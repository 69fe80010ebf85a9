Imports My_DVD_Album

Public Class ListDetailsTests

    <Fact>
    Public Sub ViewMyDVDsListsTheDatabaseAndShowsTheSelectedDetails()
        ' Rows are inserted in this order, so Vertigo is at index 1, and UseNewDatabase gives it
        ' the director "Director of Vertigo" and the date 2001-01-01.
        UseNewDatabase("Casablanca", "Vertigo")
        Using form As MainForm = ShowMainForm()
            Dim part As ListDetails = form.ListDetailsPart
            Assert.Equal(2, part.DVDsListBox.Items.Count)
            part.DVDsListBox.SelectedIndex = 1
            Assert.Contains("Title: Vertigo", part.DetailsLabel.Text)
            Assert.Contains("Director: Director of Vertigo", part.DetailsLabel.Text)
            Assert.Contains("ReleaseDate: 2001-01-01", part.DetailsLabel.Text)
            ' The details label skips the ID column.
            Assert.DoesNotContain("ID:", part.DetailsLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DetailedReportShowsEveryDVD()
        ' Three rows, so the report's table and its grid must each hold three.
        UseNewDatabase("Casablanca", "Vertigo", "Rear Window")
        Using form As MainForm = ShowMainForm()
            form.ListDetailsPart.ReportButton.PerformClick()
            ' The default form instance that the report button showed.
            Using report As DetailReport = My_DVD_Album.My.MyProject.Forms.DetailReport
                Assert.Equal(3, report.DVDCollectionDataSet.DVDs.Rows.Count)
                ' The report viewer's only child control is its grid; rows keep the table's order,
                ' so Casablanca is row 0 and Rear Window is row 2.
                Dim grid As DataGridView = CType(report.DetailedReportViewer.Controls(0), DataGridView)
                Assert.Equal(3, grid.Rows.Count)
                Assert.Equal("Rear Window", grid.Rows(2).Cells("Title").Value)
                Assert.Equal("Director of Casablanca", grid.Rows(0).Cells("Director").Value)
            End Using
        End Using
    End Sub
End Class
