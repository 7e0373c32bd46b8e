''' <summary>
''' Hidden maintenance form. Typing the exact text in TextBox1 and clicking btnUnlock enables
''' btnBolo, which adds the reason and notes text columns to the Bolo and BoloVeh tables through
''' K9Connection and then disables itself.
''' </summary>
Public Class FixForm
    Private Sub btnUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlock.Click
        'Unlock the fix buttons.
        Try
            ' The comparison is an exact string match with no trimming, and any other text leaves
            ' btnBolo as it was.
            If TextBox1.Text = "17893" Then
                btnBolo.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error in the [Login Acct_UsernameComboBox_SelectionChangeCommitted] event!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBolo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBolo.Click
        'Create the two mssing fields for BOLO vehicles.
        Dim cmd As New OleDb.OleDbCommand
        Dim cmd2 As New OleDb.OleDbCommand
        Dim cmd3 As New OleDb.OleDbCommand
        Try
            connectToDB()

            cmd2.Connection = K9Connection
            ' Bolo is altered first. If the BoloVeh step then fails, the Bolo columns stay added
            ' and the button stays enabled, and a second run fails at this first ALTER because
            ' those columns already exist.
            cmd2.CommandText = "ALTER TABLE Bolo ADD COLUMN Bolo_Reason TEXT(50), Bolo_Notes TEXT(250); "
            cmd2.ExecuteNonQuery()

            cmd3.Connection = K9Connection
            cmd3.CommandText = "ALTER TABLE BoloVeh ADD COLUMN BoloVeh_Reason TEXT(50), BoloVeh_Notes TEXT(255); "
            cmd3.ExecuteNonQuery()

            K9Connection.Close()
            ' The button is disabled only after both ALTER statements succeed.
            btnBolo.Enabled = False
            MessageBox.Show("Updates complete!")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            'Dispose of the Cmd ojects and close the connection.
            If cmd IsNot Nothing Then
                cmd.Dispose()
            End If
            cmd2.Dispose()
            cmd3.Dispose()
            K9Connection.Close()
        End Try
    End Sub
End Class
