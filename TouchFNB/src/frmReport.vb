''' <summary>
''' The report-format data that frmSaveReport reads and writes: the saved report lists, their layouts
''' and the report selection of a report type.
''' </summary>
Public Class frmReport
    Inherits System.Windows.Forms.Form

    Friend FnbDataSet As New FNBDataSet
    Friend SysReportListTableAdapter As New FNBDataSetTableAdapters.SysReportListTableAdapter
    Friend SysReportFormatTableAdapter As New FNBDataSetTableAdapters.SysReportFormatTableAdapter
    Friend SysReportSelectionTableAdapter As New FNBDataSetTableAdapters.SysReportSelectionTableAdapter
End Class
