' Declares the controls and private fields of the kiosk form frmKiosk2 as one part of a partial
' class, and overrides Dispose so that teardown runs in a fixed order. The controls are a mix of
' Windows Forms and DevExpress controls, held in WithEvents fields so that Handles clauses in the
' class can bind to their events. The private fields below start as Nothing until code in the
' class assigns them.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DPUruNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKiosk2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' CloseDialog runs only on explicit disposal, not on the finalizer path. It runs before
        ' the component container and the base form are disposed, so the form is still intact
        ' while it runs.
        If disposing Then CloseDialog(Me)
        ' components stays Nothing when no container-owned component was created, so it is checked
        ' before disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to each of these controls' events.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PicAuto As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlMemberPoint As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCheckPrice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlEnquiryLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlEnquiryRight As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnMemberPoint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckBalance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents txtIncardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMemberNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlBarcode As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnIncardCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMemberCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl

#Region "Variable Declaration"
    ''' <summary>
    ''' This array stays Nothing until it is assigned, so any code that indexes it must first check
    ''' it.
    ''' </summary>
    Private files() As String
    Private StockID As String
    Private SQLConnString As String
    Private CompanyID As String
#End Region

End Class
