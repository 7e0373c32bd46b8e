''' <summary>
''' Lets the user restyle the data grid and the info bar, saving each choice to My.Settings at once
''' and refreshing a sample grid. On load, fillGrid fills the ZIPCODES table through its table
''' adapter with the argument "Omaha", and then InitializeDataGridView sets up ZIPCODESDataGridView.
''' Each button opens the shared ColorDialog1 or FontDialog1, writes one setting, saves, and calls
''' showColors so the grid is set up again. Buttons tied to the info bar also call
''' setInfobarPanelColors. Every method catches its own exceptions and shows an error box, so a
''' failure never escapes an event handler.
''' </summary>
Public Class VisualSettings

    ''' <summary>
    ''' Failures are reported here and not rethrown, so the Load handler goes on to set up the grid
    ''' even when no rows could be loaded.
    ''' </summary>
    Private Sub fillGrid()
        Try
            ZIPCODESTableAdapter.Fill(Me.ZipbaseDataSet.ZIPCODES, "Omaha")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing sets e.Cancel, so closing is never blocked. Element 18 of the shared AgyInfo array
    ''' gets "Control", and the main form's info bar is pointed back at its first entry and labelled
    ''' "Main Menu". If lstInfoBar has no items, setting SelectedIndex to 0 throws; the catch then
    ''' shows the error, the label keeps its old text, and the form still closes.
    ''' </summary>
    Private Sub VisualSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            AgyInfo(18) = "Control"
            frmK9Main.lstInfoBar.SelectedIndex = 0
            frmK9Main.lblInfbarForm.Text = "Main Menu"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The data is loaded first and the grid is set up second; because fillGrid handles its own
    ''' errors, InitializeDataGridView runs even after a failed fill.
    ''' </summary>
    Private Sub VisualSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            fillGrid()
            InitializeDataGridView(ZIPCODESDataGridView)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every handler calls this after saving a setting, so the sample grid is set up again once the
    ''' new value is stored.
    ''' </summary>
    Private Sub showColors()
        Try
            InitializeDataGridView(ZIPCODESDataGridView)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Puts every appearance setting on this form back to fixed defaults in one step, and also
    ''' resets linksColor and the info bar panel colour, which the other buttons change one at a
    ''' time.
    ''' </summary>
    Private Sub btnRestColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestColors.Click
        Try
            With My.Settings
                .GridAltBackColor = Color.LightSteelBlue
                .GridAltFont = New Font("Arial", 9, FontStyle.Regular)
                .GridAltForeColor = Color.White

                .GridDefaultBackColor = Color.White
                .GridDefaultForecolor = Color.Black
                .GridDefaultFont = New Font("Arial", 9, FontStyle.Regular)

                .GridSelectedBackColor = Color.CornflowerBlue
                .GridSelectedForeColor = Color.White

                .txtInfoBarColor = Color.Black
                .txtInfoBarFont = New Font("Arial", 8, FontStyle.Regular)

                ' FromArgb with three components gives an opaque colour, so (129, 166, 197)
                ' becomes alpha 255, red 129, green 166, blue 197.
                .InfoBarPanelColor = Color.FromArgb(129, 166, 197)
                .linksColor = Color.White
                ' Save runs once, after all the values are assigned, so the whole set of defaults
                ' is stored in a single write. The info bar and the grid are refreshed only after
                ' that.
                .Save()

                setInfobarPanelColors()
            End With
            showColors()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCellColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCellColor.Click
        Try
            ' The same pattern holds for every colour and font button: on Cancel the setting, the
            ' save and the refresh are all skipped. ColorDialog1 is one shared instance, so it
            ' opens showing whatever colour was last picked through any button.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.GridDefaultBackColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' This stores the grid text colour, while btnCellColor stores the background
                ' colour. Both apply to cells that are neither alternating nor selected.
                My.Settings.GridDefaultForecolor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAltCellColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAltCellColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The alternating row settings are kept apart from the default ones, so changing
                ' the default cell colour leaves these as they are.
                My.Settings.GridAltBackColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAltTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAltTextColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.GridAltForeColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' FontDialog1 is shared with btnFont and btnTxtInfoBarFont, so it opens with the font last
    ''' chosen through any of them.
    ''' </summary>
    Private Sub btnAltFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAltFont.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.GridAltFont = FontDialog1.Font
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSelectedCellColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectedCellColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The selected background and text colours are stored separately, so each needs
                ' its own button press and save.
                My.Settings.GridSelectedBackColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSelectedTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectedTextColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.GridSelectedForeColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.GridDefaultFont = FontDialog1.Font
                My.Settings.Save()
                showColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The info bar buttons also call setInfobarPanelColors after showColors, because the grid
    ''' refresh alone does not touch the info bar.
    ''' </summary>
    Private Sub btnTxtInfoBarColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxtInfoBarColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.txtInfoBarColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
                setInfobarPanelColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnTxtInfoBarFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxtInfoBarFont.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.txtInfoBarFont = FontDialog1.Font
                My.Settings.Save()
                showColors()
                setInfobarPanelColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same save, showColors, then setInfobarPanelColors order as the other info
    ''' bar handlers.
    ''' </summary>
    Private Sub btnInfoPanelColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfoPanelColor.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.InfoBarPanelColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
                setInfobarPanelColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Changes linksColor, the same setting the reset button sets to white. Like the info bar
    ''' handlers, it then calls setInfobarPanelColors as well as showColors.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.linksColor = ColorDialog1.Color
                My.Settings.Save()
                showColors()
                setInfobarPanelColors()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
