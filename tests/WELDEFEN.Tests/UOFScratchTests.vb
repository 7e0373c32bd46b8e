Imports System.IO
Imports WELDEFEN
Public Class UOFScratchTests
    Private Shared Sub D(ByVal u As UOF, ByVal tag As String)
        Dim t = u.WELDEFENDataSet.UOFofficers
        Console.WriteLine(tag & ": bs=" & u.UOFofficersBindingSource.Count & " pos=" & u.UOFofficersBindingSource.Position & " list=" & u.UOFofficersBindingSource.List.GetType().Name & " rows=" & String.Join(";", t.Rows.Cast(Of DataRow).Select(Function(r) r.RowState.ToString & ":" & If(r.RowState = DataRowState.Deleted, "", r("UOFoff_Name").ToString & "/" & r("UOFoff_ID").ToString.Substring(0, 4)))) & " txt=" & u.UOFoff_NameTextBox.Text & "/" & u.UOFoff_IDTextBox.Text & " shown=" & String.Join(" | ", Shown))
    End Sub
    <Fact>
    Public Sub Probe()
        Run(Sub()
                Dim dbFile = Path.Combine(FreshData(), "WELDEFEN.mdb")
                Dim main = Login("admin", "9999")
                Pump(30)
                main.btnUsage.PerformClick() : Pump(30)
                OpenForms().OfType(Of Usage)().First().btnAddNewUsage.PerformClick() : Pump(30)
                Dim uf = OpenForms().OfType(Of UseForm)().First()
                uf.TabControl1.SelectedTab = uf.TabPage7 : Pump()
                uf.btnUOF.PerformClick() : Pump(30)
                Dim u = OpenForms().OfType(Of UOF)().Single()
                D(u, "loaded")
                u.btnAddUOF.PerformClick()
                D(u, "addUOF")
                u.UOF_K9TextBox.Text = "Rex"
                u.UOFBindingNavigatorSaveItem.PerformClick() : Pump()
                D(u, "saved")
                u.btnAddOfficer.PerformClick() : D(u, "add1")
                u.UOFoff_NameTextBox.Text = "Smith" : u.btnSaveOfficer.PerformClick() : Pump() : D(u, "save1")
                u.btnAddOfficer.PerformClick() : D(u, "add2")
                u.UOFoff_NameTextBox.Text = "Brown" : D(u, "typed2")
                u.btnSaveOfficer.PerformClick() : Pump() : D(u, "save2")
                Console.WriteLine("shown: " & String.Join(" | ", Shown))
                u.btnExit.PerformClick() : Pump()
                Console.WriteLine("after exit open=" & OpenForms().Contains(u) & " vis=" & u.Visible & " disposed=" & u.IsDisposed & " shown: " & String.Join(" | ", Shown) & " status=" & main.lblStatus.Text)
            End Sub)
    End Sub
End Class
