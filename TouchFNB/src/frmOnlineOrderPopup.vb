' A popup form that lets the user pick a new status for an online order. The caller sets
' OrderStatus before the form loads. Load then matches it against the string form of each
' SmartOnlineOrderList.OrderStatusList value and enables only the buttons allowed from that
' status. Each status button stores its value's name in FinalOrderStatus and raises ButtonClick,
' but the form stays open, so a listener reads FinalOrderStatus and decides what happens next.
' Back and Escape close the form without touching FinalOrderStatus.
Imports DevExpress.XtraEditors

Public Class frmOnlineOrderPopup

    Public Event ButtonClick()

    ''' <summary>
    ''' Stays Nothing until a status button is clicked, and keeps any earlier value when the form is
    ''' only closed.
    ''' </summary>
    Private sFinalOrderStatus As String
    ''' <summary>
    ''' Read only in Load, so a change after the form has loaded does not update the buttons.
    ''' </summary>
    Private sOrderStatus As String

    Public Property FinalOrderStatus As String
        Get
            Return sFinalOrderStatus
        End Get
        Set(value As String)
            sFinalOrderStatus = value
        End Set
    End Property

    Public Property OrderStatus As String
        Get
            Return sOrderStatus
        End Get
        Set(value As String)
            sOrderStatus = value
        End Set
    End Property

    ''' <summary>
    ''' The status handlers differ only in the enum value they store; a listener sees the choice
    ''' only through FinalOrderStatus.
    ''' </summary>
    Private Sub btnProcessing_Click(sender As Object, e As EventArgs) Handles btnProcessing.Click
        sFinalOrderStatus = SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnReadyCollect_Click(sender As Object, e As EventArgs) Handles btnReadyCollect.Click
        sFinalOrderStatus = SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCollected_Click(sender As Object, e As EventArgs) Handles btnCollected.Click
        sFinalOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnRejected_Click(sender As Object, e As EventArgs) Handles btnRejected.Click
        sFinalOrderStatus = SmartOnlineOrderList.OrderStatusList.REJECTED.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnNotCollect_Click(sender As Object, e As EventArgs) Handles btnNotCollect.Click
        sFinalOrderStatus = SmartOnlineOrderList.OrderStatusList.NOTCOLLECT.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub frmOnlineOrderPopup_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub frmOnlineOrderPopup_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Compares whole strings. For example, "READYCOLLECT" leaves only Collected and NotCollect
        ' enabled, since Rejected is turned off once an order is ready.
        Select Case sOrderStatus
            Case SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString
                btnProcessing.Enabled = False
                btnReadyCollect.Enabled = True
                btnCollected.Enabled = True
                btnRejected.Enabled = True
                btnNotCollect.Enabled = True
            Case SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString
                btnProcessing.Enabled = False
                btnReadyCollect.Enabled = False
                btnCollected.Enabled = True
                btnRejected.Enabled = False
                btnNotCollect.Enabled = True
            ' COLLECTED, REJECTED and NOTCOLLECT disable every status button, so only Back remains
            ' usable.
            Case SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString
                btnProcessing.Enabled = False
                btnReadyCollect.Enabled = False
                btnCollected.Enabled = False
                btnRejected.Enabled = False
                btnNotCollect.Enabled = False
            Case SmartOnlineOrderList.OrderStatusList.REJECTED.ToString
                btnProcessing.Enabled = False
                btnReadyCollect.Enabled = False
                btnCollected.Enabled = False
                btnRejected.Enabled = False
                btnNotCollect.Enabled = False
            Case SmartOnlineOrderList.OrderStatusList.NOTCOLLECT.ToString
                btnProcessing.Enabled = False
                btnReadyCollect.Enabled = False
                btnCollected.Enabled = False
                btnRejected.Enabled = False
                btnNotCollect.Enabled = False
            ' Nothing, an empty string or any unrecognised status enables every button.
            Case Else
                btnProcessing.Enabled = True
                btnReadyCollect.Enabled = True
                btnCollected.Enabled = True
                btnRejected.Enabled = True
                btnNotCollect.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Escape works like Back and closes the form with no status chosen.
    ''' </summary>
    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
