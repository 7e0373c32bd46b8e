Imports System.IO
Imports WELDEFEN

''' <summary>
''' The database repair (K9Main's Fix Form): unlocked by its support code, it adds the Bolo reason
''' and notes columns an older database lacks.
''' </summary>
Public Class FixFormTests

    ''' <summary>
    ''' The four reason and notes columns are dropped first, so the copied database has the older
    ''' shape that the repair is meant to bring up to date before anyone logs in.
    ''' </summary>
    <Fact>
    Public Sub RepairAddsTheMissingColumnsOnceUnlocked()
        TestSupport.Run(Sub()
                            Dim db As String = Path.Combine(TestSupport.FreshData(), "WELDEFEN.mdb")
                            ' A database from before these columns.
                            TestSupport.Query(db, "ALTER TABLE Bolo DROP COLUMN Bolo_Reason")
                            TestSupport.Query(db, "ALTER TABLE Bolo DROP COLUMN Bolo_Notes")
                            TestSupport.Query(db, "ALTER TABLE BoloVeh DROP COLUMN BoloVeh_Reason")
                            TestSupport.Query(db, "ALTER TABLE BoloVeh DROP COLUMN BoloVeh_Notes")
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            ' The wrong support code leaves btnBolo disabled. The right one
                            ' enables it. Clicking it runs the repair and leaves the button
                            ' disabled again, which is asserted before the form is closed.
                            TestSupport.WhenShown(Of FixForm)(Sub(f)
                                                                  f.TextBox1.Text = "12345"
                                                                  f.btnUnlock.PerformClick()
                                                                  Assert.False(f.btnBolo.Enabled)
                                                                  f.TextBox1.Text = "17893"
                                                                  f.btnUnlock.PerformClick()
                                                                  f.btnBolo.PerformClick()
                                                                  Assert.False(f.btnBolo.Enabled)
                                                                  f.Close()
                                                              End Sub)
                            ' The FixForm handler is set up before this click, because the click
                            ' is what shows the form. The repair's last message is expected to be
                            ' the completion notice.
                            main.FixFormToolStripMenuItem.PerformClick()
                            Assert.Equal("Updates complete!", TestSupport.Shown.Last())
                            Assert.Equal(2L, TestSupport.Query(db, "SELECT COUNT(*) FROM pragma_table_info('Bolo') WHERE name IN ('Bolo_Reason', 'Bolo_Notes')"))
                            Assert.Equal(2L, TestSupport.Query(db, "SELECT COUNT(*) FROM pragma_table_info('BoloVeh') WHERE name IN ('BoloVeh_Reason', 'BoloVeh_Notes')"))
                        End Sub)
    End Sub

End Class
