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
                u.UOF_LocTextBox.Text = "First" : u.UOFBindingNavigatorSaveItem.PerformClick() : Pump()
                u.btnAddOfficer.PerformClick() : u.UOFoff_NameTextBox.Text = "Smith" : u.btnSaveOfficer.PerformClick() : Pump()
                u.btnAddUOF.PerformClick()
                Console.WriteLine("second: pos=" & u.UOFBindingSource.Position & " cnt=" & u.UOFBindingSource.Count & " loc=" & u.UOF_LocTextBox.Text & " offs=" & u.UOFofficersBindingSource.Count)
                u.UOF_K9TextBox.Text = "Rex" : u.UOF_LocTextBox.Text = "Second" : u.UOFBindingNavigatorSaveItem.PerformClick() : Pump()
                Console.WriteLine("db: " & CStr(Query(dbFile, "SELECT group_concat(UOF_Loc || '/' || UOF_ID, ';') FROM UOF")) & " offs=" & u.UOFofficersBindingSource.Count)
                u.BindingNavigatorMoveFirstItem.PerformClick()
                Console.WriteLine("first: loc=" & u.UOF_LocTextBox.Text & " offs=" & u.UOFofficersBindingSource.Count)
                Console.WriteLine("shown: " & String.Join(" | ", Shown))
                u.btnExit.PerformClick() : Pump()
                Console.WriteLine("after exit open=" & OpenForms().Contains(u) & " vis=" & u.Visible & " disposed=" & u.IsDisposed & " shown: " & String.Join(" | ", Shown) & " status=" & main.lblStatus.Text)
            End Sub)
    End Sub
End Class
