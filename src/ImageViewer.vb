''' <summary>
''' Photos and files attached to one record. The caller sets currForm (the PicInfo Pic_Process key,
''' e.g. "usage") and myGuid (the record ID kept in Pic_Misc) before ShowDialog, the same pair its
''' countItems counts. The files are kept in the PicturePath folder as Pic_ID plus Pic_FileType.
''' </summary>
Public Class ImageViewer

    ''' <summary>
    ''' Clears the shared frmImageViewer reference that Load set, so it does not point at this form
    ''' once it has closed.
    ''' </summary>
    Private Sub ImageViewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            frmImageViewer = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ImageViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The shared reference is set before the database work, so it holds even when the fill
            ' below throws and the error box is shown.
            frmImageViewer = Me
            ' The connection string is replaced from K9ConnString before the first Fill, so the
            ' query runs against the database that setting names.
            Me.PicInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' Reads every PicInfo row, and the filter that follows narrows them in memory to the
            ' calling record. In that filter, "" & turns a Nothing currForm or myGuid into an
            ' empty string, and each quote is doubled so it stays inside the string literal, e.g.
            ' a'b becomes 'a''b'.
            Me.PicInfoTableAdapter.Fill(Me.WELDEFENDataSet.PicInfo)
            ' Only the rows of the calling record are shown.
            Me.PicInfoBindingSource.Filter = "Pic_Process = '" & ("" & currForm).Replace("'", "''") & "' AND Pic_Misc = '" & ("" & myGuid).Replace("'", "''") & "'"
            Me.PicInfoBindingSource.Sort = "Pic_Date"
            Call showPicture()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Full path of the current row's file in the picture folder, or "" when there is no row.
    ''' </summary>
    Private Function currentFilePath() As String
        ' Current is Nothing when the filter leaves no rows. The empty result then falls to Case
        ' Else in showPicture and makes open and delete do nothing.
        If Me.PicInfoBindingSource.Current Is Nothing Then
            Return ""
        End If
        Dim picRow As WELDEFENDataSet.PicInfoRow = CType(CType(Me.PicInfoBindingSource.Current, DataRowView).Row, WELDEFENDataSet.PicInfoRow)
        ' With PicturePath P, Pic_ID 42 and Pic_FileType ".png" this returns P\42.png. A null
        ' Pic_FileType gives P\42, and showPicture will not display a path with an empty
        ' extension.
        Return My.Settings.PicturePath & "\" & picRow.Pic_ID & If(picRow.IsPic_FileTypeNull(), "", picRow.Pic_FileType)
    End Function

    ''' <summary>
    ''' Puts the current row's file in PictureBox1 only when it has an image extension and exists.
    ''' Every other outcome, an error included, empties the box rather than leaving the previous
    ''' picture.
    ''' </summary>
    Private Sub showPicture()
        Try
            Dim picPath As String = currentFilePath()
            Select Case LCase(IO.Path.GetExtension(picPath))
                Case ".jpg", ".jpeg", ".gif", ".bmp", ".png", ".tif", ".tiff"
                    If IO.File.Exists(picPath) Then
                        ' Read through a stream so the file is not held open by the picture box.
                        PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(picPath)))
                    Else
                        PictureBox1.Image = Nothing
                    End If
                Case Else
                    PictureBox1.Image = Nothing
            End Select
        Catch ex As Exception
            ' A file that exists but cannot be decoded as an image ends here, with an empty box
            ' and no message.
            PictureBox1.Image = Nothing
        End Try
    End Sub

    Private Sub PicInfoBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicInfoBindingSource.CurrentChanged
        Call showPicture()
    End Sub

    Private Sub btnAddFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFile.Click
        Try
            txtFileName.Text = ""
            txtDescription.Text = ""
            GroupBox1.Visible = True
            btnBrowse.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                txtFileName.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the chosen file into the picture folder under a new ID and records it in PicInfo
    ''' for the calling record.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Try
            ' Or evaluates both tests, and File.Exists("") returns False. An empty box and a typed
            ' path that does not exist are both rejected here.
            If txtFileName.Text = "" Or Not IO.File.Exists(txtFileName.Text) Then
                MessageBox.Show("Please select a file or click 'Cancel'", "*** Selection Error ***", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The same GUID string names the copied file and fills Pic_ID, which is how
            ' currentFilePath finds the file again.
            Dim picID As String = System.Guid.NewGuid.ToString
            ' The extension, dot included, is cut to 8 characters: ".jpeg" stays whole and
            ' ".document" becomes ".documen". The cut value goes into both the copied name and
            ' Pic_FileType, so the rebuilt path matches the file on disk.
            Dim fileType As String = Microsoft.VisualBasic.Left(IO.Path.GetExtension(txtFileName.Text), 8)
            If Not IO.Directory.Exists(My.Settings.PicturePath) Then
                IO.Directory.CreateDirectory(My.Settings.PicturePath)
            End If
            ' The file is copied before the row is added, so a copy that throws leaves no PicInfo
            ' row naming a file that was never written.
            IO.File.Copy(txtFileName.Text, My.Settings.PicturePath & "\" & picID & fileType)

            ' currForm and myGuid go into the two columns the load filter tests, so the new row
            ' appears in this view. The original file name is cut to 50 characters.
            Me.WELDEFENDataSet.PicInfo.AddPicInfoRow(picID, Microsoft.VisualBasic.Left(IO.Path.GetFileName(txtFileName.Text), 50), currForm, txtDescription.Text, AgyInfo(3), Now, Nothing, myGuid, fileType)
            Me.PicInfoTableAdapter.Update(Me.WELDEFENDataSet.PicInfo)
            GroupBox1.Visible = False
            ' Find returns the row's index in the filtered, sorted view, and setting Position
            ' makes the new row current.
            Me.PicInfoBindingSource.Position = Me.PicInfoBindingSource.Find("Pic_ID", picID)
            Call showPicture()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, PicInfoDataGridView.DoubleClick
        Try
            Dim picPath As String = currentFilePath()
            If picPath <> "" Then
                If IO.File.Exists(picPath) Then
                    ' Opens the file in the program the system associates with its type.
                    System.Diagnostics.Process.Start(picPath)
                Else
                    MessageBox.Show("The file " & picPath & " could not be found.", "CYDERIA 2006")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim picPath As String = currentFilePath()
            If picPath = "" Then
                Exit Sub
            End If
            Dim MsgAns As DialogResult
            ' Button2, No, is the default, so pressing Enter does not delete.
            MsgAns = MessageBox.Show("Are you sure you want to delete this file?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If MsgAns = DialogResult.Yes Then
                PictureBox1.Image = Nothing
                If IO.File.Exists(picPath) Then
                    IO.File.Delete(picPath)
                End If
                ' A file already missing is tolerated, and the row is still removed: RemoveCurrent
                ' marks it deleted in the DataSet and Update then sends the DELETE.
                Me.PicInfoBindingSource.RemoveCurrent()
                Me.PicInfoTableAdapter.Update(Me.WELDEFENDataSet.PicInfo)
                Call showPicture()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
