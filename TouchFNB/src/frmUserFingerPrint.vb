' Registers and deletes stored fingerprint templates for the person whose code is in txtCode,
' using the DPUruNet library through the FingerPrint helper. The New button opens the reader and
' starts asynchronous capture, with OnCaptured as the callback. Each good capture is turned into
' an ANSI template, shown as a bitmap and kept as XML in FMDXML. Save reads FMDXML, so a scan must
' finish before saving. Save, Cancel and closing the form all stop capture, and the buttons switch
' between idle and capture modes.
Imports DPUruNet

Public Class frmUserFingerPrint
    ''' <summary>
    ''' XML of the template from the latest good capture. An empty value means nothing was captured,
    ''' and Save checks for that.
    ''' </summary>
    Dim FMDXML As String = ""
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnNewDoc.Click
        btnSaveDoc.Enabled = True
        btnCancelDoc.Enabled = True
        btnNewDoc.Enabled = False
        btnDeleteDoc.Enabled = False
        pnlFingerPrint.Enabled = True
        ' Only a failure to open the reader or to start capture closes the form. If initialisation
        ' returns False, the form stays in capture mode with no capture running.
        If FingerPrint.FingerPrintDeviceInitialise() Then
            If Not FingerPrint.OpenReader() Then
                Me.Close()
                Exit Sub
            End If

            If Not FingerPrint.StartCaptureAsync(AddressOf Me.OnCaptured) Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancelDoc.Click
        btnSaveDoc.Enabled = False
        btnCancelDoc.Enabled = False
        btnNewDoc.Enabled = True
        btnDeleteDoc.Enabled = True

        ' Passes the same handler that StartCaptureAsync received, then clears the image and any
        ' captured template.
        FingerPrint.CancelCaptureAndCloseReader(AddressOf Me.OnCaptured)
        pnlFingerPrint.Enabled = False
        pbFingerPrint.Image = Nothing
        FMDXML = ""
    End Sub

    ''' <summary>
    ''' Called by the reader for each capture. Any failure here leaves FMDXML empty, so Save will
    ''' refuse until a later scan succeeds.
    ''' </summary>
    Public Sub OnCaptured(ByVal captureResult As CaptureResult)
        Try
            ' Check capture quality.
            If Not FingerPrint.CheckCaptureResult(captureResult) Then Return

            Dim resultConversion As DataResult(Of Fmd) = FeatureExtraction.CreateFmdFromFid(captureResult.Data, Constants.Formats.Fmd.ANSI)

            ' Check that the conversion was successful
            If resultConversion.ResultCode <> Constants.ResultCode.DP_SUCCESS Then
                ' This throw ends the handler early. The Catch clears FMDXML and reports the
                ' error.
                FingerPrint.[Reset] = True
                Throw New Exception("" & resultConversion.ResultCode.ToString & "")
            End If

            ' If the capture holds several views, each one replaces the image, so the last view is
            ' the one shown.
            For Each fiv As Fid.Fiv In captureResult.Data.Views
                pbFingerPrint.Image = FingerPrint.CreateBitmap(fiv.RawImage, fiv.Width, fiv.Height)
            Next

            Dim Fmd As Fmd = resultConversion.Data
            FMDXML = Fmd.SerializeXml(Fmd)
        Catch ex As Exception
            FMDXML = ""
            CatchError(30100, ex.Message, "Finger Print Error")
        End Try
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSaveDoc.Click
        Dim Code As String = txtCode.Text
        Dim FingerID As Integer
        Dim adpt As New FNBDataSetTableAdapters.AcPersonalFingerPrintTableAdapter
        ' Any text that matches none of these cases leaves FingerID at its default of 0.
        Select Case cboFinger.Text
            Case "Left Index Finger"
                FingerID = "0"
            Case "Left Thumb"
                FingerID = "1"
            Case "Right Index Finger"
                FingerID = "2"
            Case "RIght Thumb"
                FingerID = "3"
        End Select

        ' The duplicate check runs before the scan check, so an already registered finger is
        ' reported even when nothing has been scanned.
        Dim dt As DataTable = FuncLib.OpenSql("select 1 from AcPersonalFingerPrint where Code = " & FuncLib.stQuotedStr(Code) & " and FingerID = " & FingerID)
        If dt.Rows.Count > 0 Then
            FuncLib.ShowWaitDialog("Finger have been Registered Before.", True, "")
            Exit Sub
        End If

        If FMDXML = "" Then
            FuncLib.ShowWaitDialog("Please Scan Your Finger.", True, "")
            Exit Sub
        End If

        ' The row goes into the local dataset table so the bound grid shows it. adpt.Update then
        ' writes only that row to the database.
        Dim Dr As DataRow = FNBDataSet.AcPersonalFingerPrint.NewRow

        Dr.BeginEdit()

        Dr("Code") = Code
        Dr("FingerID") = FingerID
        Dr("FingerPrint") = FMDXML

        Dr.EndEdit()

        FNBDataSet.AcPersonalFingerPrint.Rows.Add(Dr)

        adpt.Update(Dr)

        FuncLib.ShowWaitDialog("FingerPrint Added", True, "")

        ' After a successful save, capture stops and the form resets exactly as Cancel does.
        FingerPrint.CancelCaptureAndCloseReader(AddressOf Me.OnCaptured)
        pbFingerPrint.Image = Nothing
        FMDXML = ""

        btnSaveDoc.Enabled = False
        btnCancelDoc.Enabled = False
        btnNewDoc.Enabled = True
        btnDeleteDoc.Enabled = True
        pnlFingerPrint.Enabled = False
    End Sub

    Private Sub frmUserFingerPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads only the rows for the code in txtCode at load time, so txtCode must already be set
        ' when the form loads.
        AcPersonalFingerPrintTableAdapter.Fill(FNBDataSet.AcPersonalFingerPrint, txtCode.Text)
        btnSaveDoc.Enabled = False
        btnCancelDoc.Enabled = False
        btnNewDoc.Enabled = True
        btnDeleteDoc.Enabled = True
    End Sub

    ''' <summary>
    ''' Releases the reader however the form is closed.
    ''' </summary>
    Private Sub frmUserFingerPrint_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        FingerPrint.CancelCaptureAndCloseReader(AddressOf Me.OnCaptured)
    End Sub

    Private Sub btnCloseDoc_Click(sender As Object, e As EventArgs) Handles btnCloseDoc.Click
        FingerPrint.CancelCaptureAndCloseReader(AddressOf Me.OnCaptured)
        Me.Close()
    End Sub

    Private Sub btnDeleteDoc_Click(sender As Object, e As EventArgs) Handles btnDeleteDoc.Click
        If FuncLib.ShowConfirmDialog("Are you sure to Delete the selected fingerprint?") = DialogResult.Yes Then
            ' Checked after confirmation: if nothing is selected, nothing is deleted.
            If AcPersonalFingerPrintBindingSource.Current Is Nothing Then Exit Sub
            Dim DR As DataRow = CType(AcPersonalFingerPrintBindingSource.Current, DataRowView).Row
            ' Deletes from the database by code and finger id, then removes the row from the
            ' binding source so the grid matches.
            FuncLib.ExecSQL("Delete From AcPersonalFingerPrint Where code = " & FuncLib.stQuotedStr(DR.Item("code").ToString) & " and FingerID = " & FuncLib.stQuotedStr(DR.Item("FingerID").ToString))
            AcPersonalFingerPrintBindingSource.RemoveCurrent()
        End If
    End Sub
End Class
