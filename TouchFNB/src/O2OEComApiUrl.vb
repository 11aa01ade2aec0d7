''' <summary>
''' Holds the O2OECom base address read from DefaultSetting, plus route suffixes that
''' O2OEComAPIServices also writes out as literals.
''' </summary>
Friend Module O2OEComApiUrl
    Public O2OECom_BASE_API_URL As String = DefaultSetting.sO2OEcomAPIURL

    Public Const O2OECOM_UPDATE_ORDERSTATUS_REQUEST_URL As String = "/index.php?route=rest/order_admin/orderstatus&id="
    Public Const O2OECOM_UPDATE_ORDERHISTORY_REQUEST_URL As String = "/index.php?route=rest/order_admin/orderhistory&id="
    Public Const O2OECom_OrderStatusMater_URL As String = "/index.php?route=rest/order_admin/orderStatusMaster"
End Module
