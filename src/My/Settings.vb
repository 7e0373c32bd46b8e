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

    End Class

End Namespace
