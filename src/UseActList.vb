''' <summary>
''' Windows form that lists the usageacts table in a read-only grid and runs a one-pass cleanup over
''' it. On load it points the table adapter at the connection string from the settings, locks the
''' grid, and fills the dataset through fillList. The Maintain button runs Maintain: it steps the
''' binding source row by row, fills missing or non-numeric fields with defaults, and derives a
''' weight in pounds from the weight and its unit. It then saves through the same adapter and
''' reloads the list. Every handler reports a failure in a message box instead of letting it escape.
''' </summary>
Public Class UseActList

    ''' <summary>
    ''' Validate pushes the focused control's pending value into its binding, and EndEdit commits
    ''' the current row into the dataset. Update then writes the dataset's changed rows back through
    ''' the adapter, so all three steps must run in this order.
    ''' </summary>
    Private Sub UsageactsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsageactsBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.UsageactsBindingSource.EndEdit()
            Me.UsageactsTableAdapter.Update(Me.WELDEFENDataSet.usageacts)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseActList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string must be set before the first fill, because fillList uses this
            ' adapter's connection.
            Me.UsageactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' The grid is read-only, so records change only through Maintain. (Set before the fill:
            ' under Mono a grid still open to user-added rows adds an empty row to the list.)
            Me.UsageactsDataGridView.AllowUserToAddRows = False
            Me.UsageactsDataGridView.AllowUserToDeleteRows = False
            Me.UsageactsDataGridView.ReadOnly = True
            usePositionBox(Me.UsageactsBindingNavigator)
            Call fillList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub fillList()
        Try
            ' Fill loads usageacts into the dataset the grid is bound to. The local catch means a
            ' fill error is shown without aborting the caller, so Load and Maintain carry on after
            ' a failed reload.
            Me.UsageactsTableAdapter.Fill(Me.WELDEFENDataSet.usageacts)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Maintain()
        Try
            Dim counter As Integer
            Dim Wgt As Double
            Dim WgtUni As String = ""
            Dim adjustmade As Integer
            ' The controls stay disabled for the whole pass because the DoEvents calls below
            ' process user input. Without this, a click could close the form, start a second pass,
            ' or move the grid's current row mid-loop.
            btnExit.Enabled = False
            btnMaint.Enabled = False
            UsageactsDataGridView.Enabled = False
            ' The loop reads the grid's CurrentRow and advances with MoveNext, so it relies on the
            ' binding source position driving the grid's current row. It must start at the first
            ' record to visit each row exactly once.
            Me.UsageactsBindingSource.MoveFirst()
            For counter = 0 To (Me.UsageactsBindingSource.Count - 1)
                With UsageactsDataGridView.CurrentRow
                    If IsNumeric(.Cells("DataGridViewTextBoxColumn7").Value) Then
                        Wgt = .Cells("DataGridViewTextBoxColumn7").Value
                        ' If the unit is DBNull, WgtUni keeps its reset value of Nothing, and the
                        ' Select below falls to Case Else.
                        If Not IsDBNull(.Cells("DataGridViewTextBoxColumn8").Value) Then
                            WgtUni = .Cells("DataGridViewTextBoxColumn8").Value
                        End If
                        Select Case WgtUni
                            Case "GM(S)"
                                ' Grams to pounds, for example 500 GM(S) gives 500 × 0.002205 =
                                ' 1.1025.
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt * 0.0022050
                                txtResults.Text = "Row (" & counter & ") Wgt in LBS adjusted." & vbNewLine
                                Application.DoEvents()
                                adjustmade = adjustmade + 1
                            Case "LBS"
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt
                                txtResults.Text = "Row (" & counter & ") Wgt in LBS adjusted." & vbNewLine
                                Application.DoEvents()
                                adjustmade = adjustmade + 1
                            Case "KILO(S)"
                                ' Kilograms to pounds, for example 2 KILO(S) gives 2 × 2.2046 =
                                ' 4.4092.
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt * 2.20460
                                txtResults.Text = "Row (" & counter & ") Wgt in LBS adjusted." & vbNewLine
                                Application.DoEvents()
                                adjustmade = adjustmade + 1
                            Case "OZ."
                                ' Ounces to pounds, for example 16 OZ. gives 16 × 0.0625 = 1.
                                .Cells("DataGridViewTextBoxColumn9").Value = Wgt * 0.06250
                                txtResults.Text = "Row (" & counter & ") Wgt in LBS adjusted." & vbNewLine
                                Application.DoEvents()
                                adjustmade = adjustmade + 1
                            Case Else
                                ' For an unknown or missing unit, the pounds field is forced to 0.
                                ' A field already equal to 0 is left alone and is not counted as a
                                ' change.
                                If IsDBNull(.Cells("DataGridViewTextBoxColumn9").Value) OrElse Not .Cells("DataGridViewTextBoxColumn9").Value = 0 Then
                                    .Cells("DataGridViewTextBoxColumn9").Value = "0"
                                    txtResults.Text = "Row (" & counter & ") Added 0 to Wgt in LBS field" & vbNewLine
                                    Application.DoEvents()
                                    adjustmade = adjustmade + 1
                                End If
                        End Select
                    Else
                        ' A non-numeric weight zeroes both the weight and the pounds field.
                        .Cells("DataGridViewTextBoxColumn9").Value = "0"
                        .Cells("DataGridViewTextBoxColumn7").Value = "0"
                        txtResults.Text = "Row (" & counter & ") Added 0 to wgt fields" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    ' This runs after the unit has been used above, so a row whose unit was DBNull
                    ' was already treated as unknown before it becomes "N/A".
                    If IsDBNull(.Cells("DataGridViewTextBoxColumn8").Value) Then
                        .Cells("DataGridViewTextBoxColumn8").Value = "N/A"
                        txtResults.Text = "Row (" & counter & ") Added 'N/A' to Weight Units field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If IsDBNull(.Cells("DataGridViewTextBoxColumn11").Value) Then
                        .Cells("DataGridViewTextBoxColumn11").Value = "N/A"
                        txtResults.Text = "Row (" & counter & ") Added 'N/A' to Alert Results field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If IsDBNull(.Cells("DataGridViewTextBoxColumn14").Value) Then
                        .Cells("DataGridViewTextBoxColumn14").Value = "N/A"
                        txtResults.Text = "Row (" & counter & ") Added 'N/A' to Property # field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If IsDBNull(.Cells("DataGridViewTextBoxColumn21").Value) Then
                        .Cells("DataGridViewTextBoxColumn21").Value = "N/A"
                        txtResults.Text = "Row (" & counter & ") Added 'N/A' to Scent Item field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If Not IsNumeric(.Cells("DataGridViewTextBoxColumn17").Value) Then
                        .Cells("DataGridViewTextBoxColumn17").Value = "0"
                        txtResults.Text = "Row (" & counter & ") Added '0' to Search Evaluation field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If Not IsNumeric(.Cells("DataGridViewTextBoxColumn18").Value) Then
                        .Cells("DataGridViewTextBoxColumn18").Value = "0"
                        txtResults.Text = "Row (" & counter & ") Added '0' to Indication Evaluation field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If Not IsNumeric(.Cells("DataGridViewTextBoxColumn19").Value) Then
                        .Cells("DataGridViewTextBoxColumn19").Value = "0"
                        txtResults.Text = "Row (" & counter & ") Added '0' to Difficulty Evaluation field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    If Not IsNumeric(.Cells("DataGridViewTextBoxColumn10").Value) Then
                        .Cells("DataGridViewTextBoxColumn10").Value = "0"
                        txtResults.Text = "Row (" & counter & ") Added '0' to Dollar Value field" & vbNewLine
                        Application.DoEvents()
                        adjustmade = adjustmade + 1
                    End If
                    ' The reset keeps one row's weight and unit from carrying over into the next
                    ' row's checks.
                    Wgt = Nothing
                    WgtUni = Nothing
                    Me.UsageactsBindingSource.MoveNext()
                End With
            Next counter
            txtResults.Text = "Saving changes..."
            Application.DoEvents()
            Me.Validate()
            Me.UsageactsBindingSource.EndEdit()
            ' Edits made in the loop reach the database only here. If an exception stops the loop
            ' first, they remain unsaved in the dataset until the next save.
            Me.UsageactsTableAdapter.Update(Me.WELDEFENDataSet.usageacts)
            ' The reload replaces the dataset contents with what the database now holds after the
            ' update.
            Call fillList()
            ' adjustmade counts field changes, not rows, so one row can add several. Each progress
            ' message replaces the previous one, so only the latest is visible.
            txtResults.Text = "Cleanup process complete. " & adjustmade & " changes made."
            Application.DoEvents()
            btnExit.Enabled = True
            btnMaint.Enabled = True
            UsageactsDataGridView.Enabled = True
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Re-enabling the controls here keeps the form usable after a failure partway through
            ' the pass.
            btnExit.Enabled = True
            btnMaint.Enabled = True
            UsageactsDataGridView.Enabled = True
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnMaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaint.Click
        Try
            ' Maintain catches its own errors and restores the controls, so this catch only sees
            ' failures outside it.
            Maintain()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
