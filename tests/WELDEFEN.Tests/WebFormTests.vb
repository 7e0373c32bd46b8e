Imports System.Reflection
Imports WELDEFEN

''' <summary>The web page window, opened by K9Main's links and closed by its Exit.</summary>
Public Class WebFormTests

    <Fact>
    Public Sub LinkOpensThePageWindowAndExitCloses()
        TestSupport.Run(Sub()
                            TestSupport.FreshData()
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            ' OnLinkClicked is protected and LinkLabel has no PerformClick, so it
                            ' is invoked by reflection with the label's first link, as a real
                            ' click would raise it.
                            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.lnkManual, {New LinkLabelLinkClickedEventArgs(main.lnkManual.Links(0))})
                            TestSupport.Pump()
                            Dim w As WebForm = TestSupport.OpenForms().OfType(Of WebForm)().Single()
                            ' The window title is a fixed prefix plus the link text, and the
                            ' status bar shows the same link text while the page is open.
                            Assert.Equal("CYDERIA 2006 INFORMATION - " & main.lnkManual.Text, w.Text)
                            Assert.Equal(main.lnkManual.Text, main.lblStatus.Text)
                            w.btnExitWeb.PerformClick()
                            TestSupport.Pump()
                            ' Exit disposes the window and restores the status prompt, trailing
                            ' space included.
                            Assert.True(w.IsDisposed)
                            Assert.Equal("Select a task from the menu... ", main.lblStatus.Text)
                        End Sub)
    End Sub

End Class
