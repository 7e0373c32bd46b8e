Partial Class DailyLog
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnSynchHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportNewRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectBlankRecordsForDeletionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplyFilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboLogSelect As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ShowAllRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEndTime As System.Windows.Forms.Button
    Friend WithEvents btnUdateCal As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents BbtnOk As System.Windows.Forms.Button
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents ByEnteredDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subAllByEnteredDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subByHandlerByDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByAllAfterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboDate As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ShowAllRecordsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySelectedHandlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnkNotes As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRemind As System.Windows.Forms.LinkLabel
    Friend WithEvents ExportAndOverwriteAllToOracleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TodaysRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySelectedTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySelectedReferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySelectedMonthToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPhotos As System.Windows.Forms.Button
    Friend WithEvents btnSameAsReference As System.Windows.Forms.Button
    Friend WithEvents btnBuildingChk As System.Windows.Forms.Button
    Friend WithEvents ListingOfShiftsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuShoForshift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnkNewShift As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
