Public Class Settings

    ''' <summary>
    ''' Lists each of the program's settings with the value it uses; the dialog changes none.
    ''' </summary>
    Private Sub Settings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ListViewSettings.Items.Clear()
        For Each setting As System.Configuration.SettingsProperty In My.Settings.Properties
            ListViewSettings.Items.Add(setting.Name).SubItems.Add(CStr(My.Settings(setting.Name)))
        Next
    End Sub

End Class
