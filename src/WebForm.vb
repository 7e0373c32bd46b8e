''' <summary>
''' A form that hosts the WebBrowser1 control, with buttons to print the loaded page and to close
''' the form. Closing also resets the status text on K9Main, and the cursor is set back to the
''' default once the form is first shown. Every handler catches any exception and shows it in an
''' error message box instead of letting it propagate.
''' </summary>
Public Class WebForm

    Private Sub WebForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Any exception from hideInfoBar is reported here, and loading then carries on.
            Call hideInfoBar()

        Catch ex As Exception
            'handle the exeption error here...
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnExitWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitWeb.Click
        Try
            'click close and exit
            K9Main.lblStatus.Text = "Select a task from the menu... "

            ' The status reset comes first, so if setting the label throws, the form stays open
            ' and the error is shown.
            Me.Close()
        Catch ex As Exception
            'handle the exeption error here...
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnWebPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebPrint.Click
        Try

            ' Prints whatever document the browser currently holds.
            WebBrowser1.Print()

        Catch ex As Exception
            'handle the exeption error here...
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WebForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            'cancel the please wait cursor after form is displayed
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            'handle the exeption error here...
            Cursor.Current = Cursors.Default
            ' The cursor is reset in the catch block as well, so the error dialog never appears
            ' under a wait cursor.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
