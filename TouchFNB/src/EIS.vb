''' <summary>
''' Hands a completed sale to the MyEG e-invoice (EIS) link. It runs only on a terminal linked to EIS
''' (setting EISIsLink) with the MYEG EIS licence module. The EIS host's client is not among this
''' program's files, so the document is logged for the EIS resubmission screen.
''' </summary>
Public Module EIS
    Public Sub SubmitData(ByVal sDocumentNo As String)
        If DefaultSetting.sEISIsLink <> "Y" OrElse Not SmartLicenseReader.Instance.POS_MYEG_EIS_Integration Then Exit Sub
        FuncLib.WriteLog("EIS: document " & sDocumentNo & " waits for submission.")
    End Sub
End Module
