''' <summary>
''' Training Act Maintenance: the training twin of UseActList. It lists every training activity
''' and, on request, converts weights to pounds and fills the empty fields with the defaults the
''' training activity form saves (N/A, or 0 for the ratings).
''' </summary>
Public Class TngActList

    ''' <summary>
    ''' Load runs once. If setting the connection or filling the list throws, the message is shown
    ''' and the form stays open with an empty grid.
    ''' </summary>
    Private Sub TngActList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string must be set before fillList, since Fill uses the adapter's
            ' connection.
            Me.TrainingactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            usePositionBox(Me.TrainingactsBindingNavigator)
            Call fillList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' fillList has its own Try, so a failed reload shows its own message and does not stop the
    ''' caller. For Maintain this means the completion text still appears after the message.
    ''' </summary>
    Private Sub fillList()
        Try
            Me.TrainingactsTableAdapter.Fill(Me.WELDEFENDataSet.trainingacts)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Walks every training activity and converts the weight to pounds as UseActList does for
    ''' usage. Empty text fields get N/A and non-numeric ratings 0, then it saves and reloads.
    ''' adjustmade counts each field changed.
    ''' </summary>
    Private Sub Maintain()
        Try
            Dim counter As Integer
            Dim Wgt As Double
            Dim WgtUni As String = ""
            Dim adjustmade As Integer
            ' DoEvents runs inside the loop below and lets clicks through, so the buttons and grid
            ' are locked. A click on the grid would move the current row, and a second Maintain
            ' would start a nested pass.
            btnExit.Enabled = False
            btnMaint.Enabled = False
            TrainingactsDataGridView.Enabled = False
            ' The loop reads the grid's CurrentRow, which follows the binding source's position.
            ' It starts at the first row and each pass ends with MoveNext. Count is read once, so
            ' an empty list runs no passes and goes straight to the save.
            Me.TrainingactsBindingSource.MoveFirst()
            For counter = 0 To (Me.TrainingactsBindingSource.Count - 1)
                With TrainingactsDataGridView.CurrentRow
                    ' IsNumeric is False for a null or blank weight, so such rows take the Else
                    ' branch and get 0 in both weight fields.
                    If IsNumeric(.Cells("DataGridViewTextBoxColumn7").Value) Then
                        Wgt = .Cells("DataGridViewTextBoxColumn7").Value
                        ' A null unit leaves WgtUni as the Nothing set at the end of the previous
                        ' pass. That matches no case below, so the pounds become 0.
                        If Not IsDBNull(.Cells("DataGridViewTextBoxColumn8").Value) Then
                            WgtUni = .Cells("DataGridViewTextBoxColumn8").Value
                        End If
                        ' The same factors as the training activity form.
                        Select Case WgtUni
                            ' Example: 500 GM(S) gives 500 × 0.002205 = 1.1025 pounds, 2 KILO(S)
                            ' gives 4.4092, and 8 OZ. gives 0.5. Any other unit text gives 0.
                            Case "GM(S)"
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt * 0.002205
                            Case "LBS"
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt
                            Case "KILO(S)"
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt * 2.2046
                            Case "OZ."
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt * 0.0625
                            Case Else
                                .Cells("DataGridViewTextBoxColumn9").Value = 0
                        End Select
                        ' Each message replaces the text box rather than appending, so only the
                        ' latest adjustment stays visible.
                        txtResults.Text = "Row (" & counter & ") Wgt in LBS adjusted." & vbNewLine
                        Application.DoEvents()
                        ' This counts every row with a numeric weight, even one in LBS whose
                        ' pounds value does not change.
                        adjustmade = adjustmade + 1
                    Else
                        .Cells("DataGridViewTextBoxColumn9").Value = "0"
                        .Cells("DataGridViewTextBoxColumn7").Value = "0"
                        txtResults.Text = "Row (" & counter & ") Added 0 to wgt fields" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    ' Unit, aid, engaged properly, height, depth, location, distraction and scent
                    ' item.
                    For Each colName As String In New String() {"DataGridViewTextBoxColumn8", "DataGridViewTextBoxColumn10", "DataGridViewTextBoxColumn11", "DataGridViewTextBoxColumn12", "DataGridViewTextBoxColumn13", "DataGridViewTextBoxColumn14", "DataGridViewTextBoxColumn15", "DataGridViewTextBoxColumn21"}
                        ' OrElse is needed because comparing a DBNull to "" would throw. The unit
                        ' column is filled here, after the weight above was already worked out
                        ' with no unit, so that row's pounds stay 0.
                        If IsDBNull(.Cells(colName).Value) OrElse .Cells(colName).Value = "" Then
                            .Cells(colName).Value = "N/A"
                            txtResults.Text = "Row (" & counter & ") Added 'N/A' to " & TrainingactsDataGridView.Columns(colName).HeaderText & " field" & vbNewLine
                            Application.DoEvents()
                            adjustmade = adjustmade + 1
                        End If
                    Next
                    ' Search, indication and difficulty evaluations.
                    For Each colName As String In New String() {"DataGridViewTextBoxColumn17", "DataGridViewTextBoxColumn18", "DataGridViewTextBoxColumn19"}
                        ' IsNumeric is False for DBNull and blank text, so null ratings become "0"
                        ' as well.
                        If Not IsNumeric(.Cells(colName).Value) Then
                            .Cells(colName).Value = "0"
                            txtResults.Text = "Row (" & counter & ") Added '0' to " & TrainingactsDataGridView.Columns(colName).HeaderText & " field" & vbNewLine
                            Application.DoEvents()
                            adjustmade = adjustmade + 1
                        End If
                    Next
                    ' Reset so a row with a null unit does not reuse the previous row's unit.
                    Wgt = Nothing
                    WgtUni = Nothing
                    Me.TrainingactsBindingSource.MoveNext()
                End With
            Next counter
            ' Validate commits the grid's open cell edit, and EndEdit pushes the current row into
            ' the table. Without both steps, the last row's changes could be missing from the
            ' Update.
            txtResults.Text = "Saving changes..."
            Application.DoEvents()
            Me.Validate()
            Me.TrainingactsBindingSource.EndEdit()
            Me.TrainingactsTableAdapter.Update(Me.WELDEFENDataSet.trainingacts)
            ' The reload shows the rows as stored after the Update.
            Call fillList()
            txtResults.Text = "Cleanup process complete. " & adjustmade & " changes made."
            Application.DoEvents()
            btnExit.Enabled = True
            btnMaint.Enabled = True
            TrainingactsDataGridView.Enabled = True
        Catch ex As Exception
            ' The controls are unlocked again so the form is not left frozen. Edits made before
            ' the error stay in the dataset unsaved, because the Update was not reached.
            btnExit.Enabled = True
            btnMaint.Enabled = True
            TrainingactsDataGridView.Enabled = True
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Maintain catches its own errors, so this Catch only sees what escapes it.
    ''' </summary>
    Private Sub btnMaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaint.Click
        Try
            Maintain()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
