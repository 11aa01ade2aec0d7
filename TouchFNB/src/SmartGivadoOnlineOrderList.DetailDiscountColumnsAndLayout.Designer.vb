Partial Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        colIsFreeDiffItem1.Name = "colIsFreeDiffItem1"
        colIsRangeDisc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsRangeDisc1.AppearanceCell.Options.UseFont = True
        colIsRangeDisc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsRangeDisc1.AppearanceHeader.Options.UseFont = True
        colIsRangeDisc1.FieldName = "IsRangeDisc"
        colIsRangeDisc1.Name = "colIsRangeDisc1"
        colRangeDiscAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRangeDiscAmt1.AppearanceCell.Options.UseFont = True
        colRangeDiscAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRangeDiscAmt1.AppearanceHeader.Options.UseFont = True
        colRangeDiscAmt1.FieldName = "RangeDiscAmt"
        colRangeDiscAmt1.Name = "colRangeDiscAmt1"
        colIsRangeDiscPercent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsRangeDiscPercent1.AppearanceCell.Options.UseFont = True
        colIsRangeDiscPercent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsRangeDiscPercent1.AppearanceHeader.Options.UseFont = True
        colIsRangeDiscPercent1.FieldName = "IsRangeDiscPercent"
        colIsRangeDiscPercent1.Name = "colIsRangeDiscPercent1"
        colRangeDiscValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRangeDiscValue1.AppearanceCell.Options.UseFont = True
        colRangeDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRangeDiscValue1.AppearanceHeader.Options.UseFont = True
        colRangeDiscValue1.FieldName = "RangeDiscValue"
        colRangeDiscValue1.Name = "colRangeDiscValue1"
        colRangeDiscNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRangeDiscNo1.AppearanceCell.Options.UseFont = True
        colRangeDiscNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRangeDiscNo1.AppearanceHeader.Options.UseFont = True
        colRangeDiscNo1.FieldName = "RangeDiscNo"
        colRangeDiscNo1.Name = "colRangeDiscNo1"
        colsIsGSTCom1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colsIsGSTCom1.AppearanceCell.Options.UseFont = True
        colsIsGSTCom1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colsIsGSTCom1.AppearanceHeader.Options.UseFont = True
        colsIsGSTCom1.FieldName = "sIsGSTCom"
        colsIsGSTCom1.Name = "colsIsGSTCom1"
        colGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colGSTComAmt1.AppearanceCell.Options.UseFont = True
        colGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colGSTComAmt1.AppearanceHeader.Options.UseFont = True
        colGSTComAmt1.FieldName = "GSTComAmt"
        colGSTComAmt1.Name = "colGSTComAmt1"
        colSumGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colSumGSTComAmt1.AppearanceCell.Options.UseFont = True
        colSumGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colSumGSTComAmt1.AppearanceHeader.Options.UseFont = True
        colSumGSTComAmt1.FieldName = "SumGSTComAmt"
        colSumGSTComAmt1.Name = "colSumGSTComAmt1"
        colAcDiscountCode2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colAcDiscountCode2.AppearanceCell.Options.UseFont = True
        colAcDiscountCode2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colAcDiscountCode2.AppearanceHeader.Options.UseFont = True
        colAcDiscountCode2.FieldName = "AcDiscountCode"
        colAcDiscountCode2.Name = "colAcDiscountCode2"
        colNotAllowDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colNotAllowDiscount1.AppearanceCell.Options.UseFont = True
        colNotAllowDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colNotAllowDiscount1.AppearanceHeader.Options.UseFont = True
        colNotAllowDiscount1.FieldName = "NotAllowDiscount"
        colNotAllowDiscount1.Name = "colNotAllowDiscount1"
        colReason2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReason2.AppearanceCell.Options.UseFont = True
        colReason2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReason2.AppearanceHeader.Options.UseFont = True
        colReason2.FieldName = "Reason"
        colReason2.Name = "colReason2"
        colVoidReason1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colVoidReason1.AppearanceCell.Options.UseFont = True
        colVoidReason1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colVoidReason1.AppearanceHeader.Options.UseFont = True
        colVoidReason1.FieldName = "VoidReason"
        colVoidReason1.Name = "colVoidReason1"
        colGrp1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colGrp1.AppearanceCell.Options.UseFont = True
        colGrp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colGrp1.AppearanceHeader.Options.UseFont = True
        colGrp1.FieldName = "Grp"
        colGrp1.Name = "colGrp1"
        colPrinterGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPrinterGroup1.AppearanceCell.Options.UseFont = True
        colPrinterGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPrinterGroup1.AppearanceHeader.Options.UseFont = True
        colPrinterGroup1.FieldName = "PrinterGroup"
        colPrinterGroup1.Name = "colPrinterGroup1"
        colIsTradeIn1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsTradeIn1.AppearanceCell.Options.UseFont = True
        colIsTradeIn1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsTradeIn1.AppearanceHeader.Options.UseFont = True
        colIsTradeIn1.FieldName = "IsTradeIn"
        colIsTradeIn1.Name = "colIsTradeIn1"
        colPriceWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPriceWGST1.AppearanceCell.Options.UseFont = True
        colPriceWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPriceWGST1.AppearanceHeader.Options.UseFont = True
        colPriceWGST1.FieldName = "PriceWGST"
        colPriceWGST1.Name = "colPriceWGST1"
        colPriceWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPriceWOGST1.AppearanceCell.Options.UseFont = True
        colPriceWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPriceWOGST1.AppearanceHeader.Options.UseFont = True
        colPriceWOGST1.FieldName = "PriceWOGST"
        colPriceWOGST1.Name = "colPriceWOGST1"
        colDiscountWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDiscountWGST1.AppearanceCell.Options.UseFont = True
        colDiscountWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDiscountWGST1.AppearanceHeader.Options.UseFont = True
        colDiscountWGST1.FieldName = "DiscountWGST"
        colDiscountWGST1.Name = "colDiscountWGST1"
        colDiscountWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDiscountWOGST1.AppearanceCell.Options.UseFont = True
        colDiscountWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDiscountWOGST1.AppearanceHeader.Options.UseFont = True
        colDiscountWOGST1.FieldName = "DiscountWOGST"
        colDiscountWOGST1.Name = "colDiscountWOGST1"
        colItemTotalWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colItemTotalWGST1.AppearanceCell.Options.UseFont = True
        colItemTotalWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colItemTotalWGST1.AppearanceHeader.Options.UseFont = True
        colItemTotalWGST1.FieldName = "ItemTotalWGST"
        colItemTotalWGST1.Name = "colItemTotalWGST1"
        colIsGstTaxExc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsGstTaxExc1.AppearanceCell.Options.UseFont = True
        colIsGstTaxExc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsGstTaxExc1.AppearanceHeader.Options.UseFont = True
        colIsGstTaxExc1.FieldName = "IsGstTaxExc"
        colIsGstTaxExc1.Name = "colIsGstTaxExc1"
        colAcGstTaxCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colAcGstTaxCode1.AppearanceCell.Options.UseFont = True
        colAcGstTaxCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colAcGstTaxCode1.AppearanceHeader.Options.UseFont = True
        colAcGstTaxCode1.FieldName = "AcGstTaxCode"
        colAcGstTaxCode1.Name = "colAcGstTaxCode1"
        colPriceInput1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPriceInput1.AppearanceCell.Options.UseFont = True
        colPriceInput1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPriceInput1.AppearanceHeader.Options.UseFont = True
        colPriceInput1.FieldName = "PriceInput"
        colPriceInput1.Name = "colPriceInput1"
        colfGstRate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGstRate2.AppearanceCell.Options.UseFont = True
        colfGstRate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGstRate2.AppearanceHeader.Options.UseFont = True
        colfGstRate2.FieldName = "fGstRate"
        colfGstRate2.Name = "colfGstRate2"
        AcCSMOnlineOrderTableAdapter.ClearBeforeFill = True
        AcCSDTableAdapter.ClearBeforeFill = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.Controls.Add(PanelOrder)
        Me.Controls.Add(PanelTopFilter)
        Me.Name = "SmartGivadoOnlineOrderList"
        Me.Size = New System.Drawing.Size(900, 700)
        PanelTopFilter.ResumeLayout(False)
        CType(XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControlOrderType.ResumeLayout(False)
        XtraTabPageDelivery.ResumeLayout(False)
        XtraTabPageSelfPickup.ResumeLayout(False)
        PanelOrder.ResumeLayout(False)
        SplitContainer1.Panel1.ResumeLayout(False)
        SplitContainer1.Panel2.ResumeLayout(False)
        CType(SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer1.ResumeLayout(False)
        CType(grdMaster, System.ComponentModel.ISupportInitialize).EndInit()
        cms_gvMaster.ResumeLayout(False)
        CType(bsMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gvMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        cms_gvDetail.ResumeLayout(False)
        CType(bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gvDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
