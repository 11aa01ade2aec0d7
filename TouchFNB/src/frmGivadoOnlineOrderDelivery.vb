''' <summary>
''' A dialog that collects a delivery order number and a vehicle type. On load it prefills the order
''' number, the two tiles act as a one-of-two choice, and OK copies the text box and the checked
''' tile into the two properties before setting DialogResult to OK, while Cancel leaves both
''' properties untouched.
''' </summary>
Public Class frmGivadoOnlineOrderDelivery

    Dim sDeliveryOrderNo As String
    Public Property DeliveryOrderNo() As String
        Get
            DeliveryOrderNo = sDeliveryOrderNo
        End Get
        Set(ByVal value As String)
            sDeliveryOrderNo = value
        End Set
    End Property

    Dim sVehicleType As String
    Public Property VehicleType() As String
        Get
            VehicleType = sVehicleType
        End Get
        Set(ByVal value As String)
            sVehicleType = value
        End Set
    End Property

    Public Enum eVehicleType
        Van = 1
        Motorcycle = 2
    End Enum

    Private Sub TileBarItemVan_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItemVan.ItemClick, TileBarItemMotorcycle.ItemClick
        ' Tiles are told apart by Name through a late-bound call, so any sender other than the van
        ' tile checks the motorcycle tile.
        If sender.name = TileBarItemVan.Name Then
            TileBarItemVan.Checked = True
            TileBarItemMotorcycle.Checked = False
        Else
            TileBarItemVan.Checked = False
            TileBarItemMotorcycle.Checked = True
        End If
    End Sub

    Private Sub frmGivadoOnlineOrderDelivery_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A terminal value of T1 gives T1_ followed by 14 digits running from year to second.
        txtDeliveryOrderNo.Text = $"{DefaultSetting.sSolvaDexTerminal}_{Now.ToString("yyyyMMddHHmmss")}"

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Both properties stay unchanged and DialogResult is not set, so the caller gets no result
        ' until a tile is picked.
        If TileBarItemVan.Checked = False And TileBarItemMotorcycle.Checked = False Then
            ShowTrxDialog("Please select Vehicle Type.", True)
            Exit Sub
        End If

        ' The text box is read as the user left it, and an empty value is not rejected.
        sDeliveryOrderNo = txtDeliveryOrderNo.Text
        If TileBarItemVan.Checked = True Then
            ' The enum name "Van" is stored, not its value 1.
            sVehicleType = eVehicleType.Van.ToString
        ElseIf TileBarItemMotorcycle.Checked = True Then
            sVehicleType = eVehicleType.Motorcycle.ToString
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
