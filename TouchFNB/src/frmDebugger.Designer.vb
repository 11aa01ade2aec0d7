<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDebugger
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dgAccsmPaymentLog = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AcPaymentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PaymentType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.dgAccsmPayment = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgAccsmPaymentdb = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.dgAccsmPaymentLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAccsmPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAccsmPaymentdb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "AccsmPayment(payment)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(29, 159)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "AccsmPaymentLog"
        '
        'dgAccsmPaymentLog
        '
        Me.dgAccsmPaymentLog.Location = New System.Drawing.Point(29, 178)
        Me.dgAccsmPaymentLog.MainView = Me.GridView2
        Me.dgAccsmPaymentLog.Name = "dgAccsmPaymentLog"
        Me.dgAccsmPaymentLog.Size = New System.Drawing.Size(400, 119)
        Me.dgAccsmPaymentLog.TabIndex = 2
        Me.dgAccsmPaymentLog.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.DocumentNo, Me.AcPaymentCode, Me.Amount, Me.PaymentType})
        Me.GridView2.GridControl = Me.dgAccsmPaymentLog
        Me.GridView2.Name = "GridView2"
        '
        'DocumentNo
        '
        Me.DocumentNo.Caption = "DocumentNo"
        Me.DocumentNo.FieldName = "DocumentNo"
        Me.DocumentNo.Name = "DocumentNo"
        Me.DocumentNo.Visible = True
        Me.DocumentNo.VisibleIndex = 0
        '
        'AcPaymentCode
        '
        Me.AcPaymentCode.Caption = "AcPaymentCode"
        Me.AcPaymentCode.FieldName = "AcPaymentCode"
        Me.AcPaymentCode.Name = "AcPaymentCode"
        Me.AcPaymentCode.Visible = True
        Me.AcPaymentCode.VisibleIndex = 1
        '
        'Amount
        '
        Me.Amount.Caption = "Amount"
        Me.Amount.FieldName = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.Visible = True
        Me.Amount.VisibleIndex = 2
        '
        'PaymentType
        '
        Me.PaymentType.Caption = "PaymentType"
        Me.PaymentType.FieldName = "PaymentType"
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Visible = True
        Me.PaymentType.VisibleIndex = 3
        '
        'dgAccsmPayment
        '
        Me.dgAccsmPayment.Location = New System.Drawing.Point(29, 33)
        Me.dgAccsmPayment.MainView = Me.GridView1
        Me.dgAccsmPayment.Name = "dgAccsmPayment"
        Me.dgAccsmPayment.Size = New System.Drawing.Size(400, 120)
        Me.dgAccsmPayment.TabIndex = 5
        Me.dgAccsmPayment.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn3, Me.GridColumn2, Me.GridColumn4})
        Me.GridView1.GridControl = Me.dgAccsmPayment
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "DocumentNo"
        Me.GridColumn1.FieldName = "DocumentNo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "AcPaymentCode"
        Me.GridColumn3.FieldName = "AcPaymentCode"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Amount"
        Me.GridColumn2.FieldName = "Amount"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "PaymentType"
        Me.GridColumn4.FieldName = "PaymentType"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'dgAccsmPaymentdb
        '
        Me.dgAccsmPaymentdb.Location = New System.Drawing.Point(29, 324)
        Me.dgAccsmPaymentdb.MainView = Me.GridView3
        Me.dgAccsmPaymentdb.Name = "dgAccsmPaymentdb"
        Me.dgAccsmPaymentdb.Size = New System.Drawing.Size(400, 120)
        Me.dgAccsmPaymentdb.TabIndex = 7
        Me.dgAccsmPaymentdb.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView3.GridControl = Me.dgAccsmPaymentdb
        Me.GridView3.Name = "GridView3"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "DocumentNo"
        Me.GridColumn5.FieldName = "DocumentNo"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "AcPaymentCode"
        Me.GridColumn6.FieldName = "AcPaymentCode"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Amount"
        Me.GridColumn7.FieldName = "Amount"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "PaymentType"
        Me.GridColumn8.FieldName = "PaymentType"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(29, 303)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "AccsmPayment(DB)"
        '
        'frmDebugger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(465, 464)
        Me.Controls.Add(Me.dgAccsmPaymentdb)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.dgAccsmPayment)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dgAccsmPaymentLog)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmDebugger"
        Me.Text = "frmDebugger"
        Me.TopMost = True
        CType(Me.dgAccsmPaymentLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAccsmPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAccsmPaymentdb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgAccsmPaymentLog As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AcPaymentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PaymentType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgAccsmPayment As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgAccsmPaymentdb As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
