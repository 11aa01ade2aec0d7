' Shows one stamp card from properties that must be set before Load. It sizes a progress bar from
' balance over conversion rate and passes clicks on its inner parts up as the control's own Click.
Imports DevExpress.XtraEditors

Public Class XtraStampListItem
    Inherits XtraUserControl

    Public Property StampName As String
    Public Property StampID As String
    Public Property StampDescription As String
    Public Property StampBalance As Integer
    Public Property NewGiftBalance As Integer
    Public Property StampConversionRate As Integer

    Public PassInHandler As EventHandler

    Private Sub XtraStampListItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblStampName.Text = StampName
        Dim MaxLength As Integer = StampDescription.Length
        htmlDesc.HtmlTemplate.Template = StampDescription.Substring(0, If(MaxLength > 100, 100, MaxLength))
        lblStampBalance.Text = StampBalance
        lblNewGiftBalance.Text = NewGiftBalance
        lblStampConversionRate.Text = StampConversionRate

        ' For example, a balance of 3 and a rate of 10 give 0.3, so a 200-pixel base yields a
        ' 60-pixel bar. A rate of 0 makes the division infinite, and the Decimal conversion
        ' throws.
        Dim aConvert As Decimal = StampBalance / CDbl(StampConversionRate)

        Dim totalWidth As Integer = pbBase.Width
        pbProgress.Width = totalWidth * aConvert
    End Sub

    Private Sub htmlDesc_Click(sender As Object, e As EventArgs) Handles lblStampName.Click, picStamp.Click, htmlDesc.Click
        OnClick(e)
    End Sub
End Class
