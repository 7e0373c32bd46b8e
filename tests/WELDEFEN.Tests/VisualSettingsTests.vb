Imports System.Drawing
Imports WELDEFEN

''' <summary>
''' Colors and Fonts (VisualSettings), opened from K9Main: each button saves its setting and restyles
''' the sample grid and the info bar; Reset puts the defaults back.
''' </summary>
Public Class VisualSettingsTests

    ''' <summary>Answers the colour or font dialog the next button opens with OK, having chosen value.</summary>
    Private Shared Sub Choose(ByVal choice As Action)
        ' The handler runs choice, which sets the value on the settings window's own dialog
        ' component. It then sets the shown form's DialogResult to OK, which closes a modal form
        ' with OK so the button goes on to use the chosen value.
        TestSupport.WhenShown(Of Form)(Sub(dlg)
                                           choice()
                                           dlg.DialogResult = DialogResult.OK
                                       End Sub)
    End Sub

    <Fact>
    Public Sub ButtonsSaveTheSettingAndRestyleResetRestores()
        TestSupport.Run(Sub()
                            ' The folder FreshData returns is not kept, since no database is read
                            ' directly in this test.
                            TestSupport.FreshData()
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            ' My.MySettings.Default is the settings instance the application
                            ' itself reads and writes, so each button's stored change is visible
                            ' through it.
                            Dim settings = WELDEFEN.My.MySettings.Default
                            ' Registered before the menu click further down. All checks run inside
                            ' this handler while the settings window is showing, and the handler
                            ' closes the window at the end.
                            TestSupport.WhenShown(Of VisualSettings)(Sub(v)
                                                                         ' The sample grid holds the zip codes of Omaha.
                                                                         Assert.Equal("OMAHA", CStr(v.ZIPCODESDataGridView.Rows(0).Cells(1).Value))
                                                                         ' Each Choose is set up just before the one button
                                                                         ' whose dialog it answers.
                                                                         Choose(Sub() v.ColorDialog1.Color = Color.Red)
                                                                         v.btnCellColor.PerformClick()
                                                                         ' One click updates both the stored setting and the
                                                                         ' sample grid's row style.
                                                                         Assert.Equal(Color.Red, settings.GridDefaultBackColor)
                                                                         Assert.Equal(Color.Red, v.ZIPCODESDataGridView.RowsDefaultCellStyle.BackColor)
                                                                         Choose(Sub() v.FontDialog1.Font = New Font(FontFamily.GenericSansSerif, 12))
                                                                         v.btnAltFont.PerformClick()
                                                                         Assert.Equal(12.0F, v.ZIPCODESDataGridView.AlternatingRowsDefaultCellStyle.Font.Size)
                                                                         Choose(Sub() v.FontDialog1.Font = New Font(FontFamily.GenericSansSerif, 11))
                                                                         v.btnTxtInfoBarFont.PerformClick()
                                                                         Assert.Equal(11.0F, main.txtInfoBar.Font.Size)
                                                                         Choose(Sub() v.ColorDialog1.Color = Color.Green)
                                                                         v.btnInfoPanelColor.PerformClick()
                                                                         ' ColorWithAlpha9 on K9Main is restyled at once, so
                                                                         ' the change reaches the main window without
                                                                         ' reopening it.
                                                                         Assert.Equal(Color.Green, main.ColorWithAlpha9.Color)
                                                                         Choose(Sub() v.ColorDialog1.Color = Color.Yellow)
                                                                         ' Button1 sets the link colour, stored as linksColor
                                                                         ' and shown on lnkManual.
                                                                         v.Button1.PerformClick()
                                                                         Assert.Equal(Color.Yellow, main.lnkManual.LinkColor)
                                                                         ' Saved: a reload of the settings gives the new values.
                                                                         settings.Reload()
                                                                         Assert.Equal(Color.Red, settings.GridDefaultBackColor)
                                                                         Assert.Equal(Color.Yellow, settings.linksColor)

                                                                         ' Reset is checked after a Reload, so the defaults
                                                                         ' must be saved and not only shown. The defaults are
                                                                         ' a white grid back colour, a 9 pt alternating font,
                                                                         ' an 8 pt info bar font, RGB 129,166,197 for the
                                                                         ' info panel and white links.
                                                                         v.btnRestColors.PerformClick()
                                                                         settings.Reload()
                                                                         Assert.Equal(Color.White, settings.GridDefaultBackColor)
                                                                         Assert.Equal(Color.White, v.ZIPCODESDataGridView.RowsDefaultCellStyle.BackColor)
                                                                         Assert.Equal(9.0F, v.ZIPCODESDataGridView.AlternatingRowsDefaultCellStyle.Font.Size)
                                                                         Assert.Equal(8.0F, main.txtInfoBar.Font.Size)
                                                                         Assert.Equal(Color.FromArgb(129, 166, 197), main.ColorWithAlpha9.Color)
                                                                         Assert.Equal(Color.White, main.lnkManual.LinkColor)
                                                                         v.Close()
                                                                     End Sub)
                            main.ColorsAndFontsToolStripMenuItem.PerformClick()
                            ' After the settings window closes, the info bar label reads "Main
                            ' Menu" again, and no message shown during the run may mention an
                            ' error.
                            Assert.Equal("Main Menu", main.lblInfbarForm.Text)
                            Assert.Empty(TestSupport.Shown.Where(Function(s) s.Contains("error")))
                        End Sub)
    End Sub

End Class
