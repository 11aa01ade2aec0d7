<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGivadoOnlineOrderDelivery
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
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.TileBar1 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup2 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemVan = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemMotorcycle = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDeliveryOrderNo = New System.Windows.Forms.TextBox()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelTotalOrder = New System.Windows.Forms.Label()
        Me.txtTotalOrder = New System.Windows.Forms.TextBox()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Appearance.BackColor = System.Drawing.Color.DarkGray
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.Options.UseBackColor = True
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnOK.Location = New System.Drawing.Point(12, 367)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(245, 43)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "Confirm Selection"
        '
        'TileBar1
        '
        Me.TileBar1.AllowDrag = False
        Me.TileBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar1.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1.Groups.Add(Me.TileBarGroup2)
        Me.TileBar1.Location = New System.Drawing.Point(25, 259)
        Me.TileBar1.MaxId = 3
        Me.TileBar1.Name = "TileBar1"
        Me.TileBar1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileBar1.Size = New System.Drawing.Size(383, 102)
        Me.TileBar1.TabIndex = 8
        Me.TileBar1.Text = "TileBar1"
        '
        'TileBarGroup2
        '
        Me.TileBarGroup2.Items.Add(Me.TileBarItemVan)
        Me.TileBarGroup2.Items.Add(Me.TileBarItemMotorcycle)
        Me.TileBarGroup2.Name = "TileBarGroup2"
        '
        'TileBarItemVan
        '
        Me.TileBarItemVan.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.TileBarItemVan.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemVan.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemVan.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemVan.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Text = "VAN"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemVan.Elements.Add(TileItemElement1)
        Me.TileBarItemVan.Id = 1
        Me.TileBarItemVan.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemVan.Name = "TileBarItemVan"
        '
        'TileBarItemMotorcycle
        '
        Me.TileBarItemMotorcycle.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.TileBarItemMotorcycle.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemMotorcycle.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemMotorcycle.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemMotorcycle.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement2.Text = "MOTORCYCLE"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemMotorcycle.Elements.Add(TileItemElement2)
        Me.TileBarItemMotorcycle.Id = 2
        Me.TileBarItemMotorcycle.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemMotorcycle.Name = "TileBarItemMotorcycle"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 236)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Please select vehicle type"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.DarkGray
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancel.Location = New System.Drawing.Point(292, 367)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(132, 43)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Back"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 20)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Delivery Order No"
        '
        'txtDeliveryOrderNo
        '
        Me.txtDeliveryOrderNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtDeliveryOrderNo.Location = New System.Drawing.Point(25, 34)
        Me.txtDeliveryOrderNo.Name = "txtDeliveryOrderNo"
        Me.txtDeliveryOrderNo.ReadOnly = True
        Me.txtDeliveryOrderNo.Size = New System.Drawing.Size(361, 26)
        Me.txtDeliveryOrderNo.TabIndex = 12
        Me.txtDeliveryOrderNo.Text = "T001P3_20200520185403"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(25, 107)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Size = New System.Drawing.Size(359, 129)
        Me.MemoEdit1.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Online Order"
        '
        'LabelTotalOrder
        '
        Me.LabelTotalOrder.AutoSize = True
        Me.LabelTotalOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelTotalOrder.Location = New System.Drawing.Point(237, 81)
        Me.LabelTotalOrder.Name = "LabelTotalOrder"
        Me.LabelTotalOrder.Size = New System.Drawing.Size(96, 20)
        Me.LabelTotalOrder.TabIndex = 15
        Me.LabelTotalOrder.Text = "Total Order :"
        '
        'txtTotalOrder
        '
        Me.txtTotalOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTotalOrder.Location = New System.Drawing.Point(332, 79)
        Me.txtTotalOrder.Name = "txtTotalOrder"
        Me.txtTotalOrder.ReadOnly = True
        Me.txtTotalOrder.Size = New System.Drawing.Size(53, 26)
        Me.txtTotalOrder.TabIndex = 16
        Me.txtTotalOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmGivadoOnlineOrderDelivery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(436, 424)
        Me.Controls.Add(Me.txtTotalOrder)
        Me.Controls.Add(Me.LabelTotalOrder)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MemoEdit1)
        Me.Controls.Add(Me.txtDeliveryOrderNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TileBar1)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmGivadoOnlineOrderDelivery"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Delivery Order Assignment"
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TileBar1 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup2 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItemVan As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemMotorcycle As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents Label1 As Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As Label
    Friend WithEvents txtDeliveryOrderNo As TextBox
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents LabelTotalOrder As Label
    Friend WithEvents txtTotalOrder As TextBox
End Class
