' Declares the controls and state fields of a Windows Forms cash-count form: grid columns for the
' cash count record fields (opening amount, cash in and out, sales, balance, voucher, coupon and
' card totals, and a sync flag), a cash total text box with its label, and a DevExpress spin
' editor. It also holds a SQL Server connection, a Boolean flag and a control reference. Declaring
' the controls WithEvents lets event handlers attach to them through Handles clauses.
Imports System.Data.SqlClient
Imports SmartIMSConnectionLib.ConnectionClass

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCashCount
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DocumentTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CashierIdDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CountTotalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OpeningAmtDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CashInDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CashOutDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalSalesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BalanceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalVoucherDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CardReceivedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OtherReceivedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CashReceivedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StartDateTime As DataGridViewTextBoxColumn
    Friend WithEvents EndDateTime As DataGridViewTextBoxColumn
    Friend WithEvents BankChargesCashDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The name ends in TextBoxColumn, but the column is a check box column, so its cells show a
    ''' true or false value.
    ''' </summary>
    Friend WithEvents IsSyncDataGridViewTextBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents AmtVoucherDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmtCouponDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmtCardMasterDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmtCardVisaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmtCardOtherDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalCouponDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalCardVisaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalCardMasterDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalCardOtherDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents txtCashTotal As TextBox
    Friend WithEvents lblCashTotal As Label
    ''' <summary>
    ''' A DevExpress repository item defines editor settings that DevExpress controls can share.
    ''' </summary>
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit

    ''' <summary>
    ''' A class-level Dim is Private, and this field starts as Nothing until a SqlConnection is
    ''' assigned.
    ''' </summary>
    Dim POSServer_SQLClient As SqlConnection
    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Dim bGetOpeningAmt As Boolean


    ''' <summary>
    ''' Friend, so code anywhere in the same assembly can read or replace it, and it starts as
    ''' Nothing.
    ''' </summary>
    Friend ctrCurr As Control
End Class
