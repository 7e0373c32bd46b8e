' Prepares the main window on load and first show, keeps a fixed splitter width on resize, selects
' the infobar list entry for a named task, and toggles the infobar from its link. Load stores the
' form in frmK9Main before any other step. It then sets the version label, tooltip colours and
' exit-button text from settings, and may block on a modal demo dialog. Shown runs after Load: it
' applies the ShowInfoBar setting, fills the infobar list, and only then selects index 0 and
' labels it "Main Menu". Every method except the resize handler catches any exception and shows
' its message in a dialog; the resize handler drops it silently.
Partial Public Class K9Main
    Inherits System.Windows.Forms.Form

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'set public variable for called forms to act upon
            frmK9Main = Me
            ' The infobar starts hidden here; Main_Shown later hides or shows it according to the
            ' ShowInfoBar setting.
            HideInfoBar()
            lblStatusVersion.Text = "Software Version: " & Application.ProductVersion
            setInfobarPanelColors()
            ' Under ClickOnce network deployment, the deployment's version replaces the product
            ' version set just above; otherwise the product version stays.
            If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
                lblStatusVersion.Text = "Software Version: " & System.Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString
            End If
            Me.NotifyIcon1.Visible = False
            Me.SplitContainer1.IsSplitterFixed = True
            'shows the demo information form for demo and student users
            If AgyInfo(7) = "NO" Or AgyInfo(7) = "STUDENT" Then
                Dim myForm = New DEMOInfo
                ' ShowDialog blocks, so the remaining load steps wait until the demo dialog is
                ' closed.
                myForm.ShowDialog()
                mnuSpecialOffers.Visible = True
            End If
            'set toolbar backup menu text
            If My.Settings.BackupOnShutdown = True Then
                Me.btnExit.Text = "Backup and Close"
            End If
            'format tooltip
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
            Me.btnUsage.Focus()
            If My.Settings.AutoSecBackup = True Then
                occasionalBackup()
            End If
        Catch myException As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myException.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try

            ' Every resize puts the left pane back to 242 pixels, so a width dragged by the user
            ' does not survive a resize; any exception from this is ignored.
            Me.SplitContainer2.SplitterDistance = 242


        Catch myException As Exception
        End Try
    End Sub

    Private Sub Main_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Me.lblStatus.Text = "Select a task from the menu... "
            ' Mono leaves a maximized window at its design size where no window manager maximizes it.
            If Me.WindowState = FormWindowState.Maximized Then Me.Bounds = Screen.PrimaryScreen.WorkingArea
            ' The splitter width is set again after the bounds may have changed for a maximized
            ' window.
            Me.SplitContainer2.SplitterDistance = 242
            'check to see if infobar is to be shown or not
            If My.Settings.ShowInfoBar = False Then
                HideInfoBar()
            Else
                showInfoBar()
            End If
            'sets default infoBarSelection to Main Menu
            fillInfoBarListItems()
            ' "Control" is the same key that fillInfobarList maps to index 0, matching the
            ' selection made next.
            AgyInfo(18) = "Control"
            frmK9Main.lstInfoBar.SelectedIndex = 0
            frmK9Main.lblInfbarForm.Text = "Main Menu"
            checkReminders()
        Catch myException As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myException.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a task name to a fixed position in lstInfoBar, so the indexes depend on the order of
    ''' the filled list. For example, "Medical" selects index 7. A name with no case leaves the
    ''' selection unchanged, and an index beyond the list's count throws and is reported.
    ''' </summary>
    Private Sub fillInfobarList(ByVal whichList As String)
        'Subroutine setting default beginner list to be viewed upon begin of a task. 'Non-CurrentUser Specific'
        Try
            Select Case whichList


                Case "Control"
                    lstInfoBar.SelectedIndex = 0 'switch to Main Menu
                Case "UseList"
                    lstInfoBar.SelectedIndex = 5
                Case "Medical"
                    lstInfoBar.SelectedIndex = 7
                Case "Log"
                    lstInfoBar.SelectedIndex = 11
                Case "TrainingList"
                    lstInfoBar.SelectedIndex = 6
                Case "TrainingForm"
                    lstInfoBar.SelectedIndex = 3
                Case "UseForm"
                    lstInfoBar.SelectedIndex = 1
                Case "CertForm"
                    lstInfoBar.SelectedIndex = 9
                Case "Resume"
                    lstInfoBar.SelectedIndex = 10
                Case "Expense"
                    lstInfoBar.SelectedIndex = 8
                Case "Contacts"
                    lstInfoBar.SelectedIndex = 12
                Case "Printing"
                    lstInfoBar.SelectedIndex = 13
                Case "UseActs"
                    lstInfoBar.SelectedIndex = 2
                Case "TrainingActs"
                    lstInfoBar.SelectedIndex = 4
                Case "UseOfForce"
                    lstInfoBar.SelectedIndex = 14
                Case "Suspects"
                    lstInfoBar.SelectedIndex = 16
                Case "Vehicle"
                    lstInfoBar.SelectedIndex = 17
                Case "Citations"
                    lstInfoBar.SelectedIndex = 18
                Case "K9Info"
                    lstInfoBar.SelectedIndex = 19
                Case "UserInfo"
                    lstInfoBar.SelectedIndex = 20
                Case "TngAids"
                    lstInfoBar.SelectedIndex = 21
            End Select
        Catch myException As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myException.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkView_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkView.LinkClicked
        Try
            ' The link's current text decides the action; any text other than the two shown here
            ' does nothing.
            Select Case Me.lnkView.Text
                Case "View InfoBar"
                    showInfoBar()
                Case "Hide InfoBar"
                    HideInfoBar()
            End Select


        Catch myException As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myException.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
