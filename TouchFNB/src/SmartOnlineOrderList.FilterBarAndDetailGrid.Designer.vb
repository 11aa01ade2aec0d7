Partial Class SmartOnlineOrderList
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        '
        'colIsGSTReg
        '
        Me.colIsGSTReg.AppearanceCell.Options.UseFont = True
        Me.colIsGSTReg.AppearanceCell.Options.UseTextOptions = True
        Me.colIsGSTReg.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsGSTReg.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGSTReg.AppearanceHeader.Options.UseFont = True
        Me.colIsGSTReg.FieldName = "IsGSTReg"
        Me.colIsGSTReg.Name = "colIsGSTReg"
        Me.colIsGSTReg.OptionsColumn.AllowEdit = False
        Me.colIsGSTReg.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmt
        '
        Me.colfGSTAmt.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmt.AppearanceCell.Options.UseFont = True
        Me.colfGSTAmt.AppearanceCell.Options.UseTextOptions = True
        Me.colfGSTAmt.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfGSTAmt.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmt.AppearanceHeader.Options.UseFont = True
        Me.colfGSTAmt.FieldName = "fGSTAmt"
        Me.colfGSTAmt.Name = "colfGSTAmt"
        Me.colfGSTAmt.OptionsColumn.AllowEdit = False
        Me.colfGSTAmt.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmtExc
        '
        Me.colfGSTAmtExc.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmtExc.AppearanceCell.Options.UseFont = True
        Me.colfGSTAmtExc.AppearanceCell.Options.UseTextOptions = True
        Me.colfGSTAmtExc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfGSTAmtExc.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmtExc.AppearanceHeader.Options.UseFont = True
        Me.colfGSTAmtExc.FieldName = "fGSTAmtExc"
        Me.colfGSTAmtExc.Name = "colfGSTAmtExc"
        Me.colfGSTAmtExc.OptionsColumn.AllowEdit = False
        Me.colfGSTAmtExc.OptionsColumn.ReadOnly = True
        '
        'colTax1fGSTAmt
        '
        Me.colTax1fGSTAmt.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1fGSTAmt.AppearanceCell.Options.UseFont = True
        Me.colTax1fGSTAmt.AppearanceCell.Options.UseTextOptions = True
        Me.colTax1fGSTAmt.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTax1fGSTAmt.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1fGSTAmt.AppearanceHeader.Options.UseFont = True
        Me.colTax1fGSTAmt.FieldName = "Tax1fGSTAmt"
        Me.colTax1fGSTAmt.Name = "colTax1fGSTAmt"
        Me.colTax1fGSTAmt.OptionsColumn.AllowEdit = False
        Me.colTax1fGSTAmt.OptionsColumn.ReadOnly = True
        '
        'colTax1WGST
        '
        Me.colTax1WGST.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1WGST.AppearanceCell.Options.UseFont = True
        Me.colTax1WGST.AppearanceCell.Options.UseTextOptions = True
        Me.colTax1WGST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTax1WGST.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1WGST.AppearanceHeader.Options.UseFont = True
        Me.colTax1WGST.FieldName = "Tax1WGST"
        Me.colTax1WGST.Name = "colTax1WGST"
        Me.colTax1WGST.OptionsColumn.AllowEdit = False
        Me.colTax1WGST.OptionsColumn.ReadOnly = True
        '
        'colTax1WOGST
        '
        Me.colTax1WOGST.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1WOGST.AppearanceCell.Options.UseFont = True
        Me.colTax1WOGST.AppearanceCell.Options.UseTextOptions = True
        Me.colTax1WOGST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTax1WOGST.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1WOGST.AppearanceHeader.Options.UseFont = True
        Me.colTax1WOGST.FieldName = "Tax1WOGST"
        Me.colTax1WOGST.Name = "colTax1WOGST"
        Me.colTax1WOGST.OptionsColumn.AllowEdit = False
        Me.colTax1WOGST.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmtDep
        '
        Me.colfGSTAmtDep.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmtDep.AppearanceCell.Options.UseFont = True
        Me.colfGSTAmtDep.AppearanceCell.Options.UseTextOptions = True
        Me.colfGSTAmtDep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfGSTAmtDep.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmtDep.AppearanceHeader.Options.UseFont = True
        Me.colfGSTAmtDep.FieldName = "fGSTAmtDep"
        Me.colfGSTAmtDep.Name = "colfGSTAmtDep"
        Me.colfGSTAmtDep.OptionsColumn.AllowEdit = False
        Me.colfGSTAmtDep.OptionsColumn.ReadOnly = True
        '
        'colIsTax1CompoundTax
        '
        Me.colIsTax1CompoundTax.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsTax1CompoundTax.AppearanceCell.Options.UseFont = True
        Me.colIsTax1CompoundTax.AppearanceCell.Options.UseTextOptions = True
        Me.colIsTax1CompoundTax.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsTax1CompoundTax.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsTax1CompoundTax.AppearanceHeader.Options.UseFont = True
        Me.colIsTax1CompoundTax.FieldName = "IsTax1CompoundTax"
        Me.colIsTax1CompoundTax.Name = "colIsTax1CompoundTax"
        Me.colIsTax1CompoundTax.OptionsColumn.AllowEdit = False
        Me.colIsTax1CompoundTax.OptionsColumn.ReadOnly = True
        '
        'colTax1AcGstTaxCode
        '
        Me.colTax1AcGstTaxCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1AcGstTaxCode.AppearanceCell.Options.UseFont = True
        Me.colTax1AcGstTaxCode.AppearanceCell.Options.UseTextOptions = True
        Me.colTax1AcGstTaxCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTax1AcGstTaxCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1AcGstTaxCode.AppearanceHeader.Options.UseFont = True
        Me.colTax1AcGstTaxCode.FieldName = "Tax1AcGstTaxCode"
        Me.colTax1AcGstTaxCode.Name = "colTax1AcGstTaxCode"
        Me.colTax1AcGstTaxCode.OptionsColumn.AllowEdit = False
        Me.colTax1AcGstTaxCode.OptionsColumn.ReadOnly = True
        '
        'colfGstRate
        '
        Me.colfGstRate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGstRate.AppearanceCell.Options.UseFont = True
        Me.colfGstRate.AppearanceCell.Options.UseTextOptions = True
        Me.colfGstRate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfGstRate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGstRate.AppearanceHeader.Options.UseFont = True
        Me.colfGstRate.FieldName = "fGstRate"
        Me.colfGstRate.Name = "colfGstRate"
        Me.colfGstRate.OptionsColumn.AllowEdit = False
        Me.colfGstRate.OptionsColumn.ReadOnly = True
        '
        'colIsGSTFullTaxInv
        '
        Me.colIsGSTFullTaxInv.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGSTFullTaxInv.AppearanceCell.Options.UseFont = True
        Me.colIsGSTFullTaxInv.AppearanceCell.Options.UseTextOptions = True
        Me.colIsGSTFullTaxInv.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsGSTFullTaxInv.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGSTFullTaxInv.AppearanceHeader.Options.UseFont = True
        Me.colIsGSTFullTaxInv.FieldName = "IsGSTFullTaxInv"
        Me.colIsGSTFullTaxInv.Name = "colIsGSTFullTaxInv"
        Me.colIsGSTFullTaxInv.OptionsColumn.AllowEdit = False
        Me.colIsGSTFullTaxInv.OptionsColumn.ReadOnly = True
        '
        'colInCardOpenCreditBalance
        '
        Me.colInCardOpenCreditBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardOpenCreditBalance.AppearanceCell.Options.UseFont = True
        Me.colInCardOpenCreditBalance.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardOpenCreditBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardOpenCreditBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardOpenCreditBalance.AppearanceHeader.Options.UseFont = True
        Me.colInCardOpenCreditBalance.FieldName = "InCardOpenCreditBalance"
        Me.colInCardOpenCreditBalance.Name = "colInCardOpenCreditBalance"
        Me.colInCardOpenCreditBalance.OptionsColumn.AllowEdit = False
        Me.colInCardOpenCreditBalance.OptionsColumn.ReadOnly = True
        '
        'colCustomerName
        '
        Me.colCustomerName.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCustomerName.AppearanceCell.Options.UseFont = True
        Me.colCustomerName.AppearanceCell.Options.UseTextOptions = True
        Me.colCustomerName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCustomerName.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCustomerName.AppearanceHeader.Options.UseFont = True
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.Name = "colCustomerName"
        Me.colCustomerName.OptionsColumn.AllowEdit = False
        Me.colCustomerName.OptionsColumn.ReadOnly = True
        Me.colCustomerName.Visible = True
        Me.colCustomerName.VisibleIndex = 6
        Me.colCustomerName.Width = 314
        '
        'colOrderStatus
        '
        Me.colOrderStatus.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderStatus.AppearanceCell.Options.UseFont = True
        Me.colOrderStatus.AppearanceCell.Options.UseTextOptions = True
        Me.colOrderStatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colOrderStatus.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderStatus.AppearanceHeader.Options.UseFont = True
        Me.colOrderStatus.Caption = "Order Status"
        Me.colOrderStatus.FieldName = "OrderStatus"
        Me.colOrderStatus.Name = "colOrderStatus"
        Me.colOrderStatus.OptionsColumn.AllowEdit = False
        Me.colOrderStatus.OptionsColumn.ReadOnly = True
        Me.colOrderStatus.Visible = True
        Me.colOrderStatus.VisibleIndex = 1
        Me.colOrderStatus.Width = 198
        '
        'colSolvaDexOrderID
        '
        Me.colSolvaDexOrderID.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSolvaDexOrderID.AppearanceCell.Options.UseFont = True
        Me.colSolvaDexOrderID.AppearanceCell.Options.UseTextOptions = True
        Me.colSolvaDexOrderID.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSolvaDexOrderID.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSolvaDexOrderID.AppearanceHeader.Options.UseFont = True
        Me.colSolvaDexOrderID.Caption = "Order ID"
        Me.colSolvaDexOrderID.FieldName = "SolvaDexOrderID"
        Me.colSolvaDexOrderID.Name = "colSolvaDexOrderID"
        Me.colSolvaDexOrderID.Visible = True
        Me.colSolvaDexOrderID.VisibleIndex = 2
        Me.colSolvaDexOrderID.Width = 176
        '
        'colSolvaDexPaymentStatus
        '
        Me.colSolvaDexPaymentStatus.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSolvaDexPaymentStatus.AppearanceCell.Options.UseFont = True
        Me.colSolvaDexPaymentStatus.AppearanceCell.Options.UseTextOptions = True
        Me.colSolvaDexPaymentStatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSolvaDexPaymentStatus.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSolvaDexPaymentStatus.AppearanceHeader.Options.UseFont = True
        Me.colSolvaDexPaymentStatus.Caption = "Payment Status"
        Me.colSolvaDexPaymentStatus.FieldName = "SolvaDexPaymentStatus"
        Me.colSolvaDexPaymentStatus.Name = "colSolvaDexPaymentStatus"
        '
        'AcCSMOnlineOrderTableAdapter
        '
        Me.AcCSMOnlineOrderTableAdapter.ClearBeforeFill = True
        '
        'AcCSDTableAdapter
        '
        Me.AcCSDTableAdapter.ClearBeforeFill = True
        '
        'bsDetail
        '
        Me.bsDetail.DataMember = "AcCSMOnlineOrder_AcCSD"
        Me.bsDetail.DataSource = Me.bsMaster
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.RoyalBlue
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Controls.Add(Me.LayoutControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(705, 537)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "GroupControl2"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.GroupControl1)
        Me.LayoutControl1.Controls.Add(Me.grdDetail)
        Me.LayoutControl1.Controls.Add(Me.grdMaster)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(701, 533)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.barFilter)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(677, 122)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "GroupControl1"
        '
        'barFilter
        '
        Me.barFilter.AllowDrag = False
        Me.barFilter.BackColor = System.Drawing.Color.Transparent
        Me.barFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.barFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barFilter.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.barFilter.Groups.Add(Me.TileBarGroup2)
        Me.barFilter.Groups.Add(Me.TileBarGroup3)
        Me.barFilter.Location = New System.Drawing.Point(0, 0)
        Me.barFilter.MaxId = 11
        Me.barFilter.Name = "barFilter"
        Me.barFilter.Position = 450
        Me.barFilter.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.barFilter.Size = New System.Drawing.Size(677, 122)
        Me.barFilter.TabIndex = 0
        Me.barFilter.Text = "`"
        '
        'TileBarGroup2
        '
        Me.TileBarGroup2.Items.Add(Me.btnNewOrder)
        Me.TileBarGroup2.Items.Add(Me.btnProcessing)
        Me.TileBarGroup2.Items.Add(Me.btnReadyToCollect)
        Me.TileBarGroup2.Items.Add(Me.btnCollected)
        Me.TileBarGroup2.Items.Add(Me.btnNotCollect)
        Me.TileBarGroup2.Items.Add(Me.btnRejected)
        Me.TileBarGroup2.Name = "TileBarGroup2"
        Me.TileBarGroup2.Text = "Status"
        '
        'btnNewOrder
        '
        Me.btnNewOrder.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.btnNewOrder.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewOrder.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnNewOrder.AppearanceItem.Normal.Options.UseFont = True
        Me.btnNewOrder.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.btnNewOrder.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNewOrder.Checked = True
        Me.btnNewOrder.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Text = "New Order"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Text = "0"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnNewOrder.Elements.Add(TileItemElement1)
        Me.btnNewOrder.Elements.Add(TileItemElement2)
        Me.btnNewOrder.Id = 0
        Me.btnNewOrder.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnNewOrder.Name = "btnNewOrder"
        '
        'btnProcessing
        '
        Me.btnProcessing.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.btnProcessing.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcessing.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnProcessing.AppearanceItem.Normal.Options.UseFont = True
        Me.btnProcessing.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.btnProcessing.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnProcessing.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement3.Text = "Processing"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement4.Appearance.Normal.Options.UseFont = True
        TileItemElement4.Text = "0"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnProcessing.Elements.Add(TileItemElement3)
        Me.btnProcessing.Elements.Add(TileItemElement4)
        Me.btnProcessing.Id = 2
        Me.btnProcessing.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnProcessing.Name = "btnProcessing"
        '
        'btnReadyToCollect
        '
        Me.btnReadyToCollect.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.btnReadyToCollect.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadyToCollect.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnReadyToCollect.AppearanceItem.Normal.Options.UseFont = True
        Me.btnReadyToCollect.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.btnReadyToCollect.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnReadyToCollect.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement5.Text = "Ready To Collect"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement6.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement6.Appearance.Normal.Options.UseFont = True
        TileItemElement6.Text = "0"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnReadyToCollect.Elements.Add(TileItemElement5)
        Me.btnReadyToCollect.Elements.Add(TileItemElement6)
        Me.btnReadyToCollect.Id = 3
        Me.btnReadyToCollect.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnReadyToCollect.Name = "btnReadyToCollect"
        '
        'btnCollected
        '
        Me.btnCollected.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCollected.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollected.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnCollected.AppearanceItem.Normal.Options.UseFont = True
        Me.btnCollected.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.btnCollected.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnCollected.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement7.Text = "Collected"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement8.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement8.Appearance.Normal.Options.UseFont = True
        TileItemElement8.Text = "0"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnCollected.Elements.Add(TileItemElement7)
        Me.btnCollected.Elements.Add(TileItemElement8)
        Me.btnCollected.Id = 4
        Me.btnCollected.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnCollected.Name = "btnCollected"
        '
        'btnRejected
        '
        Me.btnRejected.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.btnRejected.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnRejected.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnRejected.AppearanceItem.Normal.Options.UseFont = True
        Me.btnRejected.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement9.Text = "Rejected"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!)
        TileItemElement10.Appearance.Normal.Options.UseFont = True
        TileItemElement10.Text = "0"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnRejected.Elements.Add(TileItemElement9)
        Me.btnRejected.Elements.Add(TileItemElement10)
        Me.btnRejected.Id = 9
        Me.btnRejected.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnRejected.Name = "btnRejected"
        '
        'btnNotCollect
        '
        Me.btnNotCollect.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.btnNotCollect.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnNotCollect.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnNotCollect.AppearanceItem.Normal.Options.UseFont = True
        Me.btnNotCollect.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement11.Text = "Not Collect"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement12.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!)
        TileItemElement12.Appearance.Normal.Options.UseFont = True
        TileItemElement12.Text = "0"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnNotCollect.Elements.Add(TileItemElement11)
        Me.btnNotCollect.Elements.Add(TileItemElement12)
        Me.btnNotCollect.Id = 10
        Me.btnNotCollect.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnNotCollect.Name = "btnNotCollect"
        '
        'TileBarGroup3
        '
        Me.TileBarGroup3.Items.Add(Me.btnAll)
        Me.TileBarGroup3.Items.Add(Me.btnUnpaid)
        Me.TileBarGroup3.Items.Add(Me.btnPaid)
        Me.TileBarGroup3.Name = "TileBarGroup3"
        Me.TileBarGroup3.Text = "Filter Status By"
        '
        'btnAll
        '
        Me.btnAll.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnAll.AppearanceItem.Normal.Options.UseFont = True
        Me.btnAll.Checked = True
        Me.btnAll.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement13.Text = "All"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnAll.Elements.Add(TileItemElement13)
        Me.btnAll.Id = 7
        Me.btnAll.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnAll.Name = "btnAll"
        '
        'btnUnpaid
        '
        Me.btnUnpaid.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnUnpaid.AppearanceItem.Normal.Options.UseFont = True
        Me.btnUnpaid.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement14.Text = "Unpaid"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnUnpaid.Elements.Add(TileItemElement14)
        Me.btnUnpaid.Id = 6
        Me.btnUnpaid.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnUnpaid.Name = "btnUnpaid"
        '
        'btnPaid
        '
        Me.btnPaid.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnPaid.AppearanceItem.Normal.Options.UseFont = True
        Me.btnPaid.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement15.Text = "Paid"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnPaid.Elements.Add(TileItemElement15)
        Me.btnPaid.Id = 5
        Me.btnPaid.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btnPaid.Name = "btnPaid"
        '
        'grdDetail
        '
        Me.grdDetail.ContextMenuStrip = Me.cms_gvDetail
        Me.grdDetail.DataSource = Me.bsDetail
        '
        '
        '
        Me.grdDetail.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDetail.Location = New System.Drawing.Point(457, 138)
        Me.grdDetail.MainView = Me.gvDetail
        Me.grdDetail.Name = "grdDetail"
        Me.grdDetail.Size = New System.Drawing.Size(232, 383)
        Me.grdDetail.TabIndex = 4
        Me.grdDetail.UseEmbeddedNavigator = True
        Me.grdDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetail})
        '
        'cms_gvDetail
        '
        Me.cms_gvDetail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveDetailItemsLayout, Me.btnRestoreItemsDetailDefault})
        Me.cms_gvDetail.Name = "cmsGrid"
        Me.cms_gvDetail.Size = New System.Drawing.Size(259, 48)
        '
        'btnSaveDetailItemsLayout
        '
        Me.btnSaveDetailItemsLayout.Name = "btnSaveDetailItemsLayout"
        Me.btnSaveDetailItemsLayout.Size = New System.Drawing.Size(258, 22)
        Me.btnSaveDetailItemsLayout.Text = "Save Items Detail Layout"
        '
        'btnRestoreItemsDetailDefault
        '
        Me.btnRestoreItemsDetailDefault.Name = "btnRestoreItemsDetailDefault"
        Me.btnRestoreItemsDetailDefault.Size = New System.Drawing.Size(258, 22)
        Me.btnRestoreItemsDetailDefault.Text = "Restore Items Detail Default Layout"
        '
        'gvDetail
        '
        Me.gvDetail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo2, Me.colItemNo1, Me.colStockID1, Me.colBarCode1, Me.colCost, Me.colPrice1, Me.colDiscount2, Me.colUomQty1, Me.colNotes1, Me.colCreateBy2, Me.colCreateDate2, Me.colEditBy2, Me.colEditDate2, Me.colUOM1, Me.colStkPointMethod1, Me.colIsWeight1, Me.colIsPwp1, Me.colMixID1, Me.colIsSent1, Me.colIsStkQty1, Me.colIsFreeOne1, Me.colFOC1, Me.colMinPriceLogin1, Me.colItemAmount1, Me.colItemTotal1, Me.colNegativeQtyLogin1, Me.colDiscPercent1, Me.colDiscountLogin2, Me.colStkPoint41, Me.colStkPoints1, Me.colStkPointAmt1, Me.colIsWeightItem1, Me.colStkDiscQty1, Me.colStkDiscount1, Me.colDiscountPromo1, Me.colDiscountQtyDisc1, Me.colDiscountMixMatch1, Me.colDiscountPWP1, Me.colMixNoOfItem1, Me.colMixDiscount1, Me.colDiscountUser1, Me.colFreeOneQty1, Me.colPwpPrice1, Me.colPwpAmount1, Me.colStkGroupPoints1, Me.colStkGroupPointAmount1, Me.colMinimumPrice1, Me.colPromoPrice1, Me.colSumItemTotal1, Me.colSumUomQty1, Me.colStockGroup1, Me.colPicturePath1, Me.colIsPrint1, Me.colType2, Me.colOrderTerminal1, Me.colRecNo1, Me.colPositionNo1, Me.colfGSTAmt2, Me.colTaxPerc1, Me.colSumfGSTAmt1, Me.colDiscQtyIsValue1, Me.colPrinter1, Me.colMaxItemNo1, Me.colSumServiceAmt1, Me.colTableNo2, Me.colIsCookDone1, Me.colRefHoldSales2, Me.colRefundQty1, Me.colSmCode1, Me.colModifierGroup1, Me.colIsDiscPrice1, Me.colItemDiscValue1, Me.colCardGroupDiscount1, Me.colFreeDiffItemQty1, Me.colIsStkGiveFreeDiffItem1, Me.colIsFreeDiffItem1, Me.colIsRangeDisc1, Me.colRangeDiscAmt1, Me.colIsRangeDiscPercent1, Me.colRangeDiscValue1, Me.colRangeDiscNo1, Me.colsIsGSTCom1, Me.colGSTComAmt1, Me.colSumGSTComAmt1, Me.colAcDiscountCode2, Me.colNotAllowDiscount1, Me.colReason2, Me.colVoidReason1, Me.colGrp1, Me.colPrinterGroup1, Me.colIsTradeIn1, Me.colPriceWGST1, Me.colPriceWOGST1, Me.colDiscountWGST1, Me.colDiscountWOGST1, Me.colItemTotalWGST1, Me.colIsGstTaxExc1, Me.colAcGstTaxCode1, Me.colPriceInput1, Me.colfGstRate2})
        Me.gvDetail.GridControl = Me.grdDetail
        Me.gvDetail.Name = "gvDetail"
        Me.gvDetail.OptionsBehavior.Editable = False
        Me.gvDetail.OptionsView.ColumnAutoWidth = False
        Me.gvDetail.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvDetail.OptionsView.ShowFooter = True
        Me.gvDetail.OptionsView.ShowGroupPanel = False
        Me.gvDetail.OptionsView.ShowViewCaption = True
        Me.gvDetail.RowHeight = 45
        Me.gvDetail.ViewCaption = "Items Detail"
        '
        'colDocumentNo2
        '
        Me.colDocumentNo2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo2.AppearanceCell.Options.UseFont = True
        Me.colDocumentNo2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo2.AppearanceHeader.Options.UseFont = True
        Me.colDocumentNo2.FieldName = "DocumentNo"
        Me.colDocumentNo2.Name = "colDocumentNo2"
        '
        'colItemNo1
        '
        Me.colItemNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemNo1.AppearanceCell.Options.UseFont = True
        Me.colItemNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemNo1.AppearanceHeader.Options.UseFont = True
        Me.colItemNo1.FieldName = "ItemNo"
        Me.colItemNo1.Name = "colItemNo1"
        Me.colItemNo1.Width = 73
        '
        'colStockID1
        '
        Me.colStockID1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockID1.AppearanceCell.Options.UseFont = True
        Me.colStockID1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockID1.AppearanceHeader.Options.UseFont = True
        Me.colStockID1.FieldName = "StockID"
        Me.colStockID1.Name = "colStockID1"
        Me.colStockID1.Visible = True
        Me.colStockID1.VisibleIndex = 0
        Me.colStockID1.Width = 271
        '
        'colBarCode1
        '
        Me.colBarCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBarCode1.AppearanceCell.Options.UseFont = True
        Me.colBarCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBarCode1.AppearanceHeader.Options.UseFont = True
        Me.colBarCode1.FieldName = "BarCode"
        Me.colBarCode1.Name = "colBarCode1"
        '
        'colCost
        '
        Me.colCost.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCost.AppearanceCell.Options.UseFont = True
        Me.colCost.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCost.AppearanceHeader.Options.UseFont = True
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        '
        'colPrice1
        '
        Me.colPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrice1.AppearanceCell.Options.UseFont = True
        Me.colPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPrice1.FieldName = "Price"
        Me.colPrice1.Name = "colPrice1"
        '
        'colDiscount2
        '
        Me.colDiscount2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount2.AppearanceCell.Options.UseFont = True
        Me.colDiscount2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount2.AppearanceHeader.Options.UseFont = True
        Me.colDiscount2.FieldName = "Discount"
        Me.colDiscount2.Name = "colDiscount2"
        '
        'colUomQty1
        '
        Me.colUomQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUomQty1.AppearanceCell.Options.UseFont = True
        Me.colUomQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUomQty1.AppearanceHeader.Options.UseFont = True
        Me.colUomQty1.FieldName = "UomQty"
        Me.colUomQty1.Name = "colUomQty1"
        Me.colUomQty1.Visible = True
        Me.colUomQty1.VisibleIndex = 1
        Me.colUomQty1.Width = 117
        '
        'colNotes1
        '
        Me.colNotes1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotes1.AppearanceCell.Options.UseFont = True
        Me.colNotes1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotes1.AppearanceHeader.Options.UseFont = True
        Me.colNotes1.FieldName = "Notes"
        Me.colNotes1.Name = "colNotes1"
        '
        'colCreateBy2
        '
        Me.colCreateBy2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy2.AppearanceCell.Options.UseFont = True
        Me.colCreateBy2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy2.AppearanceHeader.Options.UseFont = True
        Me.colCreateBy2.FieldName = "CreateBy"
        Me.colCreateBy2.Name = "colCreateBy2"
        '
        'colCreateDate2
        '
        Me.colCreateDate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate2.AppearanceCell.Options.UseFont = True
        Me.colCreateDate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate2.AppearanceHeader.Options.UseFont = True
        Me.colCreateDate2.FieldName = "CreateDate"
        Me.colCreateDate2.Name = "colCreateDate2"
        '
        'colEditBy2
        '
        Me.colEditBy2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy2.AppearanceCell.Options.UseFont = True
        Me.colEditBy2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy2.AppearanceHeader.Options.UseFont = True
        Me.colEditBy2.FieldName = "EditBy"
        Me.colEditBy2.Name = "colEditBy2"
        '
        'colEditDate2
        '
        Me.colEditDate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate2.AppearanceCell.Options.UseFont = True
        Me.colEditDate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate2.AppearanceHeader.Options.UseFont = True
        Me.colEditDate2.FieldName = "EditDate"
        Me.colEditDate2.Name = "colEditDate2"
        '
        'colUOM1
        '
        Me.colUOM1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUOM1.AppearanceCell.Options.UseFont = True
        Me.colUOM1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUOM1.AppearanceHeader.Options.UseFont = True
        Me.colUOM1.FieldName = "UOM"
        Me.colUOM1.Name = "colUOM1"
        '
        'colStkPointMethod1
        '
        Me.colStkPointMethod1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointMethod1.AppearanceCell.Options.UseFont = True
        Me.colStkPointMethod1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointMethod1.AppearanceHeader.Options.UseFont = True
        Me.colStkPointMethod1.FieldName = "StkPointMethod"
        Me.colStkPointMethod1.Name = "colStkPointMethod1"
        '
        'colIsWeight1
        '
        Me.colIsWeight1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeight1.AppearanceCell.Options.UseFont = True
        Me.colIsWeight1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeight1.AppearanceHeader.Options.UseFont = True
        Me.colIsWeight1.FieldName = "IsWeight"
        Me.colIsWeight1.Name = "colIsWeight1"
        '
        'colIsPwp1
        '
        Me.colIsPwp1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPwp1.AppearanceCell.Options.UseFont = True
        Me.colIsPwp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPwp1.AppearanceHeader.Options.UseFont = True
        Me.colIsPwp1.FieldName = "IsPwp"
        Me.colIsPwp1.Name = "colIsPwp1"
        '
        'colMixID1
        '
        Me.colMixID1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixID1.AppearanceCell.Options.UseFont = True
        Me.colMixID1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixID1.AppearanceHeader.Options.UseFont = True
        Me.colMixID1.FieldName = "MixID"
        Me.colMixID1.Name = "colMixID1"
        '
        'colIsSent1
        '
        Me.colIsSent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSent1.AppearanceCell.Options.UseFont = True
        Me.colIsSent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSent1.AppearanceHeader.Options.UseFont = True
        Me.colIsSent1.FieldName = "IsSent"
        Me.colIsSent1.Name = "colIsSent1"
        '
        'colIsStkQty1
        '
        Me.colIsStkQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkQty1.AppearanceCell.Options.UseFont = True
        Me.colIsStkQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkQty1.AppearanceHeader.Options.UseFont = True
        Me.colIsStkQty1.FieldName = "IsStkQty"
        Me.colIsStkQty1.Name = "colIsStkQty1"
        '
        'colIsFreeOne1
        '
        Me.colIsFreeOne1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeOne1.AppearanceCell.Options.UseFont = True
        Me.colIsFreeOne1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeOne1.AppearanceHeader.Options.UseFont = True
        Me.colIsFreeOne1.FieldName = "IsFreeOne"
        Me.colIsFreeOne1.Name = "colIsFreeOne1"
        '
        'colFOC1
        '
        Me.colFOC1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFOC1.AppearanceCell.Options.UseFont = True
        Me.colFOC1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFOC1.AppearanceHeader.Options.UseFont = True
        Me.colFOC1.FieldName = "FOC"
        Me.colFOC1.Name = "colFOC1"
        '
        'colMinPriceLogin1
        '
        Me.colMinPriceLogin1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinPriceLogin1.AppearanceCell.Options.UseFont = True
        Me.colMinPriceLogin1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinPriceLogin1.AppearanceHeader.Options.UseFont = True
        Me.colMinPriceLogin1.FieldName = "MinPriceLogin"
        Me.colMinPriceLogin1.Name = "colMinPriceLogin1"
        '
        'colItemAmount1
        '
        Me.colItemAmount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemAmount1.AppearanceCell.Options.UseFont = True
        Me.colItemAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemAmount1.AppearanceHeader.Options.UseFont = True
        Me.colItemAmount1.FieldName = "ItemAmount"
        Me.colItemAmount1.Name = "colItemAmount1"
        '
        'colItemTotal1
        '
        Me.colItemTotal1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotal1.AppearanceCell.Options.UseFont = True
        Me.colItemTotal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotal1.AppearanceHeader.Options.UseFont = True
        Me.colItemTotal1.FieldName = "ItemTotal"
        Me.colItemTotal1.Name = "colItemTotal1"
        '
        'colNegativeQtyLogin1
        '
        Me.colNegativeQtyLogin1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNegativeQtyLogin1.AppearanceCell.Options.UseFont = True
        Me.colNegativeQtyLogin1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNegativeQtyLogin1.AppearanceHeader.Options.UseFont = True
        Me.colNegativeQtyLogin1.FieldName = "NegativeQtyLogin"
        Me.colNegativeQtyLogin1.Name = "colNegativeQtyLogin1"
        '
        'colDiscPercent1
        '
        Me.colDiscPercent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscPercent1.AppearanceCell.Options.UseFont = True
        Me.colDiscPercent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscPercent1.AppearanceHeader.Options.UseFont = True
        Me.colDiscPercent1.FieldName = "DiscPercent"
        Me.colDiscPercent1.Name = "colDiscPercent1"
        '
        'colDiscountLogin2
        '
        Me.colDiscountLogin2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin2.AppearanceCell.Options.UseFont = True
        Me.colDiscountLogin2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin2.AppearanceHeader.Options.UseFont = True
        Me.colDiscountLogin2.FieldName = "DiscountLogin"
        Me.colDiscountLogin2.Name = "colDiscountLogin2"
        '
        'colStkPoint41
        '
        Me.colStkPoint41.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoint41.AppearanceCell.Options.UseFont = True
        Me.colStkPoint41.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoint41.AppearanceHeader.Options.UseFont = True
        Me.colStkPoint41.FieldName = "StkPoint4"
        Me.colStkPoint41.Name = "colStkPoint41"
        '
        'colStkPoints1
        '
        Me.colStkPoints1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoints1.AppearanceCell.Options.UseFont = True
        Me.colStkPoints1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoints1.AppearanceHeader.Options.UseFont = True
        Me.colStkPoints1.FieldName = "StkPoints"
        Me.colStkPoints1.Name = "colStkPoints1"
        '
        'colStkPointAmt1
        '
        Me.colStkPointAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointAmt1.AppearanceCell.Options.UseFont = True
        Me.colStkPointAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointAmt1.AppearanceHeader.Options.UseFont = True
        Me.colStkPointAmt1.FieldName = "StkPointAmt"
        Me.colStkPointAmt1.Name = "colStkPointAmt1"
        '
        'colIsWeightItem1
        '
        Me.colIsWeightItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeightItem1.AppearanceCell.Options.UseFont = True
        Me.colIsWeightItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeightItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsWeightItem1.FieldName = "IsWeightItem"
        Me.colIsWeightItem1.Name = "colIsWeightItem1"
        '
        'colStkDiscQty1
        '
        Me.colStkDiscQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscQty1.AppearanceCell.Options.UseFont = True
        Me.colStkDiscQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscQty1.AppearanceHeader.Options.UseFont = True
        Me.colStkDiscQty1.FieldName = "StkDiscQty"
        Me.colStkDiscQty1.Name = "colStkDiscQty1"
        '
        'colStkDiscount1
        '
        Me.colStkDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscount1.AppearanceCell.Options.UseFont = True
        Me.colStkDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colStkDiscount1.FieldName = "StkDiscount"
        Me.colStkDiscount1.Name = "colStkDiscount1"
        '
        'colDiscountPromo1
        '
        Me.colDiscountPromo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPromo1.AppearanceCell.Options.UseFont = True
        Me.colDiscountPromo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPromo1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountPromo1.FieldName = "DiscountPromo"
        Me.colDiscountPromo1.Name = "colDiscountPromo1"
        '
        'colDiscountQtyDisc1
        '
        Me.colDiscountQtyDisc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountQtyDisc1.AppearanceCell.Options.UseFont = True
        Me.colDiscountQtyDisc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountQtyDisc1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountQtyDisc1.FieldName = "DiscountQtyDisc"
        Me.colDiscountQtyDisc1.Name = "colDiscountQtyDisc1"
        '
        'colDiscountMixMatch1
        '
        Me.colDiscountMixMatch1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountMixMatch1.AppearanceCell.Options.UseFont = True
        Me.colDiscountMixMatch1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountMixMatch1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountMixMatch1.FieldName = "DiscountMixMatch"
        Me.colDiscountMixMatch1.Name = "colDiscountMixMatch1"
        '
        'colDiscountPWP1
        '
        Me.colDiscountPWP1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPWP1.AppearanceCell.Options.UseFont = True
        Me.colDiscountPWP1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPWP1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountPWP1.FieldName = "DiscountPWP"
        Me.colDiscountPWP1.Name = "colDiscountPWP1"
        '
        'colMixNoOfItem1
        '
        Me.colMixNoOfItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixNoOfItem1.AppearanceCell.Options.UseFont = True
    End Sub

End Class
