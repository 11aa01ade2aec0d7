' Popup for choosing between the in-house home delivery order form and the Lalamove delivery order
' form. A document number given to the second constructor switches the Lalamove form into creating
' an order for that document. Each choice closes the popup, then opens its form modally. Lalamove
' is refused with a message when the terminal check fails.
Imports TouchPOSDatabaseModule.HomeDeliveryServiceEnums

Public Class frmPopUpHomeDeliveryServiceSelection
    Dim IsCreateOrder As Boolean
    Dim DeliveryOrderCreateWithDocumentNo As String
    Sub New()
        InitializeComponent()
        ' Only a non-default theme recolors the two panels.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    Sub New(ByVal DocumentNo As String)
        Me.New()
        ' A null or whitespace number leaves IsCreateOrder False, so Lalamove opens its plain
        ' form.
        If Not String.IsNullOrWhiteSpace(DocumentNo) Then
            IsCreateOrder = True
            DeliveryOrderCreateWithDocumentNo = DocumentNo
        End If
    End Sub

    Sub frmOnlineOrderPopup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnHomeDeliveryService_Click(sender As Object, e As EventArgs) Handles btnHomeDeliveryService.Click
        Me.Close()
        Dim CPanel_frm = New frmHomeDeliveryServiceOrder()
        CPanel_frm.ShowDialog()
    End Sub

    Private Sub btnLalamove_Click(sender As Object, e As EventArgs) Handles btnLalamove.Click

        Me.Close()

        Dim laLamoveDefaultSetting = New LalamoveSetting()

        ' Only the terminal named by AcTerminalID may use Lalamove; the message names it.
        Dim terminalIDValid = laLamoveDefaultSetting.IsTerminalIDValid()
        If Not terminalIDValid Then
            Dim msg = String.Format("Lalamove function is not available in this terminal. Please use terminal ({0})", laLamoveDefaultSetting.AcTerminalID)
            FuncLib.ShowWaitDialog(msg, True, "")
            Exit Sub
        End If

        Dim frm As frmLalamoveDeliveryOrder = New frmLalamoveDeliveryOrder()

        ' A stored document number picks the constructor that builds the order from that document.
        If Not IsCreateOrder Then
            frm = New frmLalamoveDeliveryOrder()

        Else

            frm = New frmLalamoveDeliveryOrder(DeliveryOrderCreateWithDocumentNo)
        End If

        frm.ShowDialog()
    End Sub
End Class
