Public Class DetailReport

    Private Sub DetailReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill before refreshing, or the report renders with no DVD rows.
        Me.DVDsTableAdapter.Fill(Me.DVDCollectionDataSet.DVDs)

        'This line of code refreshes the report viewer 
        Me.DetailedReportViewer.RefreshReport()
    End Sub
End Class
