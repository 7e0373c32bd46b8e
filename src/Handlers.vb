' Drives a form that works with picture records tied to the handler value in Handler_InfoTextBox1.
' The photos button copies that value and a process name into shared variables and then opens
' ImageViewer as a modal dialog. countItems counts the matching PicInfo rows and shows the total
' on the button. Two link labels show or hide Panel1 by changing its height.
Imports System.Data.OleDb


Partial Public Class Handlers
    Inherits System.Windows.Forms.Form

    Friend WithEvents Handler_InfoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnPhotos As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Private Sub btnPhotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhotos.Click
        Try
            ' Both shared values are set before the viewer is created, so they are already in
            ' place while ShowDialog blocks.
            currForm = "Handler"
            myGuid = Handler_InfoTextBox1.Text
            Dim mf As New ImageViewer
            mf.ShowDialog()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub countItems()
        Try
            ' Empty text skips the query, and the button caption keeps its previous value.
            If Handler_InfoTextBox1.Text = "" Then
            Else
                connectToDB()
                Dim tempResult As Integer
                Try
                    ' OleDb binds ? placeholders by position, not by name, so the single parameter
                    ' fills Pic_Misc.
                    Dim cmd As New OleDbCommand("SELECT COUNT(*) from PicInfo WHERE Pic_Process = 'Handler'" & " AND Pic_Misc = ?", K9Connection)
                    cmd.Parameters.AddWithValue("?", Handler_InfoTextBox1.Text)
                    tempResult = cmd.ExecuteScalar()
                Finally
                    ' The connection closes even if the query throws; the outer Catch then reports
                    ' the error and the caption is left unchanged.
                    K9Connection.Close()
                End Try
                ' Three matching rows give the caption "Files (3)".
                btnPhotos.Text = "Files (" & tempResult & ")"
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Try
            Panel1.Visible = True
            ' lnkClose reverses this by hiding the panel and setting its height back to 17.
            Panel1.Height = 150

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkClose.Click
        Try
            Panel1.Visible = False
            Panel1.Height = 17

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
