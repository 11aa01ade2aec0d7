' Builds a two-level service picker. On load, it creates one button per distinct RMSCategory from
' AcRazerMerchantService and lays the buttons out in a grid in pnlButtonListing. Clicking a
' category clears the second-layer panel, loads that category's providers through LoadSecondLayer
' and copies the category name into txtService. IsDisposeButton2 carries state between clicks and
' tells ClearLayerTwoListing how to treat the previous click's buttons.
Imports System.Threading
Imports System.IO.Ports

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    Private Sub frmSmartRMSList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadInitialListing()
        lblListType.Text = "Services"
        pnlFillInfo.Visible = False
        pnlTNGChkBalance.Visible = False
        UpdatePendingRecords()

        Dim mSmartRMS As New SmartRMS

        ' The TNG terminal id and secret key must both be non-empty. "And" evaluates both sides
        ' without short-circuiting.
        If mSmartRMS.TNGMerchantTerminalId <> "" And mSmartRMS.TNGMerchantSecretKey <> "" Then
            ' If the port check fails, the method returns here, so pnlTouchNGoStatus is not hidden
            ' below.
            If CheckPortConnection() = False Then Return
            If IsDoneSamMaries = False Then
            End If
        End If
        pnlTouchNGoStatus.Visible = False
    End Sub

    Private Sub LoadInitialListing()
        ' Grouping gives one sorted row per distinct category, so each category gets exactly one
        ' button.
        Dim dt As DataTable = OpenSql("Select RMSCategory from AcRazerMerchantService  group by RMSCategory order by RMSCategory asc ")
        If dt.Rows.Count > 0 Then
            Dim mButtonWidth As Integer = 100
            Dim mButtonContainerWidth As Integer = pnlButtonListing.Width
            ' "\" is integer division, so the count truncates to the columns that fit whole.
            ' For example, a 340-wide panel gives 330 \ 110 = 3 columns. A panel under 120 wide,
            ' as the designer's 119 is, still gets 1, because the Mod below divides by this value.
            Dim mButtonCountVert As Integer = Math.Max(1, (mButtonContainerWidth - 10) \ (mButtonWidth + 10))

            Dim mNewVertRowCount As Integer = 1
            Dim mNewHorizColumnCount As Integer = 1
            ReDim FirstLayerButtons(dt.Rows.Count)

            For i = 1 To dt.Rows.Count
                FirstLayerButtons(i - 1) = New RMSButtonList
                With FirstLayerButtons(i - 1)
                    .Name = "RMSCategory_" & i
                    .Text = dt.Rows(i - 1)("RMSCategory").ToString
                    .Height = 60
                    .Width = mButtonWidth
                    ' Each cell is the button size plus a 10 gap, offset 10 from the panel edge.
                    ' With 3 columns, the 4th button lands at (10, 80).
                    .Location = New Point(10 + ((mNewHorizColumnCount - 1) * (.Width + 10)), 10 + ((mNewVertRowCount - 1) * (.Height + 10)))
                    .Tag = dt.Rows(i - 1)("RMSCategory").ToString
                    .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
                    .Appearance.Options.UseTextOptions = True
                End With

                AddHandler FirstLayerButtons(i - 1).Click, AddressOf FirstLayerButton_Click
                pnlButtonListing.Controls.AddRange(New Control() {FirstLayerButtons(i - 1)})

                ' Filling the last column wraps to column 1 of the next row.
                If mNewHorizColumnCount Mod mButtonCountVert = 0 Then
                    mNewHorizColumnCount = 1
                    mNewVertRowCount = mNewVertRowCount + 1
                Else
                    mNewHorizColumnCount = mNewHorizColumnCount + 1
                End If

            Next

        End If
    End Sub

    Private Sub FirstLayerButton_Click(sender As Object, e As EventArgs)
        ' IsDisposeButton2 is set True below, so every click after the first passes True.
        ClearLayerTwoListing(IsDisposeButton2)
        pnlRightContainer.Visible = False
        pnlButtonListing2.Controls.Clear()
        lblListType.Text = "Service Providers"

        Dim FirstLayerButtons = CType(sender, RMSButtonList)
        ' Tag holds the same category text as Text and is the key LoadSecondLayer receives.
        LoadSecondLayer(FirstLayerButtons.Tag)
        txtService.Text = FirstLayerButtons.Text

        IsDisposeButton2 = True
        pnlFillInfo.Visible = False
        pnlTouchNGoStatus.Visible = False
        pnlTNGChkBalance.Visible = False
    End Sub

End Class
