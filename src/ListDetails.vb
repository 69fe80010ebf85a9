''' <summary>
''' Shows the DVDs table in a list box and reloads it whenever this view becomes visible. Picking a
''' row writes each of its columns except ID into a label, and the report button opens the detail
''' report form.
''' </summary>
Public Class ListDetails

    Private Sub ListDetails_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Refilled each time the part is shown, so DVDs added from Search Online appear.
        If Me.Visible Then
            Me.DVDsTableAdapter.Fill(Me.DVDCollectionDataSet.DVDs)
        End If
    End Sub

    Private Sub DVDsListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DVDsListBox.SelectedIndexChanged
        Dim details As New System.Text.StringBuilder
        ' With nothing selected, TryCast yields Nothing, so the loop is skipped and the label is
        ' emptied.
        Dim selected As DataRowView = TryCast(Me.DVDsListBox.SelectedItem, DataRowView)
        If selected IsNot Nothing Then
            For Each column As DataColumn In selected.Row.Table.Columns
                If column.ColumnName <> "ID" Then
                    ' A Title column holding Matrix gives the line "Title: Matrix"; a DBNull value
                    ' prints as empty text.
                    details.AppendLine(column.ColumnName & ": " & selected(column.ColumnName).ToString())
                End If
            Next
        End If
        Me.DetailsLabel.Text = details.ToString()
    End Sub

    Private Sub ReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportButton.Click
        My.Forms.DetailReport.Show()
    End Sub
End Class
