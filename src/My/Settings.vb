Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' defaultDataRoot and BackupPath default to folders on a Windows drive (C:\). Where paths
        ''' are not Windows paths, a value still holding that default is pointed at the same folder
        ''' name under the user's home, so the first start can create its data folder there.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            If System.IO.Path.DirectorySeparatorChar = "\"c Then Exit Sub
            Dim home As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
            If Me.defaultDataRoot = "C:\SYVITIX Data" Then Me.defaultDataRoot = System.IO.Path.Combine(home, "SYVITIX Data")
            If Me.BackupPath = "C:\CYDERIA06 Backup" Then Me.BackupPath = System.IO.Path.Combine(home, "CYDERIA06 Backup")
        End Sub

        ''' <summary>
        ''' Mono saves a setting of a type other than String that was never assigned (a colour, a
        ''' font) as an empty value, which reads back as Color.Empty or Nothing. Assigned its own
        ''' value, it is written.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Me.Properties
                If p.PropertyType IsNot GetType(String) Then Me(p.Name) = Me(p.Name)
            Next
        End Sub

    End Class

End Namespace
