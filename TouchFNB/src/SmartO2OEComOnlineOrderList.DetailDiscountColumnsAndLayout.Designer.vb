Partial Class SmartO2OEComOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim TileItemElement155 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement156 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.colIsRangeDiscPercent1.AppearanceHeader.Options.UseFont = True
        Me.colIsRangeDiscPercent1.FieldName = "IsRangeDiscPercent"
        Me.colIsRangeDiscPercent1.Name = "colIsRangeDiscPercent1"
        Me.colRangeDiscValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscValue1.AppearanceCell.Options.UseFont = True
        Me.colRangeDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscValue1.AppearanceHeader.Options.UseFont = True
        Me.colRangeDiscValue1.FieldName = "RangeDiscValue"
        Me.colRangeDiscValue1.Name = "colRangeDiscValue1"
        Me.colRangeDiscNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscNo1.AppearanceCell.Options.UseFont = True
        Me.colRangeDiscNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscNo1.AppearanceHeader.Options.UseFont = True
        Me.colRangeDiscNo1.FieldName = "RangeDiscNo"
        Me.colRangeDiscNo1.Name = "colRangeDiscNo1"
        Me.colsIsGSTCom1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colsIsGSTCom1.AppearanceCell.Options.UseFont = True
        Me.colsIsGSTCom1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colsIsGSTCom1.AppearanceHeader.Options.UseFont = True
        Me.colsIsGSTCom1.FieldName = "sIsGSTCom"
        Me.colsIsGSTCom1.Name = "colsIsGSTCom1"
        Me.colGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGSTComAmt1.AppearanceCell.Options.UseFont = True
        Me.colGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGSTComAmt1.AppearanceHeader.Options.UseFont = True
        Me.colGSTComAmt1.FieldName = "GSTComAmt"
        Me.colGSTComAmt1.Name = "colGSTComAmt1"
        Me.colSumGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumGSTComAmt1.AppearanceCell.Options.UseFont = True
        Me.colSumGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumGSTComAmt1.AppearanceHeader.Options.UseFont = True
        Me.colSumGSTComAmt1.FieldName = "SumGSTComAmt"
        Me.colSumGSTComAmt1.Name = "colSumGSTComAmt1"
        Me.colAcDiscountCode2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcDiscountCode2.AppearanceCell.Options.UseFont = True
        Me.colAcDiscountCode2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcDiscountCode2.AppearanceHeader.Options.UseFont = True
        Me.colAcDiscountCode2.FieldName = "AcDiscountCode"
        Me.colAcDiscountCode2.Name = "colAcDiscountCode2"
        Me.colNotAllowDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotAllowDiscount1.AppearanceCell.Options.UseFont = True
        Me.colNotAllowDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotAllowDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colNotAllowDiscount1.FieldName = "NotAllowDiscount"
        Me.colNotAllowDiscount1.Name = "colNotAllowDiscount1"
        Me.colReason2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReason2.AppearanceCell.Options.UseFont = True
        Me.colReason2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReason2.AppearanceHeader.Options.UseFont = True
        Me.colReason2.FieldName = "Reason"
        Me.colReason2.Name = "colReason2"
        Me.colVoidReason1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoidReason1.AppearanceCell.Options.UseFont = True
        Me.colVoidReason1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoidReason1.AppearanceHeader.Options.UseFont = True
        Me.colVoidReason1.FieldName = "VoidReason"
        Me.colVoidReason1.Name = "colVoidReason1"
        Me.colGrp1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGrp1.AppearanceCell.Options.UseFont = True
        Me.colGrp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGrp1.AppearanceHeader.Options.UseFont = True
        Me.colGrp1.FieldName = "Grp"
        Me.colGrp1.Name = "colGrp1"
        Me.colPrinterGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinterGroup1.AppearanceCell.Options.UseFont = True
        Me.colPrinterGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinterGroup1.AppearanceHeader.Options.UseFont = True
        Me.colPrinterGroup1.FieldName = "PrinterGroup"
        Me.colPrinterGroup1.Name = "colPrinterGroup1"
        Me.colIsTradeIn1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsTradeIn1.AppearanceCell.Options.UseFont = True
        Me.colIsTradeIn1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsTradeIn1.AppearanceHeader.Options.UseFont = True
        Me.colIsTradeIn1.FieldName = "IsTradeIn"
        Me.colIsTradeIn1.Name = "colIsTradeIn1"
        Me.colPriceWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWGST1.AppearanceCell.Options.UseFont = True
        Me.colPriceWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWGST1.AppearanceHeader.Options.UseFont = True
        Me.colPriceWGST1.FieldName = "PriceWGST"
        Me.colPriceWGST1.Name = "colPriceWGST1"
        Me.colPriceWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWOGST1.AppearanceCell.Options.UseFont = True
        Me.colPriceWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWOGST1.AppearanceHeader.Options.UseFont = True
        Me.colPriceWOGST1.FieldName = "PriceWOGST"
        Me.colPriceWOGST1.Name = "colPriceWOGST1"
        Me.colDiscountWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWGST1.AppearanceCell.Options.UseFont = True
        Me.colDiscountWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWGST1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountWGST1.FieldName = "DiscountWGST"
        Me.colDiscountWGST1.Name = "colDiscountWGST1"
        Me.colDiscountWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWOGST1.AppearanceCell.Options.UseFont = True
        Me.colDiscountWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWOGST1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountWOGST1.FieldName = "DiscountWOGST"
        Me.colDiscountWOGST1.Name = "colDiscountWOGST1"
        Me.colItemTotalWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotalWGST1.AppearanceCell.Options.UseFont = True
        Me.colItemTotalWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotalWGST1.AppearanceHeader.Options.UseFont = True
        Me.colItemTotalWGST1.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST1.Name = "colItemTotalWGST1"
        Me.colIsGstTaxExc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGstTaxExc1.AppearanceCell.Options.UseFont = True
        Me.colIsGstTaxExc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGstTaxExc1.AppearanceHeader.Options.UseFont = True
        Me.colIsGstTaxExc1.FieldName = "IsGstTaxExc"
        Me.colIsGstTaxExc1.Name = "colIsGstTaxExc1"
        Me.colAcGstTaxCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcGstTaxCode1.AppearanceCell.Options.UseFont = True
        Me.colAcGstTaxCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcGstTaxCode1.AppearanceHeader.Options.UseFont = True
        Me.colAcGstTaxCode1.FieldName = "AcGstTaxCode"
        Me.colAcGstTaxCode1.Name = "colAcGstTaxCode1"
        Me.colPriceInput1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceInput1.AppearanceCell.Options.UseFont = True
        Me.colPriceInput1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceInput1.AppearanceHeader.Options.UseFont = True
        Me.colPriceInput1.FieldName = "PriceInput"
        Me.colPriceInput1.Name = "colPriceInput1"
        Me.colfGstRate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGstRate2.AppearanceCell.Options.UseFont = True
        Me.colfGstRate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGstRate2.AppearanceHeader.Options.UseFont = True
        Me.colfGstRate2.FieldName = "fGstRate"
        Me.colfGstRate2.Name = "colfGstRate2"
        Me.AcCSMOnlineOrderTableAdapter.ClearBeforeFill = True
        Me.AcCSDTableAdapter.ClearBeforeFill = True
        Me.TileBarItemS6NotCollected.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemS6NotCollected.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS6NotCollected.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemS6NotCollected.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS6NotCollected.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement155.Text = "NOT COLLECTED"
        TileItemElement155.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement156.Text = "0"
        TileItemElement156.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemS6NotCollected.Elements.Add(TileItemElement155)
        Me.TileBarItemS6NotCollected.Elements.Add(TileItemElement156)
        Me.TileBarItemS6NotCollected.Id = 20
        Me.TileBarItemS6NotCollected.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemS6NotCollected.Name = "TileBarItemS6NotCollected"
        '
        'SmartO2OEComOnlineOrderList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.Controls.Add(Me.PanelOrder)
        Me.Controls.Add(Me.PanelTopFilter)
        Me.Name = "SmartO2OEComOnlineOrderList"
        Me.Size = New System.Drawing.Size(900, 700)
        Me.PanelTopFilter.ResumeLayout(False)
        CType(Me.XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControlOrderType.ResumeLayout(False)
        Me.XtraTabPageDelivery.ResumeLayout(False)
        Me.XtraTabPageSelfPickup.ResumeLayout(False)
        Me.PanelOrder.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMaster.ResumeLayout(False)
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvDetail.ResumeLayout(False)
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
