Partial Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents colIsGstTaxExc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcGstTaxCode1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceInput1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfGstRate2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControlOrderType As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageDelivery As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TileBar1Delivery As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroupDelivery As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItemD1New As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD2Processing As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD3ReadyToShip As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD4ShippedOut As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD5Completed As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents XtraTabPageSelfPickup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TileBar2SelfPickup As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup2SelfPickup As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItemS1New As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS2Processing As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS3SelfPickupReady As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS4Completed As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents bsMaster As System.Windows.Forms.BindingSource
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents AcCSMOnlineOrderTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCSMOnlineOrderTableAdapter
    Friend WithEvents bsDetail As System.Windows.Forms.BindingSource
    Friend WithEvents AcCSDTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter
    Friend WithEvents cms_gvMaster As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSaveMasterLayout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRestoreMasterDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_gvDetail As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSaveDetailItemsLayout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRestoreItemsDetailDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileBarGroupDeliveryFilter As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItemD1All As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD2UnPaid As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD3Paid As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroupSelfPickupFilter As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItemS1All As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS2Unpaid As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS3Paid As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents colDeliveryOrderNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriverType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVerificationCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemberCardNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShippingAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShippingAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn

End Class
