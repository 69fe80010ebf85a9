Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Runs before My.Settings' auto-save. Mono writes a setting that was never assigned as an empty
        ''' value, which would leave AmazonLocale and AmazonSearchMode empty on the next start; assigning
        ''' each loaded setting its own value makes Mono save it as it is.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            For Each value As System.Configuration.SettingsPropertyValue In My.Settings.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
