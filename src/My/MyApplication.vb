' Handles application-wide events: on shutdown it hides the tray icon and clears several shared
' values, and any exception left unhandled anywhere in the program is reported in an error message
' box.
Namespace My

Partial Friend Class MyApplication

    Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
        ' Any failure during this cleanup is shown to the user and goes no further, so shutdown
        ' continues.
        Try
            My.Forms.K9Main.NotifyIcon1.Visible = False
            ' These shared values are cleared only after the icon is hidden.
            AgyInfo = Nothing
            myGuid = Nothing
            InfoPass = Nothing
            Gpass = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

	Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
		' The exception's own message is appended inside brackets after the fixed advice text.
		MessageBox.Show("CYDERIA 2006 has encountered an unknown error. Please ensure that you are running the software using Windows XP service pack 2 or better. Also be sure that you have not downloaded the software using the 'Firefox' browser. Fabrikam Software makes every attempt to identify the causes of these errors when they occur and adjust the software accordingly. We ask that you contact us at 555-555-0100 so that we may identify the circumstances under which this error occurred. Thank you-  ERROR MESSAGE[" & e.Exception.Message & "]", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
	End Sub

End Class

End Namespace
