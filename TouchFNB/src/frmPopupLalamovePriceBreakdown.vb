' Shows a delivery quotation's price breakdown as read-only caption and value rows. The breakdown
' comes either from fetching the quotation by ID when the form is shown, or from a breakdown
' object passed to the constructor; if both are set, the ID wins. Each dictionary entry becomes
' one layout row, and its caption is the key split into capitalised words. Rows for the total and
' the currency are then highlighted.
Imports DevExpress.XtraEditors

Public Class frmPopupLalamovePriceBreakdown

    Private _quotationID As String
    Private _KeyCodeDown As System.Windows.Forms.Keys
    Private _priceBreakdown As SmartLalamoveAPI.V3.POCO.IPricebreakdown

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(quotationID As String)
        Me.New()
        _quotationID = quotationID
    End Sub

    Public Sub New(priceBreakdown As SmartLalamoveAPI.V3.POCO.IPricebreakdown)
        Me.New()
        _priceBreakdown = priceBreakdown
    End Sub

    ''' <summary>
    ''' Shown fires after the form first appears, so the wait dialog and fetch run over a visible
    ''' form.
    ''' </summary>
    Private Sub form_Shown() Handles Me.Shown

        If Not String.IsNullOrEmpty(_quotationID) Then
            GetQuotationByID(_quotationID)
        ElseIf _priceBreakdown Is Nothing Then
            ' Nothing is populated here, and the form stays open with an empty layout.
            FuncLib.ShowWaitDialog("No price breakdown information. Unable to proceed.", True, "")
        Else
            PopulateDataIntoForm(_priceBreakdown.PriceBreakdown)

        End If

    End Sub

    Private Sub btnCancel_KeyDown(sender As Object, e As KeyEventArgs) Handles btnCancel.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Close()
        End Select

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' The Finally closes the wait dialog on every path, including the early Return. Only
    ''' AggregateException is caught; any other exception propagates after the Finally runs.
    ''' </summary>
    Private Sub GetQuotationByID(quotationID As String)

        FuncLib.ShowWaitDialog("Getting quotation price detail...", False, "")

        Try
            Dim LalamoveController As New LalamoveV3_GetQuotationDetail_Controller()
            Dim getQuotationDetailResponse As SmartLalamoveAPI.V3.POCO.GetQuotationDetail_Response = LalamoveController.GetQuotationDetail(quotationID)
            If getQuotationDetailResponse Is Nothing OrElse getQuotationDetailResponse.data Is Nothing Then
                FuncLib.ShowWaitDialog("Unable to get quotation detail from Lalamove.", True, "")
                Close()
                Return
            End If

            Dim quotationDetail As SmartLalamoveAPI.V3.POCO.GetQuotationDetail_Response.DataResponse = getQuotationDetailResponse.data

            PopulateDataIntoForm(quotationDetail.PriceBreakdown)

        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to Get quotation price breakdown.")
        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try

    End Sub

    Private Sub PopulateDataIntoForm(priceBreakdownDictionary As Dictionary(Of String, String))

        With LCG_Pricebreakdown
            ' Clearing first means a repeated call replaces the rows instead of adding duplicates.
            .Clear(True)

            ' Batches the additions into one layout pass. EndUpdate sits in a Finally so the
            ' layout is not left suspended if building a row throws, including on a Nothing
            ' dictionary.
            .BeginUpdate()

            Try
                For Each kvp As KeyValuePair(Of String, String) In priceBreakdownDictionary

                    Dim propertyName As String = kvp.Key
                    Dim value As String = kvp.Value

                    Dim font As New Font("Arial", 14)
                    Dim formatedname As String = FormatPropertyName(propertyName)
                    Dim layoutControlItem As DevExpress.XtraLayout.LayoutControlItem = .AddItem()
                    ' Dictionary keys are unique, so each item name is unique too.
                    layoutControlItem.Name = $"LCI_{propertyName}"
                    layoutControlItem.Text = formatedname
                    layoutControlItem.AppearanceItemCaption.Font = font
                    layoutControlItem.Padding = New DevExpress.XtraLayout.Utils.Padding(5)

                    Dim textEdit As New TextEdit()
                    textEdit.Font = font
                    textEdit.ReadOnly = True
                    textEdit.EditValue = value
                    layoutControlItem.Control = textEdit
                Next
            Finally
                .EndUpdate()
            End Try

            ' An empty dictionary leaves no rows, so the highlighting is skipped.
            If .Items.Count < 1 Then
                Return
            End If

            For Each _item As DevExpress.XtraLayout.LayoutControlItem In .Items
                Dim txt As String = _item.Text

                ' This matches the formatted caption, not the raw key. For example, "total"
                ' becomes "Total" and matches, but "totalFee" becomes "Total Fee" and does not.
                Select Case txt.ToLower
                    Case "total", "currency"
                        _item.AppearanceItemCaption.Font = New Font("Arial", 16)
                        _item.AppearanceItemCaption.ForeColor = Color.DarkOrange
                        _item.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
                    Case Else
                End Select
            Next

        End With

    End Sub

    ''' <summary>
    ''' An empty or whitespace key gives an empty caption. For example, "baseFare" becomes
    ''' "BaseFare" and then "Base Fare".
    ''' </summary>
    Private Function FormatPropertyName(propertyName As String) As String
        ' Format the property name for display. We'll just capitalize words here as a common way of displaying.
        If String.IsNullOrWhiteSpace(propertyName) Then
            Return String.Empty
        End If

        ' Capitalize the first letter
        Dim formatted = Char.ToUpper(propertyName(0)) & propertyName.Substring(1)

        ' Split camelCase into words
        formatted = SplitCamelCase(formatted)

        Return formatted

    End Function

    ''' <summary>
    ''' \B stops a space before a capital at the start of a word. Consecutive capitals are each
    ''' split, so "VAT" becomes "V A T".
    ''' </summary>
    Private Function SplitCamelCase(str As String) As String
        ' Add space before capital letters (assuming camelCase input for simplicity)
        Return System.Text.RegularExpressions.Regex.Replace(str, "(\B[A-Z])", " $1")
    End Function

End Class
