Imports System.Data.OleDb

Partial Public Class AgencyInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A refused registration code: the copy stays unregistered, and after five refused
    ''' attempts the program ends, as a wrong subscriber number does.
    ''' </summary>
    Private Sub regFailure()
        MessageBox.Show("The registration information provided is not valid. Please check the name and the key codes and try again." + ControlChars.Lf + ControlChars.Cr + "If you continue to have problems, contact us at support@vendor.example for help!", "REGISTRATION ERROR!", MessageBoxButtons.OK)
        AgyInfo(7) = "NO"
        AgyInfo(1) = "UNREGISTERED"
        AGY_AgencyNameTextBox.Text = "UNREGISTERED"
        AGY_RegisteredTextBox.Text = "NO"
        RegAttempts = RegAttempts + 1
        If RegAttempts >= 5 Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Copies the selection lists of the database at oldDBPath into the database now in use
    ''' (My.Settings.DBPath), so a new trainee database starts with the same choices.
    ''' </summary>
    Private Sub TrainerDefaultLists(ByVal oldDBPath As String)
        Dim lists() As String = {"weather", "usagetypes", "usagefindtypes", "Unittable", "treatmenttypes", "trainingtypes", "teamtypes", _
                                 "sessiontype", "hideloc", "groundcond", "districts", "certtypes", "aidtypes", "aggressacts", "activitycodes"}
        Dim oldConn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & oldDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Try
            oldConn.Open()
            For Each list As String In lists
                Dim cmd As New OleDbCommand("INSERT INTO [;DATABASE=" & My.Settings.DBPath & ";PWD=YOUR_DB_PASSWORD]." & list & " SELECT * FROM " & list, oldConn)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oldConn.Close()
        End Try
    End Sub

End Class
