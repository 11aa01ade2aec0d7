''' <summary>
''' Holds the Malaysian GST settings (SysSetting IsGSTEnable, GSTEffectiveDate, GSTEffectiveToDate,
''' dGSTPercent), read once when the instance is built, and works out a sale's lines and header on
''' the GST path, that is whenever SST is not in force. With GST not in force no tax is added.
''' </summary>
Public Class GstMalaysia

    ''' <summary>
    ''' Cached shared instance. Instance creates it on first use. ReInstance replaces it, so the
    ''' next caller sees freshly read settings.
    ''' </summary>
    Private Shared FInstance As GstMalaysia

    ''' <summary>
    ''' The settings are read only when the instance is built, so a later change to SysSetting takes
    ''' effect only after ReInstance.
    ''' </summary>
    Public Shared Function Instance() As GstMalaysia
        If FInstance Is Nothing Then FInstance = New GstMalaysia()
        Return FInstance
    End Function

    ''' <summary>
    ''' Builds a new instance, which re-reads SysSetting. Code that still holds the old instance
    ''' keeps the old values.
    ''' </summary>
    Public Shared Sub ReInstance()
        FInstance = New GstMalaysia()
    End Sub

    Public Property GSTEnable As Boolean = False
    Public Property GSTEnableAndEffective As Boolean = False
    Public Property GSTRate As Decimal = 0

    ''' <summary>
    ''' Reads only the first SysSetting row. With no rows, the three properties keep their defaults
    ''' (False, False, 0). On an error they keep whatever had been set before the failure.
    ''' </summary>
    Protected Sub New()
        Try
            Dim dt As DataTable = FuncLib.OpenSql("Select IsGSTEnable, GSTEffectiveDate, GSTEffectiveToDate, dGSTPercent From SysSetting")
            If dt.Rows.Count > 0 Then
                Dim r As DataRow = dt.Rows(0)
                GSTEnable = r("IsGSTEnable").ToString = "Y"
                GSTRate = If(IsDBNull(r("dGSTPercent")), 0D, CDec(r("dGSTPercent")))
                ' GST is in force when IsGSTEnable is "Y", the start date is set and is on or
                ' before today, and the end date is empty or on or after today. Today is taken at
                ' construction, so a running instance does not change over at midnight.
                GSTEnableAndEffective = GSTEnable AndAlso Not IsDBNull(r("GSTEffectiveDate")) AndAlso CDate(r("GSTEffectiveDate")) <= Today _
                    AndAlso (IsDBNull(r("GSTEffectiveToDate")) OrElse CDate(r("GSTEffectiveToDate")) >= Today)
            End If
        Catch ex As Exception
            CatchError(98000, "Error Getting GST Setting", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the sales header from its lines; Amount and Tax1 are already set by the caller.
    ''' </summary>
    Public Shared Sub UpdateGSTAcCSM(mRow As DataRow, dtAccsd As DataTable)
        Try
            ' Reads fGSTAmt from lines already worked out by UpdateGSTAcCSD, so the lines must be
            ' recalculated before the header.
            If Instance.GSTEnableAndEffective Then
                Dim dGSTAmt As Decimal = 0
                Dim dGSTAmtExc As Decimal = 0
                ' Sums the GST of every line with the header's DocumentNo, skipping deleted rows.
                ' fGSTAmtExc adds only the lines whose sIsGSTCom is "N", meaning their price was
                ' entered without GST.
                For Each drTmp As DataRow In dtAccsd.Select("DocumentNo =" & stQuotedStr(mRow!Documentno.ToString))
                    If drTmp.RowState <> DataRowState.Deleted Then
                        dGSTAmt += CDec(drTmp("fGSTAmt"))
                        If drTmp("sIsGSTCom").ToString = "N" Then dGSTAmtExc += CDec(drTmp("fGSTAmt"))
                    End If
                Next
                mRow("IsGSTReg") = "Y"
                mRow("IsEnableSVT") = "N"
                mRow("ISEnableSLT") = "N"
                mRow("fGSTAmt") = dGSTAmt
                mRow("fGSTAmtExc") = dGSTAmtExc
                mRow("fGSTRate") = Instance.GSTRate
                mRow("IsTax1CompoundTax") = If(DefaultSetting.IsTax1CompoundTax, "Y", "N")
                ' In compound mode Tax1 already contains GST, which is taken out. At 6%, Tax1
                ' 10.60 gives 10.60×6/106 = 0.60 and Tax1WOGST 10.00. Otherwise GST is added on
                ' top: Tax1 10.00 gives Tax1fGSTAmt 0.60 and Tax1WGST 10.60.
                If DefaultSetting.IsTax1CompoundTax Then
                    mRow("Tax1WGST") = mRow("Tax1")
                    mRow("Tax1fGSTAmt") = stRound(CDec(mRow("Tax1")) * Instance.GSTRate / (100 + Instance.GSTRate), 2)
                    mRow("Tax1WOGST") = CDec(mRow("Tax1WGST")) - CDec(mRow("Tax1fGSTAmt"))
                Else
                    mRow("Tax1WGST") = stRound(CDec(mRow("Tax1")) * (Instance.GSTRate + 100) / 100, 2)
                    mRow("Tax1fGSTAmt") = stRound(CDec(mRow("Tax1")) * Instance.GSTRate / 100, 2)
                    mRow("Tax1WOGST") = mRow("Tax1")
                End If
            Else
                mRow("IsGSTReg") = "N"
                mRow("IsEnableSVT") = "N"
                mRow("ISEnableSLT") = "N"
                mRow("fGSTAmt") = 0
                mRow("fGSTAmtExc") = 0
                mRow("Tax1fGSTAmt") = 0
                mRow("Tax1WGST") = mRow("Tax1")
                mRow("Tax1WOGST") = mRow("Tax1")
                mRow("IsTax1CompoundTax") = "N"
                mRow("Tax1AcGstTaxCode") = ""
                mRow("fGSTAmtDep") = 0
            End If
            ' Tax1WGST already holds Tax1's GST, and fGSTAmt holds the lines' GST. With GST off,
            ' Tax1WGST equals Tax1 and fGSTAmt is 0.
            mRow("NetAmount") = CDec(mRow("Amount")) - CDec(mRow("Discount")) + CDec(mRow("Tax")) + CDec(mRow("Tax1WGST")) + CDec(mRow("fGSTAmt"))
            ' CentBalance is the cent-rounded NetAmount minus NetAmount, kept to 2 decimals.
            If DefaultSetting.sIsRoundCent = "Y" Then
                mRow("CentBalance") = stRound(CDec(stRoundCent(mRow("NetAmount").ToString) - CDec(mRow("NetAmount"))), 2)
            End If
        Catch ex As Exception
            ' On any failure the error is logged, the cashier is told, and the whole new sale is
            ' undone through frmMain.
            CatchError(980002, "Error Recalculating Master GST Amount", ex.Message)
            ShowWaitDialog("Error Calculating Master GST Amount." & vbCrLf & " System Will Undo all the Changes." & vbCrLf & "Please Redo Again." & vbCrLf & "If Problem Persist please Contact Vendor", True)
            frmMain.UndoNewSales()
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates one sales line. sIsGSTCom "Y" means PriceInput includes GST.
    ''' </summary>
    Public Shared Sub UpdateGSTAcCSD(dRow As DataRow)
        Try
            ' The rate comes from the line's own fGSTRate, but only while GST is in force.
            ' Otherwise it is 0, so every line takes the exclusive path with no tax.
            Dim dRate As Decimal = If(Instance.GSTEnableAndEffective, CDec(dRow("fGSTRate")), 0D)
            ' The inclusive path needs both a non-zero rate and sIsGSTCom "Y".
            Dim bInclusive As Boolean = dRate <> 0 AndAlso dRow("sIsGSTCom").ToString = "Y"
            If bInclusive Then
                dRow("PriceWGST") = CDec(dRow("PriceInput"))
                ' PriceInput 10.60 at 6% gives PriceWOGST 10.60/106×100 = 10.00, kept to 8
                ' decimals, and Price 10.00 at 2 decimals.
                dRow("PriceWOGST") = stRound(CDec(dRow("PriceWGST")) / (dRate + 100) * 100, 8)
                dRow("Price") = stRound(CDec(dRow("PriceWOGST")), 2)
                ' A non-zero DiscountUser is used as the GST-inclusive discount as entered.
                ' Otherwise Discount is grossed up by the rate and, unlike the exclusive path, is
                ' not rounded.
                dRow("DiscountWGST") = If(CDec(dRow("DiscountUser")) <> 0, CDec(dRow("DiscountUser")), CDec(dRow("Discount")) * (100 + dRate) / 100)
                dRow("IsGstTaxExc") = "N"
            Else
                dRow("Price") = CDec(dRow("PriceInput"))
                dRow("PriceWOGST") = dRow("Price")
                dRow("PriceWGST") = CDec(dRow("Price")) * (100 + dRate) / 100
                dRow("DiscountWGST") = stRound(CDec(dRow("Discount")) * (100 + dRate) / 100, 2)
                dRow("IsGstTaxExc") = "Y"
            End If
            dRow("DiscountWOGST") = CDec(dRow("Discount"))

            ' A negative quantity adds the discount back, so it shrinks the magnitude.
            Dim dQty As Decimal = stRound(CDec(dRow("UomQty")), 4)
            ' Any quantity that is not positive, zero included, takes sign -1. With quantity 0,
            ' ItemTotal becomes +Discount.
            Dim iSign As Integer = If(dQty > 0, 1, -1)
            dRow("ItemAmount") = stRound(dQty * CDec(dRow("PriceWOGST")), 2)
            ' Quantity -2 at 10.00 with discount 1.00 gives -20 + 1 = -19.00.
            dRow("ItemTotal") = stRound(dQty * CDec(dRow("PriceWOGST")) - CDec(dRow("DiscountWOGST")) * iSign, 2)
            If bInclusive Then
                dRow("ItemTotalWGST") = stRound(dQty * CDec(dRow("PriceWGST")) - CDec(dRow("DiscountWGST")) * iSign, 2)
                ' GST is taken out of the GST-inclusive total. For 2 × 10.60 − 1.06 = 20.14 at 6%,
                ' it is 20.14×6/106 = 1.14.
                dRow("fGSTAmt") = stRound(CDec(dRow("ItemTotalWGST")) * dRate / (100 + dRate), 2)
                dRow("GSTComAmt") = dRow("fGSTAmt")
            Else
                ' GST is added on the net amount. For 2 × 10.00 − 1.00 = 19.00 at 6%, it is 1.14,
                ' and ItemTotalWGST is 20.14.
                dRow("fGSTAmt") = stRound((dQty * CDec(dRow("Price")) - CDec(dRow("Discount")) * iSign) * dRate / 100, 2)
                dRow("GSTComAmt") = 0
                dRow("ItemTotalWGST") = stRound(CDec(dRow("ItemTotal")) + CDec(dRow("fGSTAmt")), 2)
            End If
            ' Ends the row's current edit so the new values are committed to the row.
            dRow.EndEdit()
        Catch ex As Exception
            CatchError(980001, "Error Recalculating GST Amount", ex.Message)
            ShowWaitDialog("Error Calculating GST Amount." & vbCrLf & " System Will Undo all the Changes." & vbCrLf & "Please Redo Again." & vbCrLf & "If Problem Persist please Contact Vendor", True)
            frmMain.UndoNewSales()
        End Try
    End Sub

End Class
