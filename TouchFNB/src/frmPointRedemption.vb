' Partial Windows Forms class that declares the form's DevExpress grid, tab page, memo, buttons
' and binding-navigator controls, its private working fields, and its disposal. Dispose calls
' CloseDialog on the form, then releases the designer component container, then lets the base Form
' finish cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPointRedemption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on an explicit Dispose, never from finalization, and always before the
        ' components container is torn down.
        If disposing Then CloseDialog(Me)
        Try
            ' components stays Nothing when the designer added no container-owned components,
            ' hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base Form cleanup still runs even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnGetPoint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAvailablePoint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents xtpOHR As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgBrowse As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bnHistory As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cboRecord As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnGenerate As ToolStripButton
    Friend WithEvents miniToolStrip As BindingNavigator
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Created with the form, so this table and bsHistory are never Nothing; sGUID and
    ''' SQLConnString start as Nothing.
    ''' </summary>
    Private dtRedeemStock As New DataTable
    Private sGUID As String
    Private SQLConnString As String
    Private bsHistory As New BindingSource
    ''' <summary>
    ''' Starts as an empty string, not Nothing.
    ''' </summary>
    Private DeletedItemNo As String = String.Empty

    ''' <summary>
    ''' Field initializers run before this body, so those fields already exist when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
