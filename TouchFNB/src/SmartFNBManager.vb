' Checks whether every line in a sales table has enough modifier selections for each step of its
' modifier flow. IsModifierItemFlowFulfilled copies the table and adds per-row tracking columns
' for up to ten modifier-group levels. For each line, it looks up the first modifier group in
' AcStkAllFirstModGrp and the group chain in AcModifierItem. It then follows that chain through
' NextModifierGroup, comparing each group's required quantity with the quantity on rows at the
' same PositionNo that carry that group. A shortfall at any level of any line makes the method
' return False.
Imports Newtonsoft.Json

Public Class SmartFNBManager
    ''' <summary>
    ''' Expects paramAcCSD to have RecNo, PositionNo, ItemNo, Barcode, UomQty and ModifierGroup
    ''' columns. The result is True only when no group on any line falls short.
    ''' </summary>
    Public Shared Function IsModifierItemFlowFulfilled(paramAcCSD As DataTable) As Boolean
        Dim vResult As Boolean = False

        Dim vModifierGroupSalesData As New DataTable
        ' Clone copies only the schema and Merge then copies the rows, giving an independent
        ' table, so the added columns and flags below never reach the caller's table.
        vModifierGroupSalesData = paramAcCSD.Clone
        vModifierGroupSalesData.Merge(paramAcCSD)

        With vModifierGroupSalesData.Columns
            ' The flow flags start at N, but each visited line sets them explicitly below, so
            ' these defaults remain only on rows the loop skips.
            .Add(New DataColumn With {.ColumnName = "IsModifierFlowPass", .DataType = GetType(String), .DefaultValue = "N"})
            .Add(New DataColumn With {.ColumnName = "IsHasModifierFlow", .DataType = GetType(String), .DefaultValue = "N"})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup01", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup02", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup03", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup04", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup05", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup06", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup07", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup08", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup09", .DataType = GetType(String)})
            vModifierGroupSalesData.Columns.Add(New DataColumn With {.ColumnName = "ModifierGroup10", .DataType = GetType(String)})

            ' Each level from 01 to 10 gets a group name, a required MaxQty, an actual TotalQty
            ' and an IsPass flag. Level N is filled by step N of the chain, and further down these
            ' columns are addressed by a two-digit number built with String.Format and PadLeft.
            .Add(New DataColumn With {.ColumnName = "ModifierGroup01MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup02MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup03MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup04MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup05MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup06MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup07MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup08MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup09MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup10MaxQty", .DataType = GetType(Decimal), .DefaultValue = 0})

            .Add(New DataColumn With {.ColumnName = "ModifierGroup01TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup02TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup03TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup04TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup05TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup06TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup07TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup08TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup09TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup10TotalQty", .DataType = GetType(Decimal), .DefaultValue = 0})

            .Add(New DataColumn With {.ColumnName = "ModifierGroup01IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup02IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup03IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup04IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup05IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup06IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup07IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup08IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup09IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
            .Add(New DataColumn With {.ColumnName = "ModifierGroup10IsPass", .DataType = GetType(String), .DefaultValue = "Y"})
        End With

        Dim vErrCount As Integer = 0
        ' Rows with an empty RecNo are skipped, and the rest are visited in PositionNo, ItemNo
        ' order. vErrCount totals failures across all lines, while vFailCount below counts them
        ' for one line only.
        For Each itm As DataRow In vModifierGroupSalesData.Select("RecNo<>''", "PositionNo, ItemNo")
            Dim vFailCount As Integer = 0
            Dim vBarcode As String = itm("Barcode").ToString
            Dim vPositionNo As String = itm("PositionNo").ToString
            Dim vIsItemHasModifierFlow As Boolean = False

            Dim Q_CheckModifierItem As New SmartPOSCommand("SELECT Barcode, FirstModifierGroup FROM AcStkAllFirstModGrp WHERE Barcode = @Barcode#s")
            Q_CheckModifierItem.SetParameter("Barcode", vBarcode, True)
            Dim vFirstModGrpDT As DataTable = Q_CheckModifierItem.ExecuteDataTable
            ' A barcode listed in AcStkAllFirstModGrp marks the line as having a modifier flow
            ' that starts as not passed. Any other line passes outright, including a modifier line
            ' itself when its barcode is not listed.
            If vFirstModGrpDT.Rows.Count > 0 Then
                vIsItemHasModifierFlow = True
                itm("IsHasModifierFlow") = "Y"
                itm("IsModifierFlowPass") = "N"
            Else
                vIsItemHasModifierFlow = False
                itm("IsHasModifierFlow") = "N"
                itm("IsModifierFlowPass") = "Y"
            End If
            ' Convert.ToDecimal throws on a DBNull UomQty, so every visited row needs a quantity;
            ' this line quantity scales each group's per-unit requirement.
            Dim vQty As Decimal = Convert.ToDecimal(itm("UomQty"))
            If vIsItemHasModifierFlow = True Then
                Dim Q_ModifierItem As New SmartPOSCommand("SELECT Barcode, ModifierGroup, ModifierGroupQty, NextModifierGroup FROM AcModifierItem WHERE Barcode = @Barcode#s ")
                Q_ModifierItem.SetParameter("Barcode", vBarcode, True)

                Dim vModifierGroupDT As DataTable = Q_ModifierItem.ExecuteDataTable
                'Common Flow: Normally only 2 level, total number of level unknow.
                Dim vFirstModifierGrp As String = vFirstModGrpDT.Rows(0)("FirstModifierGroup").ToString
                Dim vCurrentModifierGroup As New SmartPOSCommand("ModifierGroup = @ModifierGroup#s")
                vCurrentModifierGroup.SetParameter("ModifierGroup", vFirstModifierGrp, True)

                Dim vNextModifierGroup As String = String.Empty
                ' If several AcModifierItem rows share the first group, each one overwrites the
                ' level-01 columns, and the last one's NextModifierGroup starts the chain.
                For Each dr As DataRow In vModifierGroupDT.Select(vCurrentModifierGroup.GenerateScript(vCurrentModifierGroup.SQL))
                    vNextModifierGroup = dr("NextModifierGroup").ToString
                    Dim vCurrentModifierGroupQty As Decimal = Convert.ToDecimal(dr("ModifierGroupQty"))
                    itm("ModifierGroup01") = vFirstModifierGrp
                    ' The requirement is per unit of the parent line: a ModifierGroupQty of 1 on a
                    ' line with UomQty 2 gives a MaxQty of 2.
                    itm("ModifierGroup01MaxQty") = vCurrentModifierGroupQty * vQty
                    Dim V_Query_SUM As New SmartPOSCommand("ModifierGroup = @ModifierGroup#s AND PositionNo = @PositionNo#s")
                    V_Query_SUM.SetParameter("ModifierGroup", vFirstModifierGrp, True)
                    V_Query_SUM.SetParameter("PositionNo", vPositionNo, True)
                    ' Sums UomQty over every row in the copied table that carries this group at
                    ' the parent's PositionNo, which is how modifier rows are tied to their item.
                    ' Compute returns DBNull when nothing matches, and the total then stays 0.
                    Dim V_Value_SUM As Object = vModifierGroupSalesData.Compute("SUM(UomQty)", V_Query_SUM.GenerateScript(V_Query_SUM.SQL))
                    If Not IsNothing(V_Value_SUM) Then
                        Dim vTotalSalesQty As Decimal = 0
                        If Not IsDBNull(V_Value_SUM) Then
                            vTotalSalesQty = Convert.ToDecimal(V_Value_SUM)
                        End If
                        Dim V_Query_SUM_TOPPING As New SmartPOSCommand("ModifierGroup = @ModifierGroup#s AND PositionNo = @PositionNo#s and IsNull(Barcode,'')='' ")
                        V_Query_SUM_TOPPING.SetParameter("ModifierGroup", vFirstModifierGrp, True)
                        V_Query_SUM_TOPPING.SetParameter("PositionNo", vPositionNo, True)
                        V_Query_SUM_TOPPING.GenerateScript(V_Query_SUM_TOPPING.SQL)
                        ' Rows in this group and position with an empty or null Barcode each add
                        ' one on top of their UomQty, which is already in the sum. For example,
                        ' one such row with UomQty 1 plus one barcoded row with UomQty 1 gives 2 +
                        ' 1 = 3.
                        Dim vToppingCount As Integer = vModifierGroupSalesData.Select(V_Query_SUM_TOPPING.GenerateScript(V_Query_SUM_TOPPING.SQL)).Length
                        vTotalSalesQty += vToppingCount
                        itm("ModifierGroup01TotalQty") = vTotalSalesQty

                        ' Fails only when something is required and the total is below it. With
                        ' MaxQty 2, totals of 0 or 1 fail and 2 or more pass, while a MaxQty of 0
                        ' always passes.
                        If vCurrentModifierGroupQty * vQty > 0 And vTotalSalesQty >= 0 And vTotalSalesQty < vCurrentModifierGroupQty * vQty Then
                            itm("ModifierGroup01IsPass") = "N"
                            vFailCount += 1
                            vErrCount += 1
                        Else
                            itm("ModifierGroup01IsPass") = "Y"
                        End If
                    End If
                Next

                ' Levels 02 to 10 follow NextModifierGroup until it is empty; a chain longer than
                ' ten levels is checked only up to level 10.
                Dim vModGroupFlowCounter As Integer = 2
                While vNextModifierGroup <> String.Empty And vModGroupFlowCounter <= 10
                    ' The same filter command is reused for each step by resetting its
                    ' ModifierGroup parameter.
                    vCurrentModifierGroup.SetParameter("ModifierGroup", vNextModifierGroup, True)
                    ' If no AcModifierItem row matches the next group, vNextModifierGroup keeps
                    ' its value, so the loop repeats the same lookup until the counter passes 10.
                    For Each dr As DataRow In vModifierGroupDT.Select(vCurrentModifierGroup.GenerateScript(vCurrentModifierGroup.SQL))
                        ' Unlike level 01, the line quantity is multiplied in here, so the stored
                        ' MaxQty and the comparison below both use the already scaled requirement.
                        Dim vCurrentModifierGroupQty As Decimal = Convert.ToDecimal(dr("ModifierGroupQty")) * vQty
                        itm(String.Format("ModifierGroup{0}", vModGroupFlowCounter.ToString.PadLeft(2, "0"))) = vNextModifierGroup
                        itm(String.Format("ModifierGroup{0}MaxQty", vModGroupFlowCounter.ToString.PadLeft(2, "0"))) = vCurrentModifierGroupQty

                        Dim V_Query_SUM As New SmartPOSCommand("ModifierGroup = @ModifierGroup#s AND PositionNo = @PositionNo#s")
                        V_Query_SUM.SetParameter("ModifierGroup", vNextModifierGroup, True)
                        V_Query_SUM.SetParameter("PositionNo", vPositionNo, True)
                        Dim V_Value_SUM As Object = vModifierGroupSalesData.Compute("SUM(UomQty)", V_Query_SUM.GenerateScript(V_Query_SUM.SQL))
                        If Not IsNothing(V_Value_SUM) Then
                            Dim vTotalSalesQty As Decimal = 0
                            If Not IsDBNull(V_Value_SUM) Then
                                vTotalSalesQty = Convert.ToDecimal(V_Value_SUM)
                            End If
                            Dim V_Query_SUM_TOPPING As New SmartPOSCommand("ModifierGroup = @ModifierGroup#s AND PositionNo = @PositionNo#s and IsNull(Barcode,'')='' ")
                            V_Query_SUM_TOPPING.SetParameter("ModifierGroup", vNextModifierGroup, True)
                            V_Query_SUM_TOPPING.SetParameter("PositionNo", vPositionNo, True)
                            V_Query_SUM_TOPPING.GenerateScript(V_Query_SUM_TOPPING.SQL)
                            Dim vToppingCount As Integer = vModifierGroupSalesData.Select(V_Query_SUM_TOPPING.GenerateScript(V_Query_SUM_TOPPING.SQL)).Length
                            vTotalSalesQty += vToppingCount

                            itm(String.Format("ModifierGroup{0}TotalQty", vModGroupFlowCounter.ToString.PadLeft(2, "0"))) = vTotalSalesQty

                            If vCurrentModifierGroupQty > 0 And vTotalSalesQty >= 0 And vTotalSalesQty < vCurrentModifierGroupQty Then
                                itm(String.Format("ModifierGroup{0}IsPass", vModGroupFlowCounter.ToString.PadLeft(2, "0"))) = "N"
                                vFailCount += 1
                                vErrCount += 1
                            Else
                                itm(String.Format("ModifierGroup{0}IsPass", vModGroupFlowCounter.ToString.PadLeft(2, "0"))) = "Y"
                            End If
                        End If

                        ' The next group is read only after this level has been checked; when
                        ' several rows match, the last one decides where the chain goes.
                        vNextModifierGroup = dr("NextModifierGroup").ToString
                    Next

                    vModGroupFlowCounter += 1
                End While
            End If

            ' A line passes only if none of its levels failed, so a line without a modifier flow
            ' always passes.
            If vFailCount > 0 Then
                itm("IsModifierFlowPass") = "N"
            Else
                itm("IsModifierFlowPass") = "Y"
            End If
        Next

        ' A single failing level on any line is enough to return False.
        If vErrCount = 0 Then
            vResult = True
        Else
            vResult = False
        End If

        Return vResult
    End Function
End Class
