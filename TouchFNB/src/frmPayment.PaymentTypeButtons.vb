' Builds the grid of payment-method buttons on the payment form from active AcPayment rows: cash
' methods first, then a separator control, then the other methods. LoadPaymentTypeButton first
' calls ClearPaymentTypeButtons, which releases the panel's old buttons along with their click
' handlers, fonts and pictures. Both loops share the column and row counters, so the second group
' carries on the grid where the first group stopped. Every new button is wired to
' PaymentTypeButtonClick. The field cr counts the buttons made and gives each one its name suffix
' and array slot.
Imports System.IO
Imports BSICRDMSR
Imports TouchFNB.FuncLib
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports SrvCon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports Newtonsoft.Json
Imports SmartIMSConnectionLib
Imports DevExpress.LookAndFeel
Imports Stimulsoft.Report
Imports System.Math
Imports DevComponents.DotNetBar2
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports TouchFNB.PaymentModule
Imports MailBeeCryptography
Imports TouchFNB.SetupModule.frmMgmtShift
Imports System.Drawing.Imaging
Imports System.Linq
Imports System.Security.Cryptography
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports Microsoft.Win32
Imports System.Net.WebRequestMethods
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.SqlTypes
Imports System.CodeDom.Compiler


Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running count of created buttons, used for the PayTypeBtn name suffix and the PaymentTypeBtn
    ''' slot. LoadPaymentTypeButton adds to it without resetting it, so the count carries over from
    ''' one load to the next.
    ''' </summary>
    Dim cr As Integer

    ''' <summary>
    ''' Removes a panel's payment buttons and releases each one's own font and picture.
    ''' </summary>
    Private Sub ClearPaymentTypeButtons(ByVal pnl As Control)
        ' The controls are copied to an array first, because disposing a child control removes it
        ' from pnl.Controls, which would break enumeration over the live collection.
        For Each ctl As Control In pnl.Controls.Cast(Of Control)().ToArray()
            If TypeOf ctl Is PaymentTypeButton Then
                RemoveHandler DirectCast(ctl, PaymentTypeButton).Click, AddressOf PaymentTypeButtonClick
                ' The font and picture are read before Dispose. LoadPaymentTypeButton gives each
                ' button its own Font and image, so they are freed here after the button itself.
                Dim f As Font = ctl.Font
                Dim bg As Image = ctl.BackgroundImage
                ctl.Dispose()
                If f IsNot Nothing Then f.Dispose()
                If bg IsNot Nothing Then bg.Dispose()
            End If
        Next
        ' Removes whatever is left, such as the separator, without disposing it, so it can be
        ' added back later.
        pnl.Controls.Clear()
    End Sub

    ''' <summary>
    ''' An empty sFilter loads every active method. Otherwise only methods whose AcPaymentDesc
    ''' contains the text are loaded.
    ''' </summary>
    Private Sub LoadPaymentTypeButton(ByVal sFilter As String)
        Dim iButPerRow As Integer = 4
        ' ir is the 1-based row and ic the 1-based column of the next button; the grid wraps after
        ' iButPerRow columns.
        Dim ir As Integer = 1
        Dim ic As Integer = 1
        ClearPaymentTypeButtons(pnlPaymentType)
        Dim rs As New DataTable

        If sFilter = "" Then
            rs = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType='CASH' Order By DisplaySeq, AcPaymentCode")
        Else
            ' The filter is wrapped in % wildcards for a contains match and passed through
            ' stQuotedStr before it is joined into the SQL.
            rs = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType='CASH' and AcPaymentDesc like " & stQuotedStr("%" & sFilter & "%") & "  Order By DisplaySeq, AcPaymentCode")
        End If
        If rs.Rows.Count = 0 Then
            scPayment.Visible = False
        Else
            For Each dr As DataRow In rs.Rows
                ' Rows marked Deleted are skipped and advance neither cr nor the grid position.
                If dr.RowState <> DataRowState.Deleted Then
                    cr = cr + 1
                    ReDim PaymentTypeBtn(cr)
                    PaymentTypeBtn(cr - 1) = New PaymentTypeButton
                    With PaymentTypeBtn(cr - 1)
                        .Name = "PayTypeBtn" & cr
                        .Text = dr("DisplayButtonText")
                        .DisplayText = dr("DisplayButtonText")
                        .PaymentType = CStr(dr("PaymentType"))
                        .PaymentCode = CStr(dr("AcPaymentCode"))
                        .PaymentValue = dr("PaymentValue")
                        .IsForceBankName = CStr(dr("IsForceBankName"))
                        .IsForceCardNo = CStr(dr("IsForceCardNo"))
                        .IsForceApprovalCode = CStr(dr("IsForceApprovalCode"))
                        .IsForceCheckUniqueCardNo = dr("IsForceCheckUniqueCardNo").ToString
                        .Height = 55
                        .Width = 97
                        .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                        .ButtonStyle = BorderStyles.NoBorder
                        .IsAllowExceedValue = dr("IsAllowExceedValue")
                        .IsEnableDeposit = "N"
                        If IsDBNull(dr("DisplayButtonImage")) = False Then
                            .DisplayImage = dr("DisplayButtonImage")
                            ' The stream stays open, because an image made by Image.FromStream
                            ' needs its stream for as long as the image lives.
                            Dim ms As New MemoryStream(.DisplayImage)
                            Dim img As Image = Image.FromStream(ms)
                            ' When a picture exists it replaces the text, and the stretched image
                            ' fills the whole 97 by 55 button.
                            .Text = String.Empty
                            .Appearance.BackColor = Color.Transparent
                            .Appearance.Options.UseImage = True
                            .BackgroundImage = img
                            .BackgroundImageLayout = ImageLayout.Stretch
                        Else
                            .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                            ' DisplayButtonBgColor is read as an ARGB integer.
                            .Appearance.BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                        End If
                        ' A hidden button still takes a grid cell, because ic advances for every
                        ' row whatever its Visible value.
                        .Visible = dr("Visible").Equals("Y")
                        .BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                        .Font = New System.Drawing.Font("Arial", 11, FontStyle.Bold)
                        .ForeColor = Color.Black
                        ' X steps by the 97 px width plus 16, with a 19 px left margin for the
                        ' first column, so columns 1 to 4 give 19, 129, 242 and 355. Y has a 65 px
                        ' pitch, so rows 1 to 3 give 10, 75 and 140.
                        .Location = New System.Drawing.Point((ic - 1) * (.Width + 16) + If(ic - 1 = 0, 19, 16), (ir - 1) * (.Height + 10) + 10)
                        .ShortCutKey = dr("POSShortCutKey").ToString
                        .ToolTipIconType = ToolTipIconType.Hand
                        .ToolTipTitle = "Detail"
                        .ToolTip = "Payment Code: " & dr("AcPaymentCode") & vbCrLf & "Payment Type: " & dr("PaymentType") & vbCrLf & "Payment Value: " & dr("PaymentValue") & vbCrLf & "Shortcut Key: " & dr("POSShortCutKey").ToString
                        ' A fixed-value cash button worth less than the absolute bill total is
                        ' disabled, while a value of 0 is exempt. For example, value 50 against a
                        ' total of 78.40 is disabled and value 100 stays enabled. lblTotal must
                        ' hold a number, or CDec throws.
                        If .PaymentValue < Math.Abs(CDec(lblTotal.Text)) And .PaymentValue <> 0 And .PaymentType = "CASH" Then
                            .Enabled = False
                        End If
                        ' During a deposit refund, every fixed-value method is disabled
                        ' whatever the total, cash here and the other types below.
                        If frmMain.bIsRefundDeposit Then
                            If .PaymentValue <> 0 Then
                                .Enabled = False
                            End If
                        End If
                    End With
                    ' The handler added here is the one ClearPaymentTypeButtons removes before
                    ' disposing the button.
                    AddHandler PaymentTypeBtn(cr - 1).Click, AddressOf PaymentTypeButtonClick
                    pnlPaymentType.Controls.AddRange(New Control() {PaymentTypeBtn(cr - 1)})
                    ' After the fourth button of a row, ic returns to 1 and ir moves down;
                    ' otherwise the next column is used.
                    If ic Mod iButPerRow = 0 Then
                        ic = 1
                        ir = ir + 1
                    Else
                        ic = ic + 1
                    End If
                End If
            Next
        End If
        ' The separator is added only to the unfiltered list. With a filter it is never re-added,
        ' and it is hidden when no cash row matches.
        If sFilter = "" Then
            pnlPaymentType.Controls.AddRange(New Control() {scPayment})
            scPayment.Visible = rs.Rows.Count > 0
            ' A partly filled last cash row is closed first, so the separator sits on the row
            ' after it, with the same 65 px row pitch as the buttons.
            If ic > 1 Then
                ic = 1
                ir = ir + 1
            End If
            ' Example: six cash buttons leave ic at 3 on row 2. The row is closed, ir becomes 3,
            ' and the separator Top is 2 * 65 + 10 = 140.
            scPayment.Top = (ir - 1) * 65 + 10
        End If
        If sFilter = "" Then
            ' The second query takes every active method that is not cash, using the same ordering
            ' and the same optional description filter.
            rs = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType<>'CASH' Order By DisplaySeq, AcPaymentCode")
        Else
            rs = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType<>'CASH' and AcPaymentDesc like " & stQuotedStr("%" & sFilter & "%") & "  Order By DisplaySeq, AcPaymentCode")
        End If
        If rs.Rows.Count = 0 Then
        Else
            For Each dr As DataRow In rs.Rows
                If dr.RowState <> DataRowState.Deleted Then
                    ' Continuing the six-cash example, the first non-cash button lands in column 1
                    ' of row 3 at y = 2 * 65 + 35 = 165, which is 25 px below the separator's Top
                    ' of 140.
                    cr = cr + 1
                    ReDim PaymentTypeBtn(cr)
                    PaymentTypeBtn(cr - 1) = New PaymentTypeButton
                    With PaymentTypeBtn(cr - 1)
                        .Name = "PayTypeBtn" & cr
                        .Text = dr("DisplayButtonText")
                        .DisplayText = dr("DisplayButtonText")
                        .PaymentType = CStr(dr("PaymentType"))
                        .PaymentCode = CStr(dr("AcPaymentCode"))
                        .PaymentValue = dr("PaymentValue")
                        .IsForceBankName = CStr(dr("IsForceBankName"))
                        .IsForceCardNo = CStr(dr("IsForceCardNo"))
                        .IsForceApprovalCode = CStr(dr("IsForceApprovalCode"))
                        .IsForceCheckUniqueCardNo = dr("IsForceCheckUniqueCardNo").ToString
                        .Height = 55
                        .Width = 97
                        .ButtonStyle = BorderStyles.NoBorder
                        .IsAllowExceedValue = dr("IsAllowExceedValue")
                        .IsEnableDeposit = "N"
                        If IsDBNull(dr("DisplayButtonImage")) = False Then
                            .DisplayImage = dr("DisplayButtonImage")
                            Dim ms As New MemoryStream(.DisplayImage)
                            Dim img As Image = Image.FromStream(ms)
                            .Text = String.Empty
                            .Appearance.BackColor = Color.Transparent
                            .Appearance.Options.UseImage = True
                            .BackgroundImage = img
                            .BackgroundImageLayout = ImageLayout.Stretch
                        Else
                            .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                            .Appearance.BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                        End If
                        .Visible = dr("Visible").Equals("Y")
                        .BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                        ' Each button gets a new Font instance so that ClearPaymentTypeButtons can
                        ' dispose it together with the button.
                        .Font = New System.Drawing.Font("Arial", 11, FontStyle.Bold)
                        .ForeColor = Color.Black
                        ' ic and ir carry on from the cash loop (the unfiltered list closes its
                        ' partly filled last row above), so non-cash buttons continue the same grid.
                        ' The +35 instead of +10 pushes them 25 px lower to make room for the separator.
                        .Location = New System.Drawing.Point((ic - 1) * (.Width + 16) + If(ic - 1 = 0, 19, 16), (ir - 1) * (.Height + 10) + 35)
                        .ShortCutKey = dr("POSShortCutKey").ToString
                        .ToolTipIconType = ToolTipIconType.Hand
                        .ToolTipTitle = "Detail"
                        .ToolTip = "Payment Code: " & dr("AcPaymentCode") & vbCrLf & "Payment Type: " & dr("PaymentType") & vbCrLf & "Payment Value: " & dr("PaymentValue") & vbCrLf & "Shortcut Key: " & dr("POSShortCutKey").ToString
                        If .PaymentValue < Math.Abs(CDec(lblTotal.Text)) And .PaymentValue <> 0 And .PaymentType = "CASH" Then
                            .Enabled = False
                        End If
                        ' The deposit-refund rule applies here as well, disabling any non-cash
                        ' method with a nonzero fixed value.
                        If frmMain.bIsRefundDeposit Then
                            If .PaymentValue <> 0 Then
                                .Enabled = False
                            End If
                        End If
                    End With
                    AddHandler PaymentTypeBtn(cr - 1).Click, AddressOf PaymentTypeButtonClick
                    pnlPaymentType.Controls.AddRange(New Control() {PaymentTypeBtn(cr - 1)})
                    ' The same four-column wrap as the cash loop, continuing from the cash loop's
                    ' counters.
                    If ic Mod iButPerRow = 0 Then
                        ic = 1
                        ir = ir + 1
                    Else
                        ic = ic + 1
                    End If
                End If
            Next
        End If
        ' Releases the last query result once every button has been built.
        rs.Dispose()
    End Sub

End Class
