''' <summary>
''' Holds the Malaysian Sales and Service Tax settings as one shared object and uses them to
''' recalculate sales rows. The constructor reads SysSetting, the default accounts and the company
''' profile once. It decides whether sales tax or service tax applies today and looks up each tax
''' code's current rate. Instance builds the object lazily and ReInstance replaces it with a fresh
''' read. UpdateGSTAcCSD prices one detail row, then UpdateGSTAcCSM rolls the detail totals and the
''' service-charge tax into the master row, so detail rows are updated first; both read
''' SSTEnableAndEffective through Instance and call frmMain.UndoNewSales on any error.
''' </summary>
Public Class SSTMalaysia

    ''' <summary>
    ''' The single shared object; Nothing until Instance or ReInstance first builds it.
    ''' </summary>
    Private Shared FInstance As SSTMalaysia

    ''' <summary>
    ''' If creation throws, the error is reported and the function falls off its end, which in VB
    ''' returns Nothing to the caller.
    ''' </summary>
    Public Shared Function Instance() As SSTMalaysia
        Try
            If FInstance Is Nothing Then FInstance = New SSTMalaysia()
            Return FInstance
        Catch ex As Exception
            CatchError(98000, "Error Create SST Instance, Application will Terminate Now.", ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Always discards the cached object and reruns the constructor, so settings are reread from
    ''' the database; a caller still holding the old reference keeps its old values.
    ''' </summary>
    Public Shared Sub ReInstance()
        Try
            FInstance = New SSTMalaysia()
        Catch ex As Exception
            CatchError(98000, "Error Reinstanct SST Instance, Application will Terminate Now.", ex.Message)
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' "Y"/"N" flag copied from SysSetting.SSTManualActivation only when a tax is active today;
    ''' otherwise reset to "N".
    ''' </summary>
    Private FSSTManualActivationEnable As String = "N"
    Public Property SSTManualActivationEnable As String
        Get
            Return FSSTManualActivationEnable
        End Get
        Set(value As String)
            FSSTManualActivationEnable = value
        End Set
    End Property

    ''' <summary>
    ''' True only when at least one tax is enabled and today falls inside that tax's from/to window.
    ''' </summary>
    Private FSSTEnable As Boolean = False
    Public Property SSTEnable() As Boolean
        Get
            Return FSSTEnable
        End Get
        Set(ByVal Enable As Boolean)
            FSSTEnable = Enable
        End Set
    End Property

    ''' <summary>
    ''' Backing field for SSTSVTEnable (service tax), "Y" or "N".
    ''' </summary>
    Private FSSTSVTEnable As String = "N"
    Public Property SSTSLTEnable() As String
        Get
            Return FSSTSLTEnable
        End Get
        Set(ByVal Enable As String)
            FSSTSLTEnable = Enable
        End Set
    End Property
    ''' <summary>
    ''' Backing field for SSTSLTEnable (sales tax), "Y" or "N".
    ''' </summary>
    Private FSSTSLTEnable As String = "N"
    Public Property SSTSVTEnable() As String
        Get
            Return FSSTSVTEnable
        End Get
        Set(ByVal Enable As String)
            FSSTSVTEnable = Enable
        End Set
    End Property

    ''' <summary>
    ''' From-date of the active tax; when both taxes are enabled the service-tax date is kept
    ''' because its block runs second.
    ''' </summary>
    Private FSSTEffectiveDate As Date
    Public Property SSTEffectiveDate() As Date
        Get
            Return FSSTEffectiveDate
        End Get
        Set(ByVal Date1 As Date)
            FSSTEffectiveDate = Date1
        End Set
    End Property


    ''' <summary>
    ''' The flag the recalculators check: SSTEnable is on and the effective date is not after today.
    ''' </summary>
    Private FSSTEnableAndEffective As Boolean = False
    Public Property SSTEnableAndEffective() As Boolean
        Get
            Return FSSTEnableAndEffective
        End Get
        Set(ByVal value As Boolean)
            FSSTEnableAndEffective = value
        End Set
    End Property
    Private FSSTSalesTaxCode As String
    Public Property SSTSalesTaxCode() As String
        Get
            Return FSSTSalesTaxCode
        End Get
        Set(ByVal value As String)
            FSSTSalesTaxCode = value
        End Set
    End Property

    ''' <summary>
    ''' A percentage, so 6 means 6 percent; it comes from a date-ranged AcTaxEffectiveAs row
    ''' covering today when one exists, else from AcGSTTax.GstTax.
    ''' </summary>
    Private FSSTSalesTaxRate As Decimal = 0
    Public Property SSTSalesTaxRate() As Decimal
        Get
            Return FSSTSalesTaxRate
        End Get
        Set(ByVal value As Decimal)
            FSSTSalesTaxRate = value
        End Set
    End Property

    Private FSSTServiceChargeTaxCode As String
    Public Property SSTServiceChargeTaxCode() As String
        Get
            Return FSSTServiceChargeTaxCode
        End Get
        Set(ByVal value As String)
            FSSTServiceChargeTaxCode = value
        End Set
    End Property

    ''' <summary>
    ''' Percentage applied to the master's Tax1 service charge and copied into the master's
    ''' fGSTRate.
    ''' </summary>
    Private FSSTServiceChargeTaxRate As Decimal = 0
    Public Property SSTServiceChargeTaxRate() As Decimal
        Get
            Return FSSTServiceChargeTaxRate
        End Get
        Set(ByVal value As Decimal)
            FSSTServiceChargeTaxRate = value
        End Set
    End Property

    ''' <summary>
    ''' "Y" when prices are entered before tax; a null column also gives "Y".
    ''' </summary>
    Private FSSTIsPriceExclusive As String = "Y"
    Public Property SSTIsPriceExclusive As String
        Get
            Return FSSTIsPriceExclusive
        End Get
        Set(value As String)
            FSSTIsPriceExclusive = value
        End Set
    End Property


    ''' <summary>
    ''' Protected, so the object is reached through Instance. Every step sits inside the Try, and
    ''' any failure is logged and ends the application.
    ''' </summary>
    Protected Sub New()
        Try
            ' The left joins on 1=1 pair every SysSetting row with every default-account and
            ' company-profile row. Null manual activation, registration numbers and price flag
            ' become 'N', '' and 'Y'.
            Dim dt = FuncLib.OpenSql("Select IsNull(s.SSTManualActivation,'N') as SSTManualActivation," &
                                     "s.IsEnableSLT, s.IsEnableSVT, s.SLTEffectiveFromDate, s.SLTEffectiveToDate,s.SVTEffectiveFromDate,s.SVTEffectiveToDate," &
                                     "a.AcTaxIDServiceChargeSVT,a.AcTaxIDSupplySST, a.AcTaxIDServiceChargeSVT ,IsNull(d.TaxSVTRegistrationNo,'') as CompanySVTRegCode,IsNull(d.TaxSLTRegistrationNo,'') as CompanySLTRegCode , Isnull(s.IsPriceSSTExclusive,'Y') as IsPriceSSTExclusive " &
                                     "from SysSetting s Left Outer Join Acdefacc a on 1=1 " &
                                     "Left Outer Join  SysCompanyProfile d on 1=1 Left Outer Join AcGstTax c on a.AcTaxIDSupplySST = c.AcGstTaxCode")
            ' Any other row count, for example two company-profile rows doubling the result to two
            ' rows, is treated as a fatal setup error.
            If dt.Rows.Count = 1 Then


                ' VB And/Or do not short-circuit, so all four dates are converted even for a
                ' disabled tax, and a null date in any of them throws into the catch below. Each
                ' window is inclusive at both ends.
                If (dt.Rows(0).Item("IsEnableSLT").ToString = "Y" And CDate(dt.Rows(0).Item("SLTEffectiveFromDate")) <= Today.Date And CDate(dt.Rows(0).Item("SLTEffectiveToDate")) >= Today.Date) _
                    Or (dt.Rows(0).Item("IsEnableSVT").ToString = "Y" And CDate(dt.Rows(0).Item("SVTEffectiveFromDate")) <= Today.Date And CDate(dt.Rows(0).Item("SVTEffectiveToDate")) >= Today.Date) Then

                    SSTEnable = True
                    SSTManualActivationEnable = dt.Rows(0).Item("SSTManualActivation")
                    ' Set from the flag alone, not its date window, so a sales tax outside its
                    ' dates still reads "Y" when the service tax passed the test above.
                    If dt.Rows(0).Item("IsEnableSLT").ToString = "Y" Then
                        SSTSLTEnable = "Y"
                        SSTEffectiveDate = CDate(dt.Rows(0).Item("SLTEffectiveFromDate"))

                        SSTSalesTaxCode = dt.Rows(0).Item("AcTaxIDSupplySST")
                        ' IsNull prefers the override rate, so a base rate of 10 with an override
                        ' of 6 for today gives 6. Rows(0) throws if the code has no AcGSTTax row.
                        SSTSalesTaxRate = FuncLib.OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & FuncLib.stQuotedStr(SSTSalesTaxCode) & " and  z.EffectiveFrom<= " & FuncLib.stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & FuncLib.stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & FuncLib.stQuotedStr(SSTSalesTaxCode)).Rows(0).Item("GSTTax")

                        SSTServiceChargeTaxCode = dt.Rows(0).Item("AcTaxIDServiceChargeSVT")
                        SSTServiceChargeTaxRate = FuncLib.OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & FuncLib.stQuotedStr(SSTServiceChargeTaxCode) & " and  z.EffectiveFrom<= " & FuncLib.stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & FuncLib.stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & FuncLib.stQuotedStr(SSTServiceChargeTaxCode)).Rows(0).Item("GSTTax")

                        SSTIsPriceExclusive = dt.Rows(0).Item("IsPriceSSTExclusive")


                    End If
                    ' Runs after the sales-tax block, so when both taxes are on it overwrites the
                    ' effective date; codes, rates and the price flag come from the same columns
                    ' either way.
                    If dt.Rows(0).Item("IsEnableSVT").ToString = "Y" Then
                        SSTSVTEnable = "Y"
                        SSTEffectiveDate = CDate(dt.Rows(0).Item("SVTEffectiveFromDate"))
                        SSTSalesTaxCode = dt.Rows(0).Item("AcTaxIDSupplySST")
                        SSTSalesTaxRate = FuncLib.OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & FuncLib.stQuotedStr(SSTSalesTaxCode) & " and  z.EffectiveFrom<= " & FuncLib.stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & FuncLib.stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & FuncLib.stQuotedStr(SSTSalesTaxCode)).Rows(0).Item("GSTTax")

                        SSTServiceChargeTaxCode = dt.Rows(0).Item("AcTaxIDServiceChargeSVT")
                        SSTServiceChargeTaxRate = FuncLib.OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & FuncLib.stQuotedStr(SSTServiceChargeTaxCode) & " and  z.EffectiveFrom<= " & FuncLib.stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & FuncLib.stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & FuncLib.stQuotedStr(SSTServiceChargeTaxCode)).Rows(0).Item("GSTTax")

                        SSTIsPriceExclusive = dt.Rows(0).Item("IsPriceSSTExclusive")

                    End If
                Else

                    ' With no tax active today the flags are cleared, but codes, rates and the
                    ' service-tax from-date are still loaded.
                    SSTEnable = False
                    SSTSLTEnable = "N"
                    SSTSVTEnable = "N"
                    SSTManualActivationEnable = "N"
                    SSTEffectiveDate = CDate(dt.Rows(0).Item("SVTEffectiveFromDate"))
                    SSTSalesTaxCode = dt.Rows(0).Item("AcTaxIDSupplySST")
                    SSTSalesTaxRate = FuncLib.OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & FuncLib.stQuotedStr(SSTSalesTaxCode) & " and  z.EffectiveFrom<= " & FuncLib.stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & FuncLib.stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & FuncLib.stQuotedStr(SSTSalesTaxCode)).Rows(0).Item("GSTTax")

                    SSTServiceChargeTaxCode = dt.Rows(0).Item("AcTaxIDServiceChargeSVT")
                    SSTServiceChargeTaxRate = FuncLib.OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & FuncLib.stQuotedStr(SSTServiceChargeTaxCode) & " and  z.EffectiveFrom<= " & FuncLib.stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & FuncLib.stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & FuncLib.stQuotedStr(SSTServiceChargeTaxCode)).Rows(0).Item("GSTTax")

                    SSTIsPriceExclusive = dt.Rows(0).Item("IsPriceSSTExclusive")
                End If

                ' Each tax is checked on its own: an enabled tax with no registration number
                ' warns.
                If SSTSVTEnable = "Y" And dt.Rows(0).Item("CompanySVTRegCode") = "" Then
                    ShowWaitDialog("SST Setting Enabled but Company Service Tax Registration Code Not Found. Please Check the Setting or Contact Vendor", True)
                End If
                If SSTSLTEnable = "Y" And dt.Rows(0).Item("CompanySLTRegCode") = "" Then
                    ShowWaitDialog("SST Setting Enabled but Company Sales Tax Registration Code Not Found. Please Check the Setting or Contact Vendor", True)
                End If
            Else
                ' Application.Exit asks the message loops to close and returns, so the code below
                ' still runs with SSTEnable False.
                ShowWaitDialog("Error Getting SST Setting. Application Will Terminal Now. Please Contact Vendor.", True)
                Application.Exit()
            End If

            If SSTEnable Then

                ' Usually true, because the test above needed a from-date on or before today. It
                ' can fail when both taxes are on and only the sales-tax window is current, since
                ' SSTEffectiveDate then holds the service-tax date.
                If SSTEffectiveDate <= Today.Date Then

                    SSTEnableAndEffective = True
                Else
                    ' Stored sales carrying either tax flag before the effective date suggest the
                    ' computer clock is behind, so the user is told to check the date instead of
                    ' being told of a future start.
                    If FuncLib.OpenSql("Select count(documentno) as RecCount from ACCSM where IsEnableSLT = 'Y' or IsEnableSVT = 'Y'").Rows(0).Item("RecCount") > 0 Then

                        ShowWaitDialog("SST Enabled and Effective from " & SSTEffectiveDate.ToLongDateString & vbCrLf & "Found SST Transaction Made Previoulsy." & vbCrLf & " Please Check Computer Date.", True)
                        ShowWaitDialog("SST Is Not Activate. Please Check Your Setting or Confirm with Vendor.", True)
                    Else
                        ShowWaitDialog("SST Enabled and Will Effective From " & SSTEffectiveDate.ToLongDateString, True)
                    End If
                    SSTEnableAndEffective = False
                End If
            Else
                SSTEnableAndEffective = False
            End If
        Catch ex As Exception
            ' Any exception while loading, such as a missing tax code or a null date, ends the
            ' application.
            CatchError(980001, "Error Getting SST Setting, Please Login Again", ex.Message)
            ShowWaitDialog("Error Getting SST Setting, Please Login Again. If Problem Still Exist,Please Contact Vendor.", True)
            Application.Exit()
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the tax and total columns of the master sale row mRow from its detail rows in
    ''' dtAccsd and the current settings.
    ''' </summary>
    Public Shared Sub UpdateGSTAcCSM(mRow As DataRow, dtAccsd As DataTable)


        Try
            ' A Nothing string compares equal to "" in VB, so an unset code also stops here before
            ' any column of mRow is touched.
            If SSTMalaysia.Instance.SSTSalesTaxCode = "" Then
                ShowWaitDialog("Error Getting Default Tax Code, Please Contact Vendor", True)
                Exit Sub
            End If


            ' Rows(0) throws into the catch if SysSetting is empty.
            Dim dtDefaultSetting As DataRow = OpenSql("Select IsTax1CompoundTax from Syssetting").Rows(0)

            If SSTMalaysia.Instance.SSTEnableAndEffective Then


                Dim masterCalculator As New SmartCusCashSalesMasterCalculator(dtAccsd,
                                                  Nothing,
                                                  SSTMalaysia.Instance.SSTEnableAndEffective,
                                                  DefaultSetting.IsTax1CompoundTax,
                                                  CDec(mRow("Tax1").ToString),
                                                  0, 0, DefaultSetting.IsRoundCent)
                ' Under SST the master's own Tax is zeroed and GST registration is marked "N"; the
                ' tax is carried in fGSTAmt and Tax1fGSTAmt instead.
                mRow("Tax") = 0
                mRow("IsGSTReg") = "N"
                mRow("IsEnableSVT") = SSTMalaysia.Instance.SSTSVTEnable
                mRow("ISEnableSLT") = SSTMalaysia.Instance.SSTSLTEnable
                If dtAccsd.Rows.Count > 0 Then
                    ' Totals come from the current row of frmMain.BSAccsD, read through its
                    ' SumfGSTAmt and SumItemTotal columns. With no detail rows, Amount keeps its
                    ' old value.
                    Dim drBs As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row
                    mRow("fGSTAmt") = drBs!SumfGSTAmt
                    mRow("Amount") = drBs!SumItemTotal
                Else
                    mRow("fGSTAmt") = 0
                End If
                Dim _fGSTAmtExc As Double = 0
                ' Sums the tax on this document's tax-exclusive lines into fGSTAmtExc. Deleted
                ' rows are skipped because reading their current values throws.
                Dim _aryDr As DataRow() = dtAccsd.Select("DocumentNo =" & stQuotedStr(mRow!Documentno.ToString) & " And sIsGSTCom = 'N'")
                For Each drTmp In _aryDr
                    If drTmp.RowState <> DataRowState.Deleted Then
                        _fGSTAmtExc += CDbl(drTmp("fGSTAmt"))
                    End If
                Next
                mRow("fGSTAmtExc") = _fGSTAmtExc

                ' The master's fGSTRate is the service-charge rate, used only for Tax1 below.
                mRow("fGSTRate") = SSTMalaysia.Instance.SSTServiceChargeTaxRate

                dtDefaultSetting.BeginEdit()
                ' Compound: Tax1 already includes tax, so the tax is taken out. Tax1 10.60 at rate
                ' 6 gives 10.60*6/106 = 0.60 and Tax1WOGST 10.00.
                If dtDefaultSetting("IsTax1CompoundTax") = "Y" Then
                    mRow("IsTax1CompoundTax") = dtDefaultSetting("IsTax1CompoundTax")
                    mRow("Tax1WGST") = mRow("Tax1")
                    mRow("Tax1fGSTAmt") = stRound(CDec((CDec(mRow("Tax1")) * mRow("fGSTRate")) / (100 + mRow("fGSTRate"))), 2)
                    mRow("Tax1WOGST") = mRow("Tax1WGST") - mRow("Tax1fGSTAmt")

                Else
                    ' Otherwise the tax is added on top: Tax1 10.00 at rate 6 gives Tax1WGST
                    ' 10.60, Tax1fGSTAmt 0.60 and Tax1WOGST 10.00.
                    mRow("IsTax1CompoundTax") = dtDefaultSetting("IsTax1CompoundTax")
                    mRow("Tax1WGST") = stRound(CDec((CDec(mRow("Tax1")) * (mRow("fGSTRate") + 100)) / 100), 2)
                    mRow("Tax1fGSTAmt") = stRound(CDec(CDec(mRow("Tax1")) * mRow("fGSTRate") / 100), 2)
                    mRow("Tax1WOGST") = mRow("Tax1")
                    dtDefaultSetting.EndEdit()
                End If

                mRow("Tax1AcGstTaxCode") = SSTMalaysia.Instance.SSTServiceChargeTaxCode

            Else
                ' SST not in effect: every tax amount is cleared and the service charge passes
                ' through untaxed, so Tax1WGST equals Tax1.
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
            ' Net = Amount - Discount + Tax + Tax1WGST + fGSTAmt, e.g. 100 - 5 + 0 + 10.60 + 6.00
            ' = 111.60. FormatNumber with -1 digits uses the regional default and returns a string
            ' that the column converts back.
            mRow("NetAmount") = FormatNumber(CDec(mRow("Amount")) - CDec(mRow("Discount")) + CDec(mRow("Tax")) + CDec(mRow("Tax1WGST")) + CDec(mRow("fGSTAmt")), -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

            If DefaultSetting.sIsRoundCent = "Y" Then
                mRow("NetAmount") = FormatNumber(CDec(mRow("NetAmount")), -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                ' CentBalance is the gap between stRoundCent's result for the net and the exact
                ' net, kept to 2 decimals.
                mRow("CentBalance") = stRound(CDec(stRoundCent(mRow("NetAmount").ToString) - CDec(mRow("NetAmount"))), 2)
            End If
        Catch ex As Exception
            CatchError(980002, "Error Recalculating Master GST Amount", ex.Message)
            ShowWaitDialog("Error Calculating Master GST Amount." & vbCrLf & " System Will Undo all the Changes." & vbCrLf & "Please Redo Again." & vbCrLf & "If Problem Persist please Contact Vendor", True)

            ' After logging, frmMain.UndoNewSales is called, matching the dialog's message that
            ' the changes are undone.
            frmMain.UndoNewSales()
        End Try
    End Sub

    ''' <summary>
    ''' Prices one detail row, filling the with-tax and without-tax price, discount and total
    ''' columns and fGSTAmt from PriceInput, Discount, UomQty and fGSTRate. sIsGSTCom "Y" means
    ''' PriceInput includes tax.
    ''' </summary>
    Public Shared Sub UpdateGSTAcCSD(dRow As DataRow)
        Try
            If SSTMalaysia.Instance.SSTEnableAndEffective Then
                If dRow("fGSTRate") <> 0 Then
                    If dRow("sIsGSTCom").ToString = "Y" Then
                        ' Inclusive entry: 10.60 at rate 6 gives PriceWOGST 10.60/106*100 = 10.00,
                        ' kept to 8 decimals for later totals, while Price shows it at 2.
                        dRow("PriceWGST") = CDec(dRow("PriceInput"))
                        dRow("PriceWOGST") = stRound(((CDec(dRow("PriceWGST")) / (CDec(dRow("fGSTRate")) + 100)) * 100), 8)
                        dRow("Price") = stRound(CDec(dRow("PriceWOGST")), 2)

                        ' A nonzero DiscountUser is taken as the tax-inclusive discount as
                        ' entered. Otherwise Discount is grossed up, so 1.00 at 6 becomes 1.06.
                        If dRow("DiscountUser") <> 0 Then
                            dRow("DiscountWGST") = dRow("DiscountUser")
                        Else
                            dRow("DiscountWGST") = CDec(dRow("Discount")) + (CDec(dRow("Discount")) * (CDec(dRow("fGSTRate")) / 100))
                        End If

                        dRow("DiscountWOGST") = CDec(dRow("Discount"))

                        dRow("GSTComAmt") = CDec(dRow("fGSTAmt"))
                        dRow("IsGstTaxExc") = "N"
                        If CDec(dRow("UomQty")) > 0 Then
                            dRow("ItemTotal") = stRound((CDec(dRow("UomQty")) * CDec(dRow("Pricewogst"))), 2) - (CDec(dRow("Discountwogst")))
                        Else
                            ' For zero or negative quantity the multiplication by -1 binds first,
                            ' so the discount is added: qty -2, price 10, discount 1 gives -20 + 1
                            ' = -19.
                            dRow("ItemTotal") = stRound((CDec(dRow("UomQty")) * CDec(dRow("Pricewogst"))), 2) - CDec(dRow("Discountwogst")) * -1
                        End If
                    ElseIf dRow("sIsGStCom").ToString = "N" Then
                        ' Exclusive entry: PriceInput is the net price and PriceWGST adds the
                        ' rate, so 10.00 at 6 gives 10.60.
                        dRow("Price") = CDec(dRow("PriceInput"))
                        dRow("PriceWGST") = (CDec(dRow("Price")) * ((CDec(dRow("fGSTRate")) + 100) / 100))
                        dRow("PriceWOGST") = dRow("Price")
                        dRow("DiscountWGST") = CDec(dRow("Discount")) + (CDec(dRow("Discount")) * (CDec(dRow("fGSTRate")) / 100))
                        dRow("DiscountWOGST") = CDec(dRow("Discount"))

                        dRow("GSTComAmt") = 0
                        dRow("IsGstTaxExc") = "Y"

                        If CDec(dRow("UomQty")) > 0 Then
                            dRow("ItemTotal") = stRound((CDec(dRow("UomQty")) * CDec(dRow("PriceWoGst"))), 2) - (CDec(dRow("DiscountwoGst")))
                        Else
                            dRow("ItemTotal") = stRound((CDec(dRow("UomQty")) * CDec(dRow("PriceWoGst"))), 2) - (CDec(dRow("DiscountWoGst")) * -1)
                        End If

                    End If
                Else
                    ' Zero-rated line under SST: all price forms equal PriceInput and the line is
                    ' marked exclusive; fGSTAmt is recomputed below and comes to 0.
                    dRow("Price") = dRow("PriceInput")
                    dRow("PriceWGST") = dRow("Price")
                    dRow("PriceWOGST") = dRow("Price")
                    dRow("DiscountWGST") = stRound(CDec(dRow("Discount")), 2)
                    dRow("DiscountWOGST") = CDec(dRow("Discount"))

                    dRow("IsGstTaxExc") = "Y"

                    If CDec(dRow("UomQty")) > 0 Then
                        dRow("ItemTotal") = stRound((CDec(dRow("UomQty")) * CDec(dRow("Price"))), 2) - (CDec(dRow("Discount")))
                    Else
                        dRow("ItemTotal") = stRound((CDec(dRow("UomQty")) * CDec(dRow("Price"))), 2) - (CDec(dRow("Discount")) * -1)
                    End If

                End If
            Else
                ' SST off: prices pass through and fGSTAmt is zeroed, though the block below
                ' recomputes it if GstMalaysia reports GST in effect.
                dRow("Price") = dRow("PriceInput")
                dRow("PriceWGST") = dRow("Price")
                dRow("PriceWOGST") = dRow("Price")
                dRow("DiscountWGST") = stRound(CDec(dRow("Discount")), 2)
                dRow("DiscountWOGST") = CDec(dRow("Discount"))
                dRow("fGSTAmt") = 0
                dRow("IsGstTaxExc") = "Y"

            End If

            ' Quantity is rounded to 4 decimals before pricing, so 2 x 10.00 gives ItemAmount
            ' 20.00.
            dRow("ItemAmount") = stRound(stRound(CDbl(dRow("UomQty")), 4) * CDec(dRow("PriceWOGST")), 2)


            ' These totals replace the ones set in the branches above, using the same
            ' positive/negative discount rule.
            If CDec(dRow("UomQty")) > 0 Then
                dRow("ItemTotal") = stRound(stRound(CDec(dRow("UomQty")), 4) * CDec(dRow("PriceWOGST")) - (CDec(dRow("Discountwogst"))), 2)
                dRow("ItemTotalWGST") = stRound(stRound(CDec(dRow("UomQty")), 4) * CDec(dRow("PriceWGST")) - CDec(dRow("DiscountWgst")), 2)
                If GstMalaysia.Instance.GSTEnableAndEffective Or SSTMalaysia.Instance.SSTEnableAndEffective Then
                    If dRow("sIsGStCom").ToString = "Y" Then
                        ' Inclusive tax is carved out of the gross: ItemTotalWGST 20.14 at 6 gives
                        ' 20.14*6/106 = 1.14.
                        dRow("fGSTAmt") = stRound(CDec(dRow("ItemTotalWGST") * dRow("fGSTRate") / (100 + dRow("fGSTRate"))), 2)
                    Else
                        ' Exclusive tax is charged on the net: (2 x 10.00 - 1.00) x 6/100 = 1.14.
                        dRow("fGSTAmt") = stRound(CDec(((dRow("UomQty") * dRow("Price")) - dRow("Discount")) * dRow("fGSTRate") / 100), 2)
                    End If
                End If
            Else
                dRow("ItemTotal") = stRound(stRound(CDec(dRow("UomQty")), 4) * CDec(dRow("PriceWOGST")) - (CDec(dRow("Discountwogst")) * -1), 2)
                dRow("ItemTotalWGST") = stRound(stRound(CDec(dRow("UomQty")), 4) * CDec(dRow("PriceWGST")) - (CDec(dRow("DiscountWgst")) * -1), 2)
                If GstMalaysia.Instance.GSTEnableAndEffective Or SSTMalaysia.Instance.SSTEnableAndEffective Then
                    If dRow("sIsGStCom").ToString = "Y" Then
                        dRow("fGSTAmt") = stRound(CDec(dRow("ItemTotalWGST") * dRow("fGSTRate") / (100 + dRow("fGSTRate"))), 2)
                    Else

                        ' For non-positive quantity the discount is added back before the rate is
                        ' applied, matching ItemTotal.
                        dRow("fGSTAmt") = stRound(CDec(((dRow("UomQty") * dRow("Price")) - (dRow("Discount") * -1)) * dRow("fGSTRate") / 100), 2)
                    End If
                End If
            End If

            ' Inclusive lines take the gross from the with-tax price. Exclusive lines build it as
            ' ItemTotal plus fGSTAmt, so 19.00 + 1.14 = 20.14.
            If dRow("sIsGStCom").ToString = "Y" Then
                If CDec(dRow("UomQty")) > 0 Then
                    dRow("ItemTotalWGST") = stRound(stRound(CDec(dRow("UomQty")), 4) * CDec(dRow("PriceWGST")) - CDec(dRow("DiscountWgst")), 2)
                Else

                    dRow("ItemTotalWGST") = stRound(stRound(CDec(dRow("UomQty")), 4) * CDec(dRow("PriceWGST")) - CDec(dRow("DiscountWgst")) * -1, 2)

                End If
            Else

                dRow("ItemTotalWGST") = stRound(CDec(dRow("ItemTotal")) + CDec(dRow("fGstAmt")), 2)
            End If

            If SSTMalaysia.Instance.SSTEnableAndEffective Then
                If dRow("sIsGStCom").ToString = "Y" Then
                    ' For inclusive lines, Discount is restated as the pre-tax gap ItemAmount -
                    ' ItemTotal, e.g. 20.00 - 19.00 = 1.00, taken as absolute for return lines.
                    dRow("Discount") = Math.Abs(stRound(CDec(dRow("ItemAmount") - dRow("ItemTotal")), 2))
                Else
                    dRow("Discount") = stRound(CDec(dRow("Discount")), 2)
                End If
            End If
            ' Ends the row's current edit, committing the values written above.
            dRow.EndEdit()
        Catch ex As Exception
            ' Same error path as the master: log, warn, and call frmMain.UndoNewSales.
            CatchError(980001, "Error Recalculating SST Amount", ex.Message)
            ShowWaitDialog("Error Calculating SST Amount." & vbCrLf & " System Will Undo all the Changes." & vbCrLf & "Please Redo Again." & vbCrLf & "If Problem Persist please Contact Vendor", True)
            frmMain.UndoNewSales()
        End Try
    End Sub
End Class
