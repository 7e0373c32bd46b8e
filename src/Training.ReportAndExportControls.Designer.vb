Partial Class Training
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuTypeThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTypeSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTypeSelYear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSynchHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportNewRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectBlankRecordsForDeletionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mMnuByEnteredDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subShowAllEnteredDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubEnteredDateSelHandler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer7 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer8 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTngReport As WELDEFEN.DsTngReport
    Friend WithEvents DataTable1TableAdapter As WELDEFEN.DsTngReportTableAdapters.DataTable1TableAdapter
    Friend WithEvents TrainingActMaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngRelated As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngActRelated As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngActTotGraph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngActSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngActSummGrph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngTimeSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngTimeGrph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTngPerform As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingOverallSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTngMonth As System.Windows.Forms.Label
    Friend WithEvents lblTngYear As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLastMonth As System.Windows.Forms.Label
    Friend WithEvents ExportNewRecordsToOracleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAndOverwriteAllToOracleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboThirdlist As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TNGDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGAgyNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGTotalTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGHandlerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGK9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNGSummaryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
