<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listMaint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents ActivitycodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActivitycodesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.activitycodesTableAdapter
    Friend WithEvents ActivitycodesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AggressactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AggressactsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.aggressactsTableAdapter
    Friend WithEvents AggressactsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents AidtypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AidtypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.aidtypesTableAdapter
    Friend WithEvents AidtypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CerttypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CerttypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.certtypesTableAdapter
    Friend WithEvents DistrictsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DistrictsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.districtsTableAdapter
    Friend WithEvents DistrictsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroundcondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroundcondTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.groundcondTableAdapter
    Friend WithEvents GroundcondDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents HidelocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HidelocTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.hidelocTableAdapter
    Friend WithEvents HidelocDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SessiontypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SessiontypeTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.sessiontypeTableAdapter
    Friend WithEvents SessiontypeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TeamtypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TeamtypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.teamtypesTableAdapter
    Friend WithEvents TeamtypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TrainingtypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrainingtypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.trainingtypesTableAdapter
    Friend WithEvents TrainingtypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TreatmenttypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TreatmenttypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.treatmenttypesTableAdapter
    Friend WithEvents TreatmenttypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UnittableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnittableTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.UnittableTableAdapter
    Friend WithEvents UnittableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UsagefindtypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsagefindtypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.usagefindtypesTableAdapter
    Friend WithEvents UsagefindtypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UsagetypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsagetypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.usagetypesTableAdapter
    Friend WithEvents UsagetypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents WeatherBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WeatherTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.weatherTableAdapter
    Friend WithEvents WeatherDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents K9ExpenseDataSet As WELDEFEN.K9ExpenseDataSet
    Friend WithEvents TblTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTypesTableAdapter As WELDEFEN.K9ExpenseDataSetTableAdapters.tblTypesTableAdapter
    Friend WithEvents TblSubTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSubTypesTableAdapter As WELDEFEN.K9ExpenseDataSetTableAdapters.tblSubTypesTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblTypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnNewExp As System.Windows.Forms.Button
    Friend WithEvents btnNewIncome As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncorExp As DataGridViewTextBoxColumn
    Friend WithEvents GoLink As DataGridViewLinkColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
End Class
