Public Class SmokeTests
    <Fact>
    Public Sub LoginReachesMain()
        Run(Sub()
                FreshData()
                Dim main = Login("admin", "9999")
                Pump(30)
                Assert.True(main.Visible, String.Join(" | ", Shown))
                Assert.Equal("Administrator", WELDEFEN.Module1.AgyInfo(3))
                Console.WriteLine(String.Join(" | ", Shown))
            End Sub)
    End Sub
End Class
