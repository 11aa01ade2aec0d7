Partial Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.colIsHold.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsHold.AppearanceCell.Options.UseFont = True
        Me.colIsHold.AppearanceCell.Options.UseTextOptions = True
        Me.colIsHold.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsHold.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsHold.AppearanceHeader.Options.UseFont = True
        Me.colIsHold.FieldName = "IsHold"
        Me.colIsHold.Name = "colIsHold"
        Me.colIsHold.OptionsColumn.AllowEdit = False
        Me.colIsHold.OptionsColumn.ReadOnly = True
        '
        'colCentBalance
        '
        Me.colCentBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCentBalance.AppearanceCell.Options.UseFont = True
        Me.colCentBalance.AppearanceCell.Options.UseTextOptions = True
        Me.colCentBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCentBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCentBalance.AppearanceHeader.Options.UseFont = True
        Me.colCentBalance.FieldName = "CentBalance"
        Me.colCentBalance.Name = "colCentBalance"
        Me.colCentBalance.OptionsColumn.AllowEdit = False
        Me.colCentBalance.OptionsColumn.ReadOnly = True
        '
        'colIsPrinted
        '
        Me.colIsPrinted.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPrinted.AppearanceCell.Options.UseFont = True
        Me.colIsPrinted.AppearanceCell.Options.UseTextOptions = True
        Me.colIsPrinted.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsPrinted.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPrinted.AppearanceHeader.Options.UseFont = True
        Me.colIsPrinted.FieldName = "IsPrinted"
        Me.colIsPrinted.Name = "colIsPrinted"
        Me.colIsPrinted.OptionsColumn.AllowEdit = False
        Me.colIsPrinted.OptionsColumn.ReadOnly = True
        '
        'colTableOriginal
        '
        Me.colTableOriginal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableOriginal.AppearanceCell.Options.UseFont = True
        Me.colTableOriginal.AppearanceCell.Options.UseTextOptions = True
        Me.colTableOriginal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTableOriginal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableOriginal.AppearanceHeader.Options.UseFont = True
        Me.colTableOriginal.FieldName = "TableOriginal"
        Me.colTableOriginal.Name = "colTableOriginal"
        Me.colTableOriginal.OptionsColumn.AllowEdit = False
        Me.colTableOriginal.OptionsColumn.ReadOnly = True
        '
        'colPrintCount
        '
        Me.colPrintCount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrintCount.AppearanceCell.Options.UseFont = True
        Me.colPrintCount.AppearanceCell.Options.UseTextOptions = True
        Me.colPrintCount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPrintCount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrintCount.AppearanceHeader.Options.UseFont = True
        Me.colPrintCount.FieldName = "PrintCount"
        Me.colPrintCount.Name = "colPrintCount"
        Me.colPrintCount.OptionsColumn.AllowEdit = False
        Me.colPrintCount.OptionsColumn.ReadOnly = True
        '
        'colHoldPrintCount
        '
        Me.colHoldPrintCount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colHoldPrintCount.AppearanceCell.Options.UseFont = True
        Me.colHoldPrintCount.AppearanceCell.Options.UseTextOptions = True
        Me.colHoldPrintCount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colHoldPrintCount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colHoldPrintCount.AppearanceHeader.Options.UseFont = True
        Me.colHoldPrintCount.FieldName = "HoldPrintCount"
        Me.colHoldPrintCount.Name = "colHoldPrintCount"
        Me.colHoldPrintCount.OptionsColumn.AllowEdit = False
        Me.colHoldPrintCount.OptionsColumn.ReadOnly = True
        '
        'colEntertainment
        '
        Me.colEntertainment.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEntertainment.AppearanceCell.Options.UseFont = True
        Me.colEntertainment.AppearanceCell.Options.UseTextOptions = True
        Me.colEntertainment.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colEntertainment.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEntertainment.AppearanceHeader.Options.UseFont = True
        Me.colEntertainment.FieldName = "Entertainment"
        Me.colEntertainment.Name = "colEntertainment"
        Me.colEntertainment.OptionsColumn.AllowEdit = False
        Me.colEntertainment.OptionsColumn.ReadOnly = True
        '
        'colRefHoldSales
        '
        Me.colRefHoldSales.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefHoldSales.AppearanceCell.Options.UseFont = True
        Me.colRefHoldSales.AppearanceCell.Options.UseTextOptions = True
        Me.colRefHoldSales.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRefHoldSales.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefHoldSales.AppearanceHeader.Options.UseFont = True
        Me.colRefHoldSales.FieldName = "RefHoldSales"
        Me.colRefHoldSales.Name = "colRefHoldSales"
        Me.colRefHoldSales.OptionsColumn.AllowEdit = False
        Me.colRefHoldSales.OptionsColumn.ReadOnly = True
        '
        'colRefundReceiptNo
        '
        Me.colRefundReceiptNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefundReceiptNo.AppearanceCell.Options.UseFont = True
        Me.colRefundReceiptNo.AppearanceCell.Options.UseTextOptions = True
        Me.colRefundReceiptNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRefundReceiptNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefundReceiptNo.AppearanceHeader.Options.UseFont = True
        Me.colRefundReceiptNo.FieldName = "RefundReceiptNo"
        Me.colRefundReceiptNo.Name = "colRefundReceiptNo"
        Me.colRefundReceiptNo.OptionsColumn.AllowEdit = False
        Me.colRefundReceiptNo.OptionsColumn.ReadOnly = True
        '
        'colTableSection
        '
        Me.colTableSection.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableSection.AppearanceCell.Options.UseFont = True
        Me.colTableSection.AppearanceCell.Options.UseTextOptions = True
        Me.colTableSection.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTableSection.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableSection.AppearanceHeader.Options.UseFont = True
        Me.colTableSection.FieldName = "TableSection"
        Me.colTableSection.Name = "colTableSection"
        Me.colTableSection.OptionsColumn.AllowEdit = False
        Me.colTableSection.OptionsColumn.ReadOnly = True
        '
        'coldeposit
        '
        Me.coldeposit.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.coldeposit.AppearanceCell.Options.UseFont = True
        Me.coldeposit.AppearanceCell.Options.UseTextOptions = True
        Me.coldeposit.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldeposit.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.coldeposit.AppearanceHeader.Options.UseFont = True
        Me.coldeposit.FieldName = "deposit"
        Me.coldeposit.Name = "coldeposit"
        Me.coldeposit.OptionsColumn.AllowEdit = False
        Me.coldeposit.OptionsColumn.ReadOnly = True
        '
        'colTerminalHold
        '
        Me.colTerminalHold.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTerminalHold.AppearanceCell.Options.UseFont = True
        Me.colTerminalHold.AppearanceCell.Options.UseTextOptions = True
        Me.colTerminalHold.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTerminalHold.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTerminalHold.AppearanceHeader.Options.UseFont = True
        Me.colTerminalHold.FieldName = "TerminalHold"
        Me.colTerminalHold.Name = "colTerminalHold"
        Me.colTerminalHold.OptionsColumn.AllowEdit = False
        Me.colTerminalHold.OptionsColumn.ReadOnly = True
        '
        'colOrderSeq
        '
        Me.colOrderSeq.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderSeq.AppearanceCell.Options.UseFont = True
        Me.colOrderSeq.AppearanceCell.Options.UseTextOptions = True
        Me.colOrderSeq.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colOrderSeq.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderSeq.AppearanceHeader.Options.UseFont = True
        Me.colOrderSeq.FieldName = "OrderSeq"
        Me.colOrderSeq.Name = "colOrderSeq"
        Me.colOrderSeq.OptionsColumn.AllowEdit = False
        Me.colOrderSeq.OptionsColumn.ReadOnly = True
        '
        'colIsExportCSV
        '
        Me.colIsExportCSV.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsExportCSV.AppearanceCell.Options.UseFont = True
        Me.colIsExportCSV.AppearanceCell.Options.UseTextOptions = True
        Me.colIsExportCSV.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsExportCSV.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsExportCSV.AppearanceHeader.Options.UseFont = True
        Me.colIsExportCSV.FieldName = "IsExportCSV"
        Me.colIsExportCSV.Name = "colIsExportCSV"
        Me.colIsExportCSV.OptionsColumn.AllowEdit = False
        Me.colIsExportCSV.OptionsColumn.ReadOnly = True
        '
        'colDepositCash
        '
        Me.colDepositCash.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositCash.AppearanceCell.Options.UseFont = True
        Me.colDepositCash.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositCash.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDepositCash.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositCash.AppearanceHeader.Options.UseFont = True
        Me.colDepositCash.FieldName = "DepositCash"
        Me.colDepositCash.Name = "colDepositCash"
        Me.colDepositCash.OptionsColumn.AllowEdit = False
        Me.colDepositCash.OptionsColumn.ReadOnly = True
        '
        'colDepositCard
        '
        Me.colDepositCard.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositCard.AppearanceCell.Options.UseFont = True
        Me.colDepositCard.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositCard.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDepositCard.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositCard.AppearanceHeader.Options.UseFont = True
        Me.colDepositCard.FieldName = "DepositCard"
        Me.colDepositCard.Name = "colDepositCard"
        Me.colDepositCard.OptionsColumn.AllowEdit = False
        Me.colDepositCard.OptionsColumn.ReadOnly = True
        '
        'colDepositOther
        '
        Me.colDepositOther.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositOther.AppearanceCell.Options.UseFont = True
        Me.colDepositOther.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositOther.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDepositOther.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositOther.AppearanceHeader.Options.UseFont = True
        Me.colDepositOther.FieldName = "DepositOther"
        Me.colDepositOther.Name = "colDepositOther"
        Me.colDepositOther.OptionsColumn.AllowEdit = False
        Me.colDepositOther.OptionsColumn.ReadOnly = True
        '
        'colDepositNo
        '
        Me.colDepositNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositNo.AppearanceCell.Options.UseFont = True
        Me.colDepositNo.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDepositNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositNo.AppearanceHeader.Options.UseFont = True
        Me.colDepositNo.FieldName = "DepositNo"
        Me.colDepositNo.Name = "colDepositNo"
        Me.colDepositNo.OptionsColumn.AllowEdit = False
        Me.colDepositNo.OptionsColumn.ReadOnly = True
        '
        'colReSync
        '
        Me.colReSync.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReSync.AppearanceCell.Options.UseFont = True
        Me.colReSync.AppearanceCell.Options.UseTextOptions = True
        Me.colReSync.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colReSync.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReSync.AppearanceHeader.Options.UseFont = True
        Me.colReSync.FieldName = "ReSync"
        Me.colReSync.Name = "colReSync"
        Me.colReSync.OptionsColumn.AllowEdit = False
        Me.colReSync.OptionsColumn.ReadOnly = True
        '
        'colIsPDASync
        '
        Me.colIsPDASync.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPDASync.AppearanceCell.Options.UseFont = True
        Me.colIsPDASync.AppearanceCell.Options.UseTextOptions = True
        Me.colIsPDASync.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsPDASync.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPDASync.AppearanceHeader.Options.UseFont = True
        Me.colIsPDASync.FieldName = "IsPDASync"
        Me.colIsPDASync.Name = "colIsPDASync"
        Me.colIsPDASync.OptionsColumn.AllowEdit = False
        Me.colIsPDASync.OptionsColumn.ReadOnly = True
        '
        'colAcDiscountCode
        '
        Me.colAcDiscountCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcDiscountCode.AppearanceCell.Options.UseFont = True
        Me.colAcDiscountCode.AppearanceCell.Options.UseTextOptions = True
        Me.colAcDiscountCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAcDiscountCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcDiscountCode.AppearanceHeader.Options.UseFont = True
        Me.colAcDiscountCode.FieldName = "AcDiscountCode"
        Me.colAcDiscountCode.Name = "colAcDiscountCode"
        Me.colAcDiscountCode.OptionsColumn.AllowEdit = False
        Me.colAcDiscountCode.OptionsColumn.ReadOnly = True
        '
        'colReason
        '
        Me.colReason.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReason.AppearanceCell.Options.UseFont = True
        Me.colReason.AppearanceCell.Options.UseTextOptions = True
        Me.colReason.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colReason.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReason.AppearanceHeader.Options.UseFont = True
        Me.colReason.FieldName = "Reason"
        Me.colReason.Name = "colReason"
        Me.colReason.OptionsColumn.AllowEdit = False
        Me.colReason.OptionsColumn.ReadOnly = True
        '
        'colFBTotal
        '
        Me.colFBTotal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFBTotal.AppearanceCell.Options.UseFont = True
        Me.colFBTotal.AppearanceCell.Options.UseTextOptions = True
        Me.colFBTotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFBTotal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFBTotal.AppearanceHeader.Options.UseFont = True
        Me.colFBTotal.FieldName = "FBTotal"
        Me.colFBTotal.Name = "colFBTotal"
        Me.colFBTotal.OptionsColumn.AllowEdit = False
        Me.colFBTotal.OptionsColumn.ReadOnly = True
        '
        'colKTotal
        '
        Me.colKTotal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colKTotal.AppearanceCell.Options.UseFont = True
        Me.colKTotal.AppearanceCell.Options.UseTextOptions = True
        Me.colKTotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colKTotal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colKTotal.AppearanceHeader.Options.UseFont = True
        Me.colKTotal.FieldName = "KTotal"
        Me.colKTotal.Name = "colKTotal"
        Me.colKTotal.OptionsColumn.AllowEdit = False
        Me.colKTotal.OptionsColumn.ReadOnly = True
        '
        'colIsDepositTransaction
        '
        Me.colIsDepositTransaction.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDepositTransaction.AppearanceCell.Options.UseFont = True
        Me.colIsDepositTransaction.AppearanceCell.Options.UseTextOptions = True
        Me.colIsDepositTransaction.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsDepositTransaction.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDepositTransaction.AppearanceHeader.Options.UseFont = True
        Me.colIsDepositTransaction.FieldName = "IsDepositTransaction"
        Me.colIsDepositTransaction.Name = "colIsDepositTransaction"
        Me.colIsDepositTransaction.OptionsColumn.AllowEdit = False
        Me.colIsDepositTransaction.OptionsColumn.ReadOnly = True
        '
        'colDepositCollectionDate
        '
        Me.colDepositCollectionDate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositCollectionDate.AppearanceCell.Options.UseFont = True
        Me.colDepositCollectionDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositCollectionDate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDepositCollectionDate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositCollectionDate.AppearanceHeader.Options.UseFont = True
        Me.colDepositCollectionDate.FieldName = "DepositCollectionDate"
        Me.colDepositCollectionDate.Name = "colDepositCollectionDate"
        Me.colDepositCollectionDate.OptionsColumn.AllowEdit = False
        Me.colDepositCollectionDate.OptionsColumn.ReadOnly = True
        '
        'colIsDepositVoid
        '
        Me.colIsDepositVoid.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDepositVoid.AppearanceCell.Options.UseFont = True
        Me.colIsDepositVoid.AppearanceCell.Options.UseTextOptions = True
        Me.colIsDepositVoid.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsDepositVoid.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDepositVoid.AppearanceHeader.Options.UseFont = True
        Me.colIsDepositVoid.FieldName = "IsDepositVoid"
        Me.colIsDepositVoid.Name = "colIsDepositVoid"
        Me.colIsDepositVoid.OptionsColumn.AllowEdit = False
        Me.colIsDepositVoid.OptionsColumn.ReadOnly = True
        '
        'colDepositRemark
        '
        Me.colDepositRemark.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositRemark.AppearanceCell.Options.UseFont = True
        Me.colDepositRemark.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositRemark.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDepositRemark.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDepositRemark.AppearanceHeader.Options.UseFont = True
        Me.colDepositRemark.FieldName = "DepositRemark"
        Me.colDepositRemark.Name = "colDepositRemark"
        Me.colDepositRemark.OptionsColumn.AllowEdit = False
        Me.colDepositRemark.OptionsColumn.ReadOnly = True
        '
        'colIsDepositRefund
        '
        Me.colIsDepositRefund.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDepositRefund.AppearanceCell.Options.UseFont = True
        Me.colIsDepositRefund.AppearanceCell.Options.UseTextOptions = True
        Me.colIsDepositRefund.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIsDepositRefund.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDepositRefund.AppearanceHeader.Options.UseFont = True
        Me.colIsDepositRefund.FieldName = "IsDepositRefund"
        Me.colIsDepositRefund.Name = "colIsDepositRefund"
        Me.colIsDepositRefund.OptionsColumn.AllowEdit = False
        Me.colIsDepositRefund.OptionsColumn.ReadOnly = True
        '
        'colInCardNo
        '
        Me.colInCardNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardNo.AppearanceCell.Options.UseFont = True
        Me.colInCardNo.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardNo.AppearanceHeader.Options.UseFont = True
        Me.colInCardNo.FieldName = "InCardNo"
        Me.colInCardNo.Name = "colInCardNo"
        Me.colInCardNo.OptionsColumn.AllowEdit = False
        Me.colInCardNo.OptionsColumn.ReadOnly = True
        '
        'colInCardName
        '
        Me.colInCardName.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardName.AppearanceCell.Options.UseFont = True
        Me.colInCardName.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardName.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardName.AppearanceHeader.Options.UseFont = True
        Me.colInCardName.FieldName = "InCardName"
        Me.colInCardName.Name = "colInCardName"
        Me.colInCardName.OptionsColumn.AllowEdit = False
        Me.colInCardName.OptionsColumn.ReadOnly = True
        '
        'colInCardOpenPointBalance
        '
        Me.colInCardOpenPointBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardOpenPointBalance.AppearanceCell.Options.UseFont = True
        Me.colInCardOpenPointBalance.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardOpenPointBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardOpenPointBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardOpenPointBalance.AppearanceHeader.Options.UseFont = True
        Me.colInCardOpenPointBalance.FieldName = "InCardOpenPointBalance"
        Me.colInCardOpenPointBalance.Name = "colInCardOpenPointBalance"
        Me.colInCardOpenPointBalance.OptionsColumn.AllowEdit = False
        Me.colInCardOpenPointBalance.OptionsColumn.ReadOnly = True
        '
        'colInCardPointCollect
        '
        Me.colInCardPointCollect.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardPointCollect.AppearanceCell.Options.UseFont = True
        Me.colInCardPointCollect.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardPointCollect.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardPointCollect.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardPointCollect.AppearanceHeader.Options.UseFont = True
        Me.colInCardPointCollect.FieldName = "InCardPointCollect"
        Me.colInCardPointCollect.Name = "colInCardPointCollect"
        Me.colInCardPointCollect.OptionsColumn.AllowEdit = False
        Me.colInCardPointCollect.OptionsColumn.ReadOnly = True
        '
        'colInCardPointBalance
        '
        Me.colInCardPointBalance.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardPointBalance.AppearanceCell.Options.UseFont = True
        Me.colInCardPointBalance.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardPointBalance.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardPointBalance.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardPointBalance.AppearanceHeader.Options.UseFont = True
        Me.colInCardPointBalance.FieldName = "InCardPointBalance"
        Me.colInCardPointBalance.Name = "colInCardPointBalance"
        Me.colInCardPointBalance.OptionsColumn.AllowEdit = False
        Me.colInCardPointBalance.OptionsColumn.ReadOnly = True
        '
        'colInCardAmountAvailable
        '
        Me.colInCardAmountAvailable.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardAmountAvailable.AppearanceCell.Options.UseFont = True
        Me.colInCardAmountAvailable.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardAmountAvailable.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardAmountAvailable.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardAmountAvailable.AppearanceHeader.Options.UseFont = True
        Me.colInCardAmountAvailable.FieldName = "InCardAmountAvailable"
        Me.colInCardAmountAvailable.Name = "colInCardAmountAvailable"
        Me.colInCardAmountAvailable.OptionsColumn.AllowEdit = False
        Me.colInCardAmountAvailable.OptionsColumn.ReadOnly = True
        '
        'colInCardSaleApprovalNo
        '
        Me.colInCardSaleApprovalNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardSaleApprovalNo.AppearanceCell.Options.UseFont = True
        Me.colInCardSaleApprovalNo.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardSaleApprovalNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardSaleApprovalNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardSaleApprovalNo.AppearanceHeader.Options.UseFont = True
        Me.colInCardSaleApprovalNo.FieldName = "InCardSaleApprovalNo"
        Me.colInCardSaleApprovalNo.Name = "colInCardSaleApprovalNo"
        Me.colInCardSaleApprovalNo.OptionsColumn.AllowEdit = False
        Me.colInCardSaleApprovalNo.OptionsColumn.ReadOnly = True
        '
        'colInCardRedeemApprovalNo
        '
        Me.colInCardRedeemApprovalNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardRedeemApprovalNo.AppearanceCell.Options.UseFont = True
        Me.colInCardRedeemApprovalNo.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardRedeemApprovalNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardRedeemApprovalNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardRedeemApprovalNo.AppearanceHeader.Options.UseFont = True
        Me.colInCardRedeemApprovalNo.FieldName = "InCardRedeemApprovalNo"
        Me.colInCardRedeemApprovalNo.Name = "colInCardRedeemApprovalNo"
        Me.colInCardRedeemApprovalNo.OptionsColumn.AllowEdit = False
        Me.colInCardRedeemApprovalNo.OptionsColumn.ReadOnly = True
        '
        'colInCardRedeemAmount
        '
        Me.colInCardRedeemAmount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardRedeemAmount.AppearanceCell.Options.UseFont = True
        Me.colInCardRedeemAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardRedeemAmount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardRedeemAmount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardRedeemAmount.AppearanceHeader.Options.UseFont = True
        Me.colInCardRedeemAmount.FieldName = "InCardRedeemAmount"
        Me.colInCardRedeemAmount.Name = "colInCardRedeemAmount"
        Me.colInCardRedeemAmount.OptionsColumn.AllowEdit = False
        Me.colInCardRedeemAmount.OptionsColumn.ReadOnly = True
        '
        'colInCardPointRedeem
        '
        Me.colInCardPointRedeem.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardPointRedeem.AppearanceCell.Options.UseFont = True
        Me.colInCardPointRedeem.AppearanceCell.Options.UseTextOptions = True
        Me.colInCardPointRedeem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInCardPointRedeem.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colInCardPointRedeem.AppearanceHeader.Options.UseFont = True
        Me.colInCardPointRedeem.FieldName = "InCardPointRedeem"
        Me.colInCardPointRedeem.Name = "colInCardPointRedeem"
        Me.colInCardPointRedeem.OptionsColumn.AllowEdit = False
        Me.colInCardPointRedeem.OptionsColumn.ReadOnly = True
        '
        'colIsGSTReg
        '
        Me.colIsGSTReg.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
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
        Me.colCustomerName.VisibleIndex = 5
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
        Me.colSolvaDexOrderID.VisibleIndex = 1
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
        'colPaymentMethod
        '
        Me.colPaymentMethod.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPaymentMethod.AppearanceCell.Options.UseFont = True
        Me.colPaymentMethod.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentMethod.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPaymentMethod.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPaymentMethod.AppearanceHeader.Options.UseFont = True
        Me.colPaymentMethod.FieldName = "PaymentMethod"
        Me.colPaymentMethod.Name = "colPaymentMethod"
        '
        'colDeliveryType
        '
        Me.colDeliveryType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDeliveryType.AppearanceCell.Options.UseFont = True
        Me.colDeliveryType.AppearanceCell.Options.UseTextOptions = True
        Me.colDeliveryType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDeliveryType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDeliveryType.AppearanceHeader.Options.UseFont = True
        Me.colDeliveryType.FieldName = "DeliveryType"
        Me.colDeliveryType.Name = "colDeliveryType"
        '
        'colDriverType
        '
        Me.colDriverType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDriverType.AppearanceCell.Options.UseFont = True
        Me.colDriverType.AppearanceCell.Options.UseTextOptions = True
        Me.colDriverType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDriverType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDriverType.AppearanceHeader.Options.UseFont = True
        Me.colDriverType.FieldName = "DriverType"
        Me.colDriverType.Name = "colDriverType"
        Me.colDriverType.Visible = True
        Me.colDriverType.VisibleIndex = 8
        Me.colDriverType.Width = 136
        '
        'colDeliveryOrderNo
        '
        Me.colDeliveryOrderNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDeliveryOrderNo.AppearanceCell.Options.UseFont = True
        Me.colDeliveryOrderNo.AppearanceCell.Options.UseTextOptions = True
        Me.colDeliveryOrderNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDeliveryOrderNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDeliveryOrderNo.AppearanceHeader.Options.UseFont = True
        Me.colDeliveryOrderNo.Caption = "Delivery No"
        Me.colDeliveryOrderNo.FieldName = "DeliveryOrderNo"
        Me.colDeliveryOrderNo.Name = "colDeliveryOrderNo"
        Me.colDeliveryOrderNo.Visible = True
        Me.colDeliveryOrderNo.VisibleIndex = 7
        Me.colDeliveryOrderNo.Width = 121
        '
        'colVerificationCode
        '
        Me.colVerificationCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVerificationCode.AppearanceCell.Options.UseFont = True
        Me.colVerificationCode.AppearanceCell.Options.UseTextOptions = True
        Me.colVerificationCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerificationCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVerificationCode.AppearanceHeader.Options.UseFont = True
        Me.colVerificationCode.FieldName = "VerificationCode"
        Me.colVerificationCode.Name = "colVerificationCode"
        Me.colVerificationCode.OptionsColumn.AllowShowHide = False
        '
        'colPreferredSlot
        '
        Me.colPreferredSlot.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPreferredSlot.AppearanceCell.Options.UseFont = True
        Me.colPreferredSlot.AppearanceCell.Options.UseTextOptions = True
        Me.colPreferredSlot.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPreferredSlot.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPreferredSlot.AppearanceHeader.Options.UseFont = True
        Me.colPreferredSlot.FieldName = "PreferredSlot"
        Me.colPreferredSlot.Name = "colPreferredSlot"
        Me.colPreferredSlot.Visible = True
        Me.colPreferredSlot.VisibleIndex = 6
        Me.colPreferredSlot.Width = 138
        '
        'colNextDayDelivery
        '
        Me.colNextDayDelivery.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNextDayDelivery.AppearanceCell.Options.UseFont = True
        Me.colNextDayDelivery.AppearanceCell.Options.UseTextOptions = True
        Me.colNextDayDelivery.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colNextDayDelivery.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNextDayDelivery.AppearanceHeader.Options.UseFont = True
        Me.colNextDayDelivery.FieldName = "NextDayDelivery"
        Me.colNextDayDelivery.Name = "colNextDayDelivery"
        '
        'colMemberCardNumber
        '
        Me.colMemberCardNumber.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMemberCardNumber.AppearanceCell.Options.UseFont = True
        Me.colMemberCardNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colMemberCardNumber.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMemberCardNumber.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMemberCardNumber.AppearanceHeader.Options.UseFont = True
        Me.colMemberCardNumber.FieldName = "MemberCardNumber"
        Me.colMemberCardNumber.Name = "colMemberCardNumber"
        '
        'colShippingAddress1
        '
        Me.colShippingAddress1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShippingAddress1.AppearanceCell.Options.UseFont = True
        Me.colShippingAddress1.AppearanceCell.Options.UseTextOptions = True
        Me.colShippingAddress1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colShippingAddress1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShippingAddress1.AppearanceHeader.Options.UseFont = True
        Me.colShippingAddress1.FieldName = "ShippingAddress1"
        Me.colShippingAddress1.Name = "colShippingAddress1"
        '
        'colShippingAddress2
        '
        Me.colShippingAddress2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShippingAddress2.AppearanceCell.Options.UseFont = True
        Me.colShippingAddress2.AppearanceCell.Options.UseTextOptions = True
        Me.colShippingAddress2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colShippingAddress2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShippingAddress2.AppearanceHeader.Options.UseFont = True
        Me.colShippingAddress2.FieldName = "ShippingAddress2"
        Me.colShippingAddress2.Name = "colShippingAddress2"
        '
        'colCity
        '
        Me.colCity.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCity.AppearanceCell.Options.UseFont = True
        Me.colCity.AppearanceCell.Options.UseTextOptions = True
    End Sub

End Class
