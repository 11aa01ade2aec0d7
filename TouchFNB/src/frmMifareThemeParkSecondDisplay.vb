' A Windows form whose fields hold Mifare card state (entrance count, activation date, process
' count, redeem result), while its Load and Shown handlers have no body.
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.Web
Imports System.Web.HttpUtility
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Public Class frmMifareThemeParkSecondDisplay

    ''' <summary>
    ''' Public, so code outside the form can set it; it starts as False.
    ''' </summary>
    Public bAutoTransaction As Boolean = False

    Private Const sMifareCardStatus_Active As String = "Active"

    Private iMifareCardProcessCount As Integer = 1
    Private sMifareActivateDate As String
    ''' <summary>
    ''' The text and integer entrance counts start in step, as "00" and 0.
    ''' </summary>
    Private sMifareNoOfEntrance As String = "00"
    Private iMifareNoOfEntrance As Integer = 0

    Dim bIsRedeemCreditSuccess As Boolean = False

    Private Sub frmMiFareThemPark_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmMifareThemePark_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

End Class
