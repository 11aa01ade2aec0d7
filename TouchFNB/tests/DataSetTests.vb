Imports TouchFNB
Imports Xunit

''' <summary>Each typed DataSet through a TableAdapter the program fills and updates, on the connection that
''' My.Settings.FNBConnectionString names (the in-process TouchPOS of TouchPosDatabase).</summary>
Public Class DataSetTests

    Public Sub New()
        TouchPosDatabase.Use()
    End Sub

    ''' <summary>The TableAdapters connect to the server that the config's connectionStrings name (as
    ''' frmConnectionSetup writes it), also under Mono, whose settings provider leaves that section unread.</summary>
    <Fact>
    Public Sub TableAdaptersConnectWhereTheConfigSays()
        TouchFNB.My.MySettings.Default.Reload()
        Assert.Equal("Data Source=127.0.0.1,1;Initial Catalog=TouchPOS;User ID=sa;Password=sa", New FNBDataSetTableAdapters.AcCshInOutTableAdapter().Connection.ConnectionString)
        TouchPosDatabase.Use()
    End Sub

    ''' <summary>frmCshInOut's save: a new cash-out row goes in through Update, a later edit of it too.</summary>
    <Fact>
    Public Sub CashInOutIsWrittenAndEditedThroughItsTableAdapter()
        Dim ta As New FNBDataSetTableAdapters.AcCshInOutTableAdapter
        Dim ds As New FNBDataSet
        ta.Fill(ds.AcCshInOut)
        Dim row = ds.AcCshInOut.NewRow()
        row("DocumentNo") = "CIO-1" : row("DocumentDate") = Today : row("DocumentTime") = Now
        row("Terminal") = "T1" : row("Amount") = "25.50" : row("CshInOut") = "O" : row("IsSync") = "N"
        ds.AcCshInOut.Rows.Add(row)
        Assert.Equal(1, ta.Update(ds.AcCshInOut))

        row("Notes") = "float" : row("Amount") = 30D
        Assert.Equal(1, ta.Update(ds.AcCshInOut))

        Dim again As New FNBDataSet
        ta.Fill(again.AcCshInOut)
        Dim saved = again.AcCshInOut.Select("DocumentNo = 'CIO-1'").Single()
        Assert.Equal({"float", "O"}, {saved("Notes"), saved("CshInOut")})
        Assert.Equal(30D, CDec(saved("Amount")))
    End Sub

    ''' <summary>frmCashCount lists the terminal's closed shifts that have no cash count yet.</summary>
    <Fact>
    Public Sub CashCountListsOnlyClosedShiftsOfTheTerminalNotYetCounted()
        Dim ta As New LookUpDataSetTableAdapters.SysTerminalCounterShiftHistTableAdapter
        Dim ds As New LookUpDataSet
        ta.Fill(ds.SysTerminalCounterShiftHist, "CC1")
        For Each s In {"CC1-S1", "CC1-S2", "CC1-S3"}
            Dim r = ds.SysTerminalCounterShiftHist.NewRow()
            r("ShiftNo") = s : r("Terminal") = "CC1" : r("ShiftOpenBy") = "ADMIN" : r("ShiftOpenTime") = Now
            If s <> "CC1-S3" Then r("ShiftCloseBy") = "ADMIN"
            ds.SysTerminalCounterShiftHist.Rows.Add(r)
        Next
        ta.Update(ds.SysTerminalCounterShiftHist)
        FuncLib.ExecSQL("Insert Into AcCshCnt (DocumentNo, ShiftNo) Values ('CC1-CNT', 'CC1-S1')")

        Dim listed = Function() ta.GetData("CC1").Select(Function(r) r("ShiftNo").ToString()).ToArray()
        Assert.Equal({"CC1-S2"}, listed())
        ds.SysTerminalCounterShiftHist.Select("ShiftNo = 'CC1-S3'").Single()("ShiftCloseBy") = "ADMIN"
        ta.Update(ds.SysTerminalCounterShiftHist)
        Assert.Equal({"CC1-S3", "CC1-S2"}, listed())
    End Sub

    ''' <summary>A first-party delivery order, then its driver as frmPopupHDSDriverDetails saves it (twice: the second
    ''' save updates the same driver).</summary>
    <Fact>
    Public Sub DeliveryOrderGetsItsDriverSavedAndShown()
        Dim ta As New HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter
        Dim ds As New HomeDeliveryServiceDataSet
        Dim guid = System.Guid.NewGuid()
        ta.FillByDeliveryStatus(ds.AcFirstPartyDeliveryOrderM, "New")
        Dim order = ds.AcFirstPartyDeliveryOrderM.NewRow()
        order("AcFirstPartyDeliveryOrderGUID") = guid : order("AcFirstPartyDeliveryOrderMID") = "HDS-1"
        order("DeliveryStatus") = "New" : order("Price") = 8D
        ds.AcFirstPartyDeliveryOrderM.Rows.Add(order)
        Assert.Equal(1, ta.Update(ds.AcFirstPartyDeliveryOrderM))

        For Each phone In {"0121", "0122"}
            Dim driver As New frmPopupHDSDriverDetails.DriverDetailParam With {
                .DriverID = guid.ToString(), .DriverName = "Ali", .DriverPhoneNo = phone, .DriverVehicleNo = "WXY1"}
            ds.UpdateOrderMDriverID(guid, driver.DriverID)
            ds.InsertNewDriverRecord(guid, driver)
        Next
        Dim shown = New HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDriverTableAdapter().GetDataByOrderMGuid(guid)
        Assert.Equal("0122", shown.Single().DriverPhone)
        Assert.Equal("HDS-1", ta.GetDataByDeliveryStatus("New").Single(Function(r) r.AcFirstPartyDeliveryOrderGUID = guid).AcFirstPartyDeliveryOrderMID)
    End Sub

    ''' <summary>The Lalamove API setting row, written through its TableAdapter and read by LalamoveSetting, which
    ''' every Lalamove call starts from.</summary>
    <Fact>
    Public Sub LalamoveSettingIsReadBackAsWrittenAndRefusedWhenMissing()
        Dim ta As New LalamoveDataSetTableAdapters.AcLalamoveAPISettingTableAdapter
        Dim ds As New LalamoveDataSet
        ta.Fill(ds.AcLalamoveAPISetting)
        Assert.Throws(Of DataException)(Function() New LalamoveSetting().GetSettingFromDatabase())
        Dim row = ds.AcLalamoveAPISetting.NewRow()
        For Each c In {"AcLalamoveStoreID", "AcStockIDShipping", "AcStockUOMIDShipping", "LalamoveSecret", "ApiVersion", "IsEnableGoogleMapApiKey", "AcTerminalID"}
            row(c) = ""
        Next
        row("LalamoveApiKey") = "key" : row("ApiBaseUrl") = "http://127.0.0.1:1" : row("UN_Locode") = "MY KUL" : row("POSLatitude") = 3.139D
        ds.AcLalamoveAPISetting.Rows.Add(row)
        ta.Update(ds.AcLalamoveAPISetting)
        row("ApiBaseUrl") = "http://127.0.0.1:2"
        ta.Update(ds.AcLalamoveAPISetting)

        Dim setting = New LalamoveSetting().GetSettingFromDatabase()
        Assert.Equal({"key", "http://127.0.0.1:2", "MY KUL"}, {setting.apiKey, setting.baseUrl, setting.UN_Locode})
        Assert.Equal(3.139D, CDec(setting.POSLatitude))
        Assert.Null(setting.POSLongitude)
    End Sub
End Class
