' Designer-generated part of the refund form: it holds the grid columns, buttons, radio buttons
' and text box, plus form-level state for paid, change and discount amounts, card redemption
' tables and flags, a revenue STAN string and a refund payment code. Dispose calls CloseDialog
' with the form, then releases the designer component container, and always finishes with the base
' form's disposal.
Imports System.Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRefund
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only when disposing is True, and before the component container is released.
        If disposing Then CloseDialog(Me)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally, so the base form is disposed even when releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TablePanel2 As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rdInputQuantity As RadioButton
    Friend WithEvents rdRefundQuantity As RadioButton
    Friend WithEvents Notes As DataGridViewTextBoxColumn
    Friend WithEvents UomQty As DataGridViewTextBoxColumn
    Friend WithEvents Price As DataGridViewTextBoxColumn
    Friend WithEvents Discount As DataGridViewTextBoxColumn
    Friend WithEvents ItemTotal As DataGridViewTextBoxColumn
    Friend WithEvents RefundQty As DataGridViewTextBoxColumn
    Friend WithEvents CreateByDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CreateDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnQuantity As DevExpress.XtraEditors.LabelControl

    Dim mPaid As Decimal
    Dim mChange As Decimal


    Dim mDiscount As Decimal

#Region "INCARD Promotional Items - One"
    Dim dtINCardPaymentPoint As DataTable
    Dim dtINCardPaymentCredit As DataTable
    ''' <summary>
    ''' These redemption flags are Public, so code outside the form can set or read them directly.
    ''' </summary>
    Public isINCardPointRedeemRefund As Boolean
    Public isINCardCreditRedeemRefund As Boolean

#End Region

#Region "2nd INCARD Promotional Items - Two"
    Dim dtINCardPaymentStamp As DataTable
    Public isINCardStampRedeemRefund As Boolean
#End Region


#Region "Refund Exclude ShippingItem"
#End Region

    Public sRevenueSTAN As String

#Region "Change AcPaymentCode For Refund Bill"
    ''' <summary>
    ''' Public, so callers can supply a payment code for the refund bill before it is saved.
    ''' </summary>
    Public AcPaymentCode_Refund As String
#End Region

    Private Const PAYSYS_PAYMENT_TYPE As String = "PAYSYS"

End Class
