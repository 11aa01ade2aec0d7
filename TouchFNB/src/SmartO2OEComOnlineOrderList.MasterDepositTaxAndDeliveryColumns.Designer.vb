Partial Class SmartO2OEComOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        colReceiptNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colReceiptNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReceiptNo.AppearanceHeader.Options.UseFont = True
        colReceiptNo.FieldName = "ReceiptNo"
        colReceiptNo.Name = "colReceiptNo"
        colReceiptNo.OptionsColumn.AllowEdit = False
        colReceiptNo.OptionsColumn.ReadOnly = True
        '
        'colIsHold
        '
        colIsHold.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsHold.AppearanceCell.Options.UseFont = True
        colIsHold.AppearanceCell.Options.UseTextOptions = True
        colIsHold.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsHold.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsHold.AppearanceHeader.Options.UseFont = True
        colIsHold.FieldName = "IsHold"
        colIsHold.Name = "colIsHold"
        colIsHold.OptionsColumn.AllowEdit = False
        colIsHold.OptionsColumn.ReadOnly = True
        '
        'colCentBalance
        '
        colCentBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colCentBalance.AppearanceCell.Options.UseFont = True
        colCentBalance.AppearanceCell.Options.UseTextOptions = True
        colCentBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colCentBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colCentBalance.AppearanceHeader.Options.UseFont = True
        colCentBalance.FieldName = "CentBalance"
        colCentBalance.Name = "colCentBalance"
        colCentBalance.OptionsColumn.AllowEdit = False
        colCentBalance.OptionsColumn.ReadOnly = True
        '
        'colIsPrinted
        '
        colIsPrinted.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsPrinted.AppearanceCell.Options.UseFont = True
        colIsPrinted.AppearanceCell.Options.UseTextOptions = True
        colIsPrinted.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsPrinted.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsPrinted.AppearanceHeader.Options.UseFont = True
        colIsPrinted.FieldName = "IsPrinted"
        colIsPrinted.Name = "colIsPrinted"
        colIsPrinted.OptionsColumn.AllowEdit = False
        colIsPrinted.OptionsColumn.ReadOnly = True
        '
        'colTableOriginal
        '
        colTableOriginal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTableOriginal.AppearanceCell.Options.UseFont = True
        colTableOriginal.AppearanceCell.Options.UseTextOptions = True
        colTableOriginal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTableOriginal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTableOriginal.AppearanceHeader.Options.UseFont = True
        colTableOriginal.FieldName = "TableOriginal"
        colTableOriginal.Name = "colTableOriginal"
        colTableOriginal.OptionsColumn.AllowEdit = False
        colTableOriginal.OptionsColumn.ReadOnly = True
        '
        'colPrintCount
        '
        colPrintCount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPrintCount.AppearanceCell.Options.UseFont = True
        colPrintCount.AppearanceCell.Options.UseTextOptions = True
        colPrintCount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colPrintCount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPrintCount.AppearanceHeader.Options.UseFont = True
        colPrintCount.FieldName = "PrintCount"
        colPrintCount.Name = "colPrintCount"
        colPrintCount.OptionsColumn.AllowEdit = False
        colPrintCount.OptionsColumn.ReadOnly = True
        '
        'colHoldPrintCount
        '
        colHoldPrintCount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colHoldPrintCount.AppearanceCell.Options.UseFont = True
        colHoldPrintCount.AppearanceCell.Options.UseTextOptions = True
        colHoldPrintCount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colHoldPrintCount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colHoldPrintCount.AppearanceHeader.Options.UseFont = True
        colHoldPrintCount.FieldName = "HoldPrintCount"
        colHoldPrintCount.Name = "colHoldPrintCount"
        colHoldPrintCount.OptionsColumn.AllowEdit = False
        colHoldPrintCount.OptionsColumn.ReadOnly = True
        '
        'colEntertainment
        '
        colEntertainment.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colEntertainment.AppearanceCell.Options.UseFont = True
        colEntertainment.AppearanceCell.Options.UseTextOptions = True
        colEntertainment.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colEntertainment.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colEntertainment.AppearanceHeader.Options.UseFont = True
        colEntertainment.FieldName = "Entertainment"
        colEntertainment.Name = "colEntertainment"
        colEntertainment.OptionsColumn.AllowEdit = False
        colEntertainment.OptionsColumn.ReadOnly = True
        '
        'colRefHoldSales
        '
        colRefHoldSales.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRefHoldSales.AppearanceCell.Options.UseFont = True
        colRefHoldSales.AppearanceCell.Options.UseTextOptions = True
        colRefHoldSales.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colRefHoldSales.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRefHoldSales.AppearanceHeader.Options.UseFont = True
        colRefHoldSales.FieldName = "RefHoldSales"
        colRefHoldSales.Name = "colRefHoldSales"
        colRefHoldSales.OptionsColumn.AllowEdit = False
        colRefHoldSales.OptionsColumn.ReadOnly = True
        '
        'colRefundReceiptNo
        '
        colRefundReceiptNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRefundReceiptNo.AppearanceCell.Options.UseFont = True
        colRefundReceiptNo.AppearanceCell.Options.UseTextOptions = True
        colRefundReceiptNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colRefundReceiptNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colRefundReceiptNo.AppearanceHeader.Options.UseFont = True
        colRefundReceiptNo.FieldName = "RefundReceiptNo"
        colRefundReceiptNo.Name = "colRefundReceiptNo"
        colRefundReceiptNo.OptionsColumn.AllowEdit = False
        colRefundReceiptNo.OptionsColumn.ReadOnly = True
        '
        'colTableSection
        '
        colTableSection.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTableSection.AppearanceCell.Options.UseFont = True
        colTableSection.AppearanceCell.Options.UseTextOptions = True
        colTableSection.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTableSection.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTableSection.AppearanceHeader.Options.UseFont = True
        colTableSection.FieldName = "TableSection"
        colTableSection.Name = "colTableSection"
        colTableSection.OptionsColumn.AllowEdit = False
        colTableSection.OptionsColumn.ReadOnly = True
        '
        'coldeposit
        '
        coldeposit.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        coldeposit.AppearanceCell.Options.UseFont = True
        coldeposit.AppearanceCell.Options.UseTextOptions = True
        coldeposit.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        coldeposit.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        coldeposit.AppearanceHeader.Options.UseFont = True
        coldeposit.FieldName = "deposit"
        coldeposit.Name = "coldeposit"
        coldeposit.OptionsColumn.AllowEdit = False
        coldeposit.OptionsColumn.ReadOnly = True
        '
        'colTerminalHold
        '
        colTerminalHold.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTerminalHold.AppearanceCell.Options.UseFont = True
        colTerminalHold.AppearanceCell.Options.UseTextOptions = True
        colTerminalHold.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTerminalHold.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTerminalHold.AppearanceHeader.Options.UseFont = True
        colTerminalHold.FieldName = "TerminalHold"
        colTerminalHold.Name = "colTerminalHold"
        colTerminalHold.OptionsColumn.AllowEdit = False
        colTerminalHold.OptionsColumn.ReadOnly = True
        '
        'colOrderSeq
        '
        colOrderSeq.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colOrderSeq.AppearanceCell.Options.UseFont = True
        colOrderSeq.AppearanceCell.Options.UseTextOptions = True
        colOrderSeq.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colOrderSeq.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colOrderSeq.AppearanceHeader.Options.UseFont = True
        colOrderSeq.FieldName = "OrderSeq"
        colOrderSeq.Name = "colOrderSeq"
        colOrderSeq.OptionsColumn.AllowEdit = False
        colOrderSeq.OptionsColumn.ReadOnly = True
        '
        'colIsExportCSV
        '
        colIsExportCSV.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsExportCSV.AppearanceCell.Options.UseFont = True
        colIsExportCSV.AppearanceCell.Options.UseTextOptions = True
        colIsExportCSV.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsExportCSV.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsExportCSV.AppearanceHeader.Options.UseFont = True
        colIsExportCSV.FieldName = "IsExportCSV"
        colIsExportCSV.Name = "colIsExportCSV"
        colIsExportCSV.OptionsColumn.AllowEdit = False
        colIsExportCSV.OptionsColumn.ReadOnly = True
        '
        'colDepositCash
        '
        colDepositCash.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositCash.AppearanceCell.Options.UseFont = True
        colDepositCash.AppearanceCell.Options.UseTextOptions = True
        colDepositCash.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDepositCash.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositCash.AppearanceHeader.Options.UseFont = True
        colDepositCash.FieldName = "DepositCash"
        colDepositCash.Name = "colDepositCash"
        colDepositCash.OptionsColumn.AllowEdit = False
        colDepositCash.OptionsColumn.ReadOnly = True
        '
        'colDepositCard
        '
        colDepositCard.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositCard.AppearanceCell.Options.UseFont = True
        colDepositCard.AppearanceCell.Options.UseTextOptions = True
        colDepositCard.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDepositCard.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositCard.AppearanceHeader.Options.UseFont = True
        colDepositCard.FieldName = "DepositCard"
        colDepositCard.Name = "colDepositCard"
        colDepositCard.OptionsColumn.AllowEdit = False
        colDepositCard.OptionsColumn.ReadOnly = True
        '
        'colDepositOther
        '
        colDepositOther.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositOther.AppearanceCell.Options.UseFont = True
        colDepositOther.AppearanceCell.Options.UseTextOptions = True
        colDepositOther.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDepositOther.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositOther.AppearanceHeader.Options.UseFont = True
        colDepositOther.FieldName = "DepositOther"
        colDepositOther.Name = "colDepositOther"
        colDepositOther.OptionsColumn.AllowEdit = False
        colDepositOther.OptionsColumn.ReadOnly = True
        '
        'colDepositNo
        '
        colDepositNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositNo.AppearanceCell.Options.UseFont = True
        colDepositNo.AppearanceCell.Options.UseTextOptions = True
        colDepositNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDepositNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositNo.AppearanceHeader.Options.UseFont = True
        colDepositNo.FieldName = "DepositNo"
        colDepositNo.Name = "colDepositNo"
        colDepositNo.OptionsColumn.AllowEdit = False
        colDepositNo.OptionsColumn.ReadOnly = True
        '
        'colReSync
        '
        colReSync.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReSync.AppearanceCell.Options.UseFont = True
        colReSync.AppearanceCell.Options.UseTextOptions = True
        colReSync.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colReSync.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReSync.AppearanceHeader.Options.UseFont = True
        colReSync.FieldName = "ReSync"
        colReSync.Name = "colReSync"
        colReSync.OptionsColumn.AllowEdit = False
        colReSync.OptionsColumn.ReadOnly = True
        '
        'colIsPDASync
        '
        colIsPDASync.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsPDASync.AppearanceCell.Options.UseFont = True
        colIsPDASync.AppearanceCell.Options.UseTextOptions = True
        colIsPDASync.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsPDASync.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsPDASync.AppearanceHeader.Options.UseFont = True
        colIsPDASync.FieldName = "IsPDASync"
        colIsPDASync.Name = "colIsPDASync"
        colIsPDASync.OptionsColumn.AllowEdit = False
        colIsPDASync.OptionsColumn.ReadOnly = True
        '
        'colAcDiscountCode
        '
        colAcDiscountCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colAcDiscountCode.AppearanceCell.Options.UseFont = True
        colAcDiscountCode.AppearanceCell.Options.UseTextOptions = True
        colAcDiscountCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colAcDiscountCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colAcDiscountCode.AppearanceHeader.Options.UseFont = True
        colAcDiscountCode.FieldName = "AcDiscountCode"
        colAcDiscountCode.Name = "colAcDiscountCode"
        colAcDiscountCode.OptionsColumn.AllowEdit = False
        colAcDiscountCode.OptionsColumn.ReadOnly = True
        '
        'colReason
        '
        colReason.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReason.AppearanceCell.Options.UseFont = True
        colReason.AppearanceCell.Options.UseTextOptions = True
        colReason.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colReason.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colReason.AppearanceHeader.Options.UseFont = True
        colReason.FieldName = "Reason"
        colReason.Name = "colReason"
        colReason.OptionsColumn.AllowEdit = False
        colReason.OptionsColumn.ReadOnly = True
        '
        'colFBTotal
        '
        colFBTotal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colFBTotal.AppearanceCell.Options.UseFont = True
        colFBTotal.AppearanceCell.Options.UseTextOptions = True
        colFBTotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colFBTotal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colFBTotal.AppearanceHeader.Options.UseFont = True
        colFBTotal.FieldName = "FBTotal"
        colFBTotal.Name = "colFBTotal"
        colFBTotal.OptionsColumn.AllowEdit = False
        colFBTotal.OptionsColumn.ReadOnly = True
        '
        'colKTotal
        '
        colKTotal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colKTotal.AppearanceCell.Options.UseFont = True
        colKTotal.AppearanceCell.Options.UseTextOptions = True
        colKTotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colKTotal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colKTotal.AppearanceHeader.Options.UseFont = True
        colKTotal.FieldName = "KTotal"
        colKTotal.Name = "colKTotal"
        colKTotal.OptionsColumn.AllowEdit = False
        colKTotal.OptionsColumn.ReadOnly = True
        '
        'colIsDepositTransaction
        '
        colIsDepositTransaction.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsDepositTransaction.AppearanceCell.Options.UseFont = True
        colIsDepositTransaction.AppearanceCell.Options.UseTextOptions = True
        colIsDepositTransaction.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsDepositTransaction.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsDepositTransaction.AppearanceHeader.Options.UseFont = True
        colIsDepositTransaction.FieldName = "IsDepositTransaction"
        colIsDepositTransaction.Name = "colIsDepositTransaction"
        colIsDepositTransaction.OptionsColumn.AllowEdit = False
        colIsDepositTransaction.OptionsColumn.ReadOnly = True
        '
        'colDepositCollectionDate
        '
        colDepositCollectionDate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositCollectionDate.AppearanceCell.Options.UseFont = True
        colDepositCollectionDate.AppearanceCell.Options.UseTextOptions = True
        colDepositCollectionDate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDepositCollectionDate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositCollectionDate.AppearanceHeader.Options.UseFont = True
        colDepositCollectionDate.FieldName = "DepositCollectionDate"
        colDepositCollectionDate.Name = "colDepositCollectionDate"
        colDepositCollectionDate.OptionsColumn.AllowEdit = False
        colDepositCollectionDate.OptionsColumn.ReadOnly = True
        '
        'colIsDepositVoid
        '
        colIsDepositVoid.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsDepositVoid.AppearanceCell.Options.UseFont = True
        colIsDepositVoid.AppearanceCell.Options.UseTextOptions = True
        colIsDepositVoid.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsDepositVoid.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsDepositVoid.AppearanceHeader.Options.UseFont = True
        colIsDepositVoid.FieldName = "IsDepositVoid"
        colIsDepositVoid.Name = "colIsDepositVoid"
        colIsDepositVoid.OptionsColumn.AllowEdit = False
        colIsDepositVoid.OptionsColumn.ReadOnly = True
        '
        'colDepositRemark
        '
        colDepositRemark.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositRemark.AppearanceCell.Options.UseFont = True
        colDepositRemark.AppearanceCell.Options.UseTextOptions = True
        colDepositRemark.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDepositRemark.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDepositRemark.AppearanceHeader.Options.UseFont = True
        colDepositRemark.FieldName = "DepositRemark"
        colDepositRemark.Name = "colDepositRemark"
        colDepositRemark.OptionsColumn.AllowEdit = False
        colDepositRemark.OptionsColumn.ReadOnly = True
        '
        'colIsDepositRefund
        '
        colIsDepositRefund.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsDepositRefund.AppearanceCell.Options.UseFont = True
        colIsDepositRefund.AppearanceCell.Options.UseTextOptions = True
        colIsDepositRefund.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsDepositRefund.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsDepositRefund.AppearanceHeader.Options.UseFont = True
        colIsDepositRefund.FieldName = "IsDepositRefund"
        colIsDepositRefund.Name = "colIsDepositRefund"
        colIsDepositRefund.OptionsColumn.AllowEdit = False
        colIsDepositRefund.OptionsColumn.ReadOnly = True
        '
        'colInCardNo
        '
        colInCardNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardNo.AppearanceCell.Options.UseFont = True
        colInCardNo.AppearanceCell.Options.UseTextOptions = True
        colInCardNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardNo.AppearanceHeader.Options.UseFont = True
        colInCardNo.FieldName = "InCardNo"
        colInCardNo.Name = "colInCardNo"
        colInCardNo.OptionsColumn.AllowEdit = False
        colInCardNo.OptionsColumn.ReadOnly = True
        '
        'colInCardName
        '
        colInCardName.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardName.AppearanceCell.Options.UseFont = True
        colInCardName.AppearanceCell.Options.UseTextOptions = True
        colInCardName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardName.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardName.AppearanceHeader.Options.UseFont = True
        colInCardName.FieldName = "InCardName"
        colInCardName.Name = "colInCardName"
        colInCardName.OptionsColumn.AllowEdit = False
        colInCardName.OptionsColumn.ReadOnly = True
        '
        'colInCardOpenPointBalance
        '
        colInCardOpenPointBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardOpenPointBalance.AppearanceCell.Options.UseFont = True
        colInCardOpenPointBalance.AppearanceCell.Options.UseTextOptions = True
        colInCardOpenPointBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardOpenPointBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardOpenPointBalance.AppearanceHeader.Options.UseFont = True
        colInCardOpenPointBalance.FieldName = "InCardOpenPointBalance"
        colInCardOpenPointBalance.Name = "colInCardOpenPointBalance"
        colInCardOpenPointBalance.OptionsColumn.AllowEdit = False
        colInCardOpenPointBalance.OptionsColumn.ReadOnly = True
        '
        'colInCardPointCollect
        '
        colInCardPointCollect.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardPointCollect.AppearanceCell.Options.UseFont = True
        colInCardPointCollect.AppearanceCell.Options.UseTextOptions = True
        colInCardPointCollect.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardPointCollect.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardPointCollect.AppearanceHeader.Options.UseFont = True
        colInCardPointCollect.FieldName = "InCardPointCollect"
        colInCardPointCollect.Name = "colInCardPointCollect"
        colInCardPointCollect.OptionsColumn.AllowEdit = False
        colInCardPointCollect.OptionsColumn.ReadOnly = True
        '
        'colInCardPointBalance
        '
        colInCardPointBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardPointBalance.AppearanceCell.Options.UseFont = True
        colInCardPointBalance.AppearanceCell.Options.UseTextOptions = True
        colInCardPointBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardPointBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardPointBalance.AppearanceHeader.Options.UseFont = True
        colInCardPointBalance.FieldName = "InCardPointBalance"
        colInCardPointBalance.Name = "colInCardPointBalance"
        colInCardPointBalance.OptionsColumn.AllowEdit = False
        colInCardPointBalance.OptionsColumn.ReadOnly = True
        '
        'colInCardAmountAvailable
        '
        colInCardAmountAvailable.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardAmountAvailable.AppearanceCell.Options.UseFont = True
        colInCardAmountAvailable.AppearanceCell.Options.UseTextOptions = True
        colInCardAmountAvailable.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardAmountAvailable.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardAmountAvailable.AppearanceHeader.Options.UseFont = True
        colInCardAmountAvailable.FieldName = "InCardAmountAvailable"
        colInCardAmountAvailable.Name = "colInCardAmountAvailable"
        colInCardAmountAvailable.OptionsColumn.AllowEdit = False
        colInCardAmountAvailable.OptionsColumn.ReadOnly = True
        '
        'colInCardSaleApprovalNo
        '
        colInCardSaleApprovalNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardSaleApprovalNo.AppearanceCell.Options.UseFont = True
        colInCardSaleApprovalNo.AppearanceCell.Options.UseTextOptions = True
        colInCardSaleApprovalNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardSaleApprovalNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardSaleApprovalNo.AppearanceHeader.Options.UseFont = True
        colInCardSaleApprovalNo.FieldName = "InCardSaleApprovalNo"
        colInCardSaleApprovalNo.Name = "colInCardSaleApprovalNo"
        colInCardSaleApprovalNo.OptionsColumn.AllowEdit = False
        colInCardSaleApprovalNo.OptionsColumn.ReadOnly = True
        '
        'colInCardRedeemApprovalNo
        '
        colInCardRedeemApprovalNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardRedeemApprovalNo.AppearanceCell.Options.UseFont = True
        colInCardRedeemApprovalNo.AppearanceCell.Options.UseTextOptions = True
        colInCardRedeemApprovalNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardRedeemApprovalNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardRedeemApprovalNo.AppearanceHeader.Options.UseFont = True
        colInCardRedeemApprovalNo.FieldName = "InCardRedeemApprovalNo"
        colInCardRedeemApprovalNo.Name = "colInCardRedeemApprovalNo"
        colInCardRedeemApprovalNo.OptionsColumn.AllowEdit = False
        colInCardRedeemApprovalNo.OptionsColumn.ReadOnly = True
        '
        'colInCardRedeemAmount
        '
        colInCardRedeemAmount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardRedeemAmount.AppearanceCell.Options.UseFont = True
        colInCardRedeemAmount.AppearanceCell.Options.UseTextOptions = True
        colInCardRedeemAmount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardRedeemAmount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardRedeemAmount.AppearanceHeader.Options.UseFont = True
        colInCardRedeemAmount.FieldName = "InCardRedeemAmount"
        colInCardRedeemAmount.Name = "colInCardRedeemAmount"
        colInCardRedeemAmount.OptionsColumn.AllowEdit = False
        colInCardRedeemAmount.OptionsColumn.ReadOnly = True
        '
        'colInCardPointRedeem
        '
        colInCardPointRedeem.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardPointRedeem.AppearanceCell.Options.UseFont = True
        colInCardPointRedeem.AppearanceCell.Options.UseTextOptions = True
        colInCardPointRedeem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardPointRedeem.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardPointRedeem.AppearanceHeader.Options.UseFont = True
        colInCardPointRedeem.FieldName = "InCardPointRedeem"
        colInCardPointRedeem.Name = "colInCardPointRedeem"
        colInCardPointRedeem.OptionsColumn.AllowEdit = False
        colInCardPointRedeem.OptionsColumn.ReadOnly = True
        '
        'colIsGSTReg
        '
        colIsGSTReg.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsGSTReg.AppearanceCell.Options.UseFont = True
        colIsGSTReg.AppearanceCell.Options.UseTextOptions = True
        colIsGSTReg.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsGSTReg.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsGSTReg.AppearanceHeader.Options.UseFont = True
        colIsGSTReg.FieldName = "IsGSTReg"
        colIsGSTReg.Name = "colIsGSTReg"
        colIsGSTReg.OptionsColumn.AllowEdit = False
        colIsGSTReg.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmt
        '
        colfGSTAmt.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGSTAmt.AppearanceCell.Options.UseFont = True
        colfGSTAmt.AppearanceCell.Options.UseTextOptions = True
        colfGSTAmt.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colfGSTAmt.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGSTAmt.AppearanceHeader.Options.UseFont = True
        colfGSTAmt.FieldName = "fGSTAmt"
        colfGSTAmt.Name = "colfGSTAmt"
        colfGSTAmt.OptionsColumn.AllowEdit = False
        colfGSTAmt.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmtExc
        '
        colfGSTAmtExc.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGSTAmtExc.AppearanceCell.Options.UseFont = True
        colfGSTAmtExc.AppearanceCell.Options.UseTextOptions = True
        colfGSTAmtExc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colfGSTAmtExc.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGSTAmtExc.AppearanceHeader.Options.UseFont = True
        colfGSTAmtExc.FieldName = "fGSTAmtExc"
        colfGSTAmtExc.Name = "colfGSTAmtExc"
        colfGSTAmtExc.OptionsColumn.AllowEdit = False
        colfGSTAmtExc.OptionsColumn.ReadOnly = True
        '
        'colTax1fGSTAmt
        '
        colTax1fGSTAmt.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1fGSTAmt.AppearanceCell.Options.UseFont = True
        colTax1fGSTAmt.AppearanceCell.Options.UseTextOptions = True
        colTax1fGSTAmt.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTax1fGSTAmt.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1fGSTAmt.AppearanceHeader.Options.UseFont = True
        colTax1fGSTAmt.FieldName = "Tax1fGSTAmt"
        colTax1fGSTAmt.Name = "colTax1fGSTAmt"
        colTax1fGSTAmt.OptionsColumn.AllowEdit = False
        colTax1fGSTAmt.OptionsColumn.ReadOnly = True
        '
        'colTax1WGST
        '
        colTax1WGST.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1WGST.AppearanceCell.Options.UseFont = True
        colTax1WGST.AppearanceCell.Options.UseTextOptions = True
        colTax1WGST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTax1WGST.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1WGST.AppearanceHeader.Options.UseFont = True
        colTax1WGST.FieldName = "Tax1WGST"
        colTax1WGST.Name = "colTax1WGST"
        colTax1WGST.OptionsColumn.AllowEdit = False
        colTax1WGST.OptionsColumn.ReadOnly = True
        '
        'colTax1WOGST
        '
        colTax1WOGST.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1WOGST.AppearanceCell.Options.UseFont = True
        colTax1WOGST.AppearanceCell.Options.UseTextOptions = True
        colTax1WOGST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTax1WOGST.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1WOGST.AppearanceHeader.Options.UseFont = True
        colTax1WOGST.FieldName = "Tax1WOGST"
        colTax1WOGST.Name = "colTax1WOGST"
        colTax1WOGST.OptionsColumn.AllowEdit = False
        colTax1WOGST.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmtDep
        '
        colfGSTAmtDep.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGSTAmtDep.AppearanceCell.Options.UseFont = True
        colfGSTAmtDep.AppearanceCell.Options.UseTextOptions = True
        colfGSTAmtDep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colfGSTAmtDep.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGSTAmtDep.AppearanceHeader.Options.UseFont = True
        colfGSTAmtDep.FieldName = "fGSTAmtDep"
        colfGSTAmtDep.Name = "colfGSTAmtDep"
        colfGSTAmtDep.OptionsColumn.AllowEdit = False
        colfGSTAmtDep.OptionsColumn.ReadOnly = True
        '
        'colIsTax1CompoundTax
        '
        colIsTax1CompoundTax.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsTax1CompoundTax.AppearanceCell.Options.UseFont = True
        colIsTax1CompoundTax.AppearanceCell.Options.UseTextOptions = True
        colIsTax1CompoundTax.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsTax1CompoundTax.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsTax1CompoundTax.AppearanceHeader.Options.UseFont = True
        colIsTax1CompoundTax.FieldName = "IsTax1CompoundTax"
        colIsTax1CompoundTax.Name = "colIsTax1CompoundTax"
        colIsTax1CompoundTax.OptionsColumn.AllowEdit = False
        colIsTax1CompoundTax.OptionsColumn.ReadOnly = True
        '
        'colTax1AcGstTaxCode
        '
        colTax1AcGstTaxCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1AcGstTaxCode.AppearanceCell.Options.UseFont = True
        colTax1AcGstTaxCode.AppearanceCell.Options.UseTextOptions = True
        colTax1AcGstTaxCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colTax1AcGstTaxCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colTax1AcGstTaxCode.AppearanceHeader.Options.UseFont = True
        colTax1AcGstTaxCode.FieldName = "Tax1AcGstTaxCode"
        colTax1AcGstTaxCode.Name = "colTax1AcGstTaxCode"
        colTax1AcGstTaxCode.OptionsColumn.AllowEdit = False
        colTax1AcGstTaxCode.OptionsColumn.ReadOnly = True
        '
        'colfGstRate
        '
        colfGstRate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGstRate.AppearanceCell.Options.UseFont = True
        colfGstRate.AppearanceCell.Options.UseTextOptions = True
        colfGstRate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colfGstRate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colfGstRate.AppearanceHeader.Options.UseFont = True
        colfGstRate.FieldName = "fGstRate"
        colfGstRate.Name = "colfGstRate"
        colfGstRate.OptionsColumn.AllowEdit = False
        colfGstRate.OptionsColumn.ReadOnly = True
        '
        'colIsGSTFullTaxInv
        '
        colIsGSTFullTaxInv.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsGSTFullTaxInv.AppearanceCell.Options.UseFont = True
        colIsGSTFullTaxInv.AppearanceCell.Options.UseTextOptions = True
        colIsGSTFullTaxInv.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colIsGSTFullTaxInv.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colIsGSTFullTaxInv.AppearanceHeader.Options.UseFont = True
        colIsGSTFullTaxInv.FieldName = "IsGSTFullTaxInv"
        colIsGSTFullTaxInv.Name = "colIsGSTFullTaxInv"
        colIsGSTFullTaxInv.OptionsColumn.AllowEdit = False
        colIsGSTFullTaxInv.OptionsColumn.ReadOnly = True
        '
        'colInCardOpenCreditBalance
        '
        colInCardOpenCreditBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardOpenCreditBalance.AppearanceCell.Options.UseFont = True
        colInCardOpenCreditBalance.AppearanceCell.Options.UseTextOptions = True
        colInCardOpenCreditBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colInCardOpenCreditBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colInCardOpenCreditBalance.AppearanceHeader.Options.UseFont = True
        colInCardOpenCreditBalance.FieldName = "InCardOpenCreditBalance"
        colInCardOpenCreditBalance.Name = "colInCardOpenCreditBalance"
        colInCardOpenCreditBalance.OptionsColumn.AllowEdit = False
        colInCardOpenCreditBalance.OptionsColumn.ReadOnly = True
        '
        'colCustomerName
        '
        colCustomerName.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colCustomerName.AppearanceCell.Options.UseFont = True
        colCustomerName.AppearanceCell.Options.UseTextOptions = True
        colCustomerName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colCustomerName.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colCustomerName.AppearanceHeader.Options.UseFont = True
        colCustomerName.FieldName = "CustomerName"
        colCustomerName.Name = "colCustomerName"
        colCustomerName.OptionsColumn.AllowEdit = False
        colCustomerName.OptionsColumn.ReadOnly = True
        colCustomerName.Visible = True
        colCustomerName.VisibleIndex = 5
        colCustomerName.Width = 314
        '
        'colOrderStatus
        '
        colOrderStatus.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colOrderStatus.AppearanceCell.Options.UseFont = True
        colOrderStatus.AppearanceCell.Options.UseTextOptions = True
        colOrderStatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colOrderStatus.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colOrderStatus.AppearanceHeader.Options.UseFont = True
        colOrderStatus.Caption = "Order Status"
        colOrderStatus.FieldName = "OrderStatus"
        colOrderStatus.Name = "colOrderStatus"
        colOrderStatus.OptionsColumn.AllowEdit = False
        colOrderStatus.OptionsColumn.ReadOnly = True
        colOrderStatus.Width = 198
        '
        'colSolvaDexOrderID
        '
        colSolvaDexOrderID.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colSolvaDexOrderID.AppearanceCell.Options.UseFont = True
        colSolvaDexOrderID.AppearanceCell.Options.UseTextOptions = True
        colSolvaDexOrderID.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colSolvaDexOrderID.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colSolvaDexOrderID.AppearanceHeader.Options.UseFont = True
        colSolvaDexOrderID.Caption = "Order ID"
        colSolvaDexOrderID.FieldName = "SolvaDexOrderID"
        colSolvaDexOrderID.Name = "colSolvaDexOrderID"
        colSolvaDexOrderID.Visible = True
        colSolvaDexOrderID.VisibleIndex = 1
        colSolvaDexOrderID.Width = 176
        '
        'colSolvaDexPaymentStatus
        '
        colSolvaDexPaymentStatus.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colSolvaDexPaymentStatus.AppearanceCell.Options.UseFont = True
        colSolvaDexPaymentStatus.AppearanceCell.Options.UseTextOptions = True
        colSolvaDexPaymentStatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colSolvaDexPaymentStatus.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colSolvaDexPaymentStatus.AppearanceHeader.Options.UseFont = True
        colSolvaDexPaymentStatus.Caption = "Payment Status"
        colSolvaDexPaymentStatus.FieldName = "SolvaDexPaymentStatus"
        colSolvaDexPaymentStatus.Name = "colSolvaDexPaymentStatus"
        '
        'colPaymentMethod
        '
        colPaymentMethod.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPaymentMethod.AppearanceCell.Options.UseFont = True
        colPaymentMethod.AppearanceCell.Options.UseTextOptions = True
        colPaymentMethod.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colPaymentMethod.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPaymentMethod.AppearanceHeader.Options.UseFont = True
        colPaymentMethod.FieldName = "PaymentMethod"
        colPaymentMethod.Name = "colPaymentMethod"
        '
        'colDeliveryType
        '
        colDeliveryType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDeliveryType.AppearanceCell.Options.UseFont = True
        colDeliveryType.AppearanceCell.Options.UseTextOptions = True
        colDeliveryType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDeliveryType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDeliveryType.AppearanceHeader.Options.UseFont = True
        colDeliveryType.FieldName = "DeliveryType"
        colDeliveryType.Name = "colDeliveryType"
        '
        'colDriverType
        '
        colDriverType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDriverType.AppearanceCell.Options.UseFont = True
        colDriverType.AppearanceCell.Options.UseTextOptions = True
        colDriverType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDriverType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDriverType.AppearanceHeader.Options.UseFont = True
        colDriverType.FieldName = "DriverType"
        colDriverType.Name = "colDriverType"
        colDriverType.Visible = True
        colDriverType.VisibleIndex = 8
        colDriverType.Width = 136
        '
        'colDeliveryOrderNo
        '
        colDeliveryOrderNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDeliveryOrderNo.AppearanceCell.Options.UseFont = True
        colDeliveryOrderNo.AppearanceCell.Options.UseTextOptions = True
        colDeliveryOrderNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colDeliveryOrderNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colDeliveryOrderNo.AppearanceHeader.Options.UseFont = True
        colDeliveryOrderNo.Caption = "Delivery No"
        colDeliveryOrderNo.FieldName = "DeliveryOrderNo"
        colDeliveryOrderNo.Name = "colDeliveryOrderNo"
        colDeliveryOrderNo.Visible = True
        colDeliveryOrderNo.VisibleIndex = 7
        colDeliveryOrderNo.Width = 121
        '
        'colVerificationCode
        '
        colVerificationCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colVerificationCode.AppearanceCell.Options.UseFont = True
        colVerificationCode.AppearanceCell.Options.UseTextOptions = True
        colVerificationCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colVerificationCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colVerificationCode.AppearanceHeader.Options.UseFont = True
        colVerificationCode.FieldName = "VerificationCode"
        colVerificationCode.Name = "colVerificationCode"
        colVerificationCode.OptionsColumn.AllowShowHide = False
        '
        'colPreferredSlot
        '
        colPreferredSlot.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPreferredSlot.AppearanceCell.Options.UseFont = True
        colPreferredSlot.AppearanceCell.Options.UseTextOptions = True
        colPreferredSlot.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colPreferredSlot.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colPreferredSlot.AppearanceHeader.Options.UseFont = True
        colPreferredSlot.FieldName = "PreferredSlot"
        colPreferredSlot.Name = "colPreferredSlot"
        colPreferredSlot.Visible = True
        colPreferredSlot.VisibleIndex = 6
        colPreferredSlot.Width = 138
        '
        'colNextDayDelivery
        '
        colNextDayDelivery.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colNextDayDelivery.AppearanceCell.Options.UseFont = True
        colNextDayDelivery.AppearanceCell.Options.UseTextOptions = True
        colNextDayDelivery.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colNextDayDelivery.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colNextDayDelivery.AppearanceHeader.Options.UseFont = True
        colNextDayDelivery.FieldName = "NextDayDelivery"
        colNextDayDelivery.Name = "colNextDayDelivery"
        '
        'colMemberCardNumber
        '
        colMemberCardNumber.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colMemberCardNumber.AppearanceCell.Options.UseFont = True
        colMemberCardNumber.AppearanceCell.Options.UseTextOptions = True
        colMemberCardNumber.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colMemberCardNumber.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colMemberCardNumber.AppearanceHeader.Options.UseFont = True
        colMemberCardNumber.FieldName = "MemberCardNumber"
        colMemberCardNumber.Name = "colMemberCardNumber"
        '
        'colShippingAddress1
        '
        colShippingAddress1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colShippingAddress1.AppearanceCell.Options.UseFont = True
        colShippingAddress1.AppearanceCell.Options.UseTextOptions = True
        colShippingAddress1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colShippingAddress1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colShippingAddress1.AppearanceHeader.Options.UseFont = True
        colShippingAddress1.FieldName = "ShippingAddress1"
        colShippingAddress1.Name = "colShippingAddress1"
        '
        'colShippingAddress2
        '
        colShippingAddress2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colShippingAddress2.AppearanceCell.Options.UseFont = True
        colShippingAddress2.AppearanceCell.Options.UseTextOptions = True
        colShippingAddress2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        colShippingAddress2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        colShippingAddress2.AppearanceHeader.Options.UseFont = True
    End Sub

End Class
