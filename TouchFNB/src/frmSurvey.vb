' Shows a survey for the document selected in the main form and saves the answers. On load it
' finds the active campaign and builds one framed panel per template question, with the answer
' buttons laid out three to a row. It then numbers the first nine answer buttons so that keys 1 to
' 9 can select them. The answer panels and the indexed button list are shared state that the Done
' handler reads later. Done requires a checked button in every question, adds one result row per
' checked button to the main form's dataset, saves it, and disposes the form.
Imports TouchFNB.FNBDataSetTableAdapters
Imports TouchFNB.FuncLib
Imports TouchFNB.FNBDataSet

Public Class frmSurvey
    ''' <summary>
    ''' This is captured when the form instance is created, and its DocumentNo is written into every
    ''' result row that Done adds.
    ''' </summary>
    Dim mrow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
    ''' <summary>
    ''' Both IDs come from the first active campaign row and are copied onto each answer button, so
    ''' result rows take them from the button.
    ''' </summary>
    Dim CurrentActiveCampaignID As String
    Dim CurrentActiveTemplateID As String

    Dim CurrentActiveQuestion As String
    Dim StartingTime As DateTime
    Dim TotalQuestion As Integer
    ''' <summary>
    ''' This is a running vertical offset: each question frame is placed at y = 15 + this value,
    ''' which grows by the frame's final height once its answers are laid out.
    ''' </summary>
    Dim CurrentStartLocation As Integer
    ''' <summary>
    ''' The array is reallocated for every question, so after loading it holds only the last
    ''' question's buttons; the other methods read the buttons from AnswerPanel's controls instead.
    ''' </summary>
    Dim AnswerRadioButton() As SurveyAnswerButtons
    Dim QuestionMainFrame() As Panel
    ''' <summary>
    ''' Each question index has one panel here, and both the indexing method and Done loop over its
    ''' Controls as SurveyAnswerButtons.
    ''' </summary>
    Dim AnswerPanel() As Panel
    Public Sub New()

        InitializeComponent()
        ' The custom theme colors are applied only when the system theme is not "Default".
        If sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub
    Sub LoadCustomTheme()

        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlBase.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.pnlAnswerPool.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        Me.btnDone.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub
    Private Sub frmSurvey_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Order matters here. The panels must exist before IndexingAnswerSelection walks them, and
        ' StartingTime is taken after loading and later saved as SurveyStartDate.
        LoadQuestionsNAnswers()
        StartingTime = Now
        IndexingAnswerSelection()
    End Sub
    Private Sub LoadQuestionsNAnswers()
        Try

            Dim stQuery As String
            Dim dtTemp As DataTable
            ' Adding one day to SurveyEndDate keeps a campaign active until a day past its end
            ' date. Only the first returned row is used.
            stQuery = "Select AcSurveyCampaignID,AcSurveyTemplateMID from AcSurveyCampaign where  GetDate() between SurveystartDate and DATEADD(Day, 1, SurveyEndDate)"
            dtTemp = OpenSql(stQuery)

            If dtTemp.Rows.Count > 0 Then
                CurrentActiveCampaignID = dtTemp.Rows(0)("AcSurveyCampaignID").ToString
                CurrentActiveTemplateID = dtTemp.Rows(0)("AcSurveyTemplateMID").ToString

                Dim dtQuestion As DataTable
                ' Only questions flagged IsActive = 'Y' are kept, sorted by ItemDisplaySeq, and
                ' that row order sets each question's number and frame position.
                stQuery = "Select a.AcSurveyQuestionID, b.SurveyQuestion  from AcSurveyTemplateD a left join AcSurveyQuestion b On a.AcSurveyQuestionID = b.AcSurveyQuestionID
                                                   where b.IsActive = 'Y' and a.AcSurveyTemplateMID = " & stQuotedStr(dtTemp.Rows(0)("AcSurveyTemplateMID").ToString) &
                    " Order By ItemDisplaySeq asc"
                dtQuestion = OpenSql(stQuery)

                If dtQuestion.Rows.Count > 0 Then

                    TotalQuestion = dtQuestion.Rows.Count
                    CurrentStartLocation = 0
                    ReDim QuestionMainFrame(TotalQuestion)
                    ReDim AnswerPanel(TotalQuestion)
                    ' For each question the frame is placed at the current offset first, and then
                    ' the answer builder resizes it and advances the offset, so these calls must
                    ' stay in this order.
                    For i = 0 To TotalQuestion - 1
                        QuestionMainFrame(i) = New Panel
                        With QuestionMainFrame(i)
                            .Name = "pnlQuestionMainframe" & i
                            .BorderStyle = BorderStyle.None
                            .Location = New Point(15, 15 + CurrentStartLocation)
                            .Height = 100
                            .Width = 640
                            .BackColor = Color.FromArgb(180, 212, 188)
                        End With
                        pnlAnswerPool.Controls.AddRange({QuestionMainFrame(i)})

                        CreateQuestionPanelNLabel(QuestionMainFrame(i), i, dtQuestion.Rows(i).Item("SurveyQuestion").ToString)
                        CreateAnswerPanelWAnswer(QuestionMainFrame(i), i, dtQuestion.Rows(i).Item("AcSurveyQuestionID").ToString, dtQuestion.Rows(i).Item("SurveyQuestion").ToString)
                    Next
                Else
                    ' With no questions in the template, a message is shown and the form is
                    ' disposed instead of being shown empty.
                    ShowWaitDialog("No Question available in the template, Please Check the Setting at Galsaro.", True, "")
                    Me.Dispose()
                    Exit Sub
                End If
            Else
                ShowWaitDialog("No Active Survey campaign is found, Please Check the Setting at Galsaro.", True, "")
                Me.Dispose()
                Exit Sub
            End If

        Catch ex As Exception
            ' Any failure while loading is logged under code 41400 and the form is disposed.
            CatchError(41400, "Survey Error", "LoadQuestion() - " & ex.ToString)
            Me.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' This builds the header strip of a frame: a centered number label showing the zero-based
    ''' index plus one (index 0 shows "1.") and the question text in an unwrapped 555-wide label.
    ''' </summary>
    Private Sub CreateQuestionPanelNLabel(ByVal CurrentMainFrame As Panel, ByVal QuestionNumber As Integer, ByVal QuestionText As String)

        Dim pnlQuestion As New Panel
        With pnlQuestion
            .Name = "pnlQ" & QuestionNumber.ToString
            .BorderStyle = BorderStyle.None
            .Height = 58
            .Width = 640
            .Location = New Point(15, 0)
        End With
        CurrentMainFrame.Controls.AddRange({pnlQuestion})


        Dim QLblNumber As New DevExpress.XtraEditors.LabelControl
        With QLblNumber
            .Name = "lblQno" & QuestionNumber.ToString
            .Height = 58
            .Width = 66
            .Location = New Point(0, 0)
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
            .Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Appearance.Options.UseTextOptions = True
            .Text = (QuestionNumber + 1) & "."
            .Font = New Font("Arial", 15, FontStyle.Regular)
        End With
        pnlQuestion.Controls.AddRange({QLblNumber})
        Dim QLblQuestionText As New DevExpress.XtraEditors.LabelControl
        With QLblQuestionText
            .Name = "lblQtext" & QuestionNumber.ToString
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
            .Height = 58
            .Width = 555
            .Location = New Point(66, 0)
            .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            .Appearance.Options.UseTextOptions = True
            .Text = QuestionText
            .Font = New Font("Arial", 15, FontStyle.Regular)
        End With
        pnlQuestion.Controls.AddRange({QLblQuestionText})
    End Sub

    ''' <summary>
    ''' This adds the answer panel at y = 75 inside the frame, creates one button per answer row in
    ''' ItemDisplaySeq order, and then sizes the panel and frame to fit the rows used.
    ''' </summary>
    Private Sub CreateAnswerPanelWAnswer(ByVal CurrentMainFrame As Panel, ByVal QuestionNumber As Integer, ByVal QuestionID As String, ByVal QuestionText As String)

        AnswerPanel(QuestionNumber) = New Panel
        With AnswerPanel(QuestionNumber)
            .Name = "pnlA" & QuestionNumber.ToString
            .BorderStyle = BorderStyle.None
            .Height = 80
            .Width = 640
            .Location = New Point(15, 75)
        End With
        CurrentMainFrame.Controls.AddRange({AnswerPanel(QuestionNumber)})

        Dim MaxAnswerInRow As Integer
        MaxAnswerInRow = 3
        Dim CurrentRow, CurrentColumn As Integer
        CurrentRow = 1
        CurrentColumn = 1
        Dim stQuery As String
        Dim dtAnswer As DataTable
        ' Answer order from ItemDisplaySeq sets the button names, the grid positions and, through
        ' the indexing method, the keyboard numbers.
        stQuery = "  Select AcSurveyAnswerID, SurveyAnswer From AcSurveyAnswer Where AcSurveyQuestionID = " & stQuotedStr(QuestionID) & "  order by ItemDisplaySeq asc"
        dtAnswer = OpenSql(stQuery)


        If dtAnswer.Rows.Count > 0 Then
            Dim tmpCurrentBtnPanelHeight As Integer
            ReDim AnswerRadioButton(dtAnswer.Rows.Count)

            For i = 0 To dtAnswer.Rows.Count - 1
                AnswerRadioButton(i) = New SurveyAnswerButtons
                With AnswerRadioButton(i)
                    .Name = "btnQ" & QuestionNumber & "A" & i
                    .Height = 50
                    .Width = 158
                    .Text = dtAnswer.Rows(i).Item("SurveyAnswer").ToString
                    .Font = New Font("Arial", 15, FontStyle.Regular)
                    .CampaignID = CurrentActiveCampaignID
                    .TemplateID = CurrentActiveTemplateID
                    .QuestionID = QuestionID
                    .QuestionText = QuestionText
                    .AnswerID = dtAnswer.Rows(i).Item("AcSurveyAnswerID").ToString
                    ' For a 158-wide button, column 1 sits at x = 30, column 2 at 188 + 55 = 243
                    ' and column 3 at 376 + 55 = 431, and each row is 65 pixels below the previous
                    ' one.
                    .Location = New Point(((CurrentColumn - 1) * (.Width + 30)) + If(CurrentColumn - 1 = 0, 30, 55), (CurrentRow - 1) * (.Height + 15))

                    ' This is recomputed for every button, so it ends up matching the last row
                    ' used: one row gives 80 and two rows give 145.
                    tmpCurrentBtnPanelHeight = CurrentRow * (65) + 15
                End With
                AnswerPanel(QuestionNumber).Controls.AddRange({AnswerRadioButton(i)})

                ' After every third column the layout wraps to a new row. For example, five
                ' answers fill row 1 with three buttons and row 2 with two.
                If CurrentColumn Mod (MaxAnswerInRow) = 0 Then
                    CurrentColumn = 1
                    CurrentRow = CurrentRow + 1
                Else
                    CurrentColumn = CurrentColumn + 1
                End If
            Next
            AnswerPanel(QuestionNumber).Height = tmpCurrentBtnPanelHeight
            ' The frame is 75 pixels of header plus the answer panel, so a single row of answers
            ' gives 155 and the next frame starts 155 pixels lower.
            CurrentMainFrame.Height = 75 + AnswerPanel(QuestionNumber).Height
            CurrentStartLocation = CurrentStartLocation + CurrentMainFrame.Height
        Else
            ' When a question has no answers, a message is shown and the form is disposed, and the
            ' offset is not advanced.
            ShowWaitDialog("Answer Was not Setup correctly, Please Check the Setting at Galsaro.", True, "")
            Me.Dispose()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    Private Sub btnDone_Click(sender As Object, e As EventArgs) Handles btnDone.Click
        Try

            ' The main form's current row is read again at click time to check whether this
            ' document already has saved results.
            Dim crow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            Dim dt As DataTable = FuncLib.OpenSql(String.Format("Select 1 from AcCSMSurveyResult where DocumentNo = {0}",
                                                                stQuotedStr(CStr(crow("DocumentNo")))))

            ' If results already exist for the document, any pending result rows in the dataset
            ' are saved and the survey is treated as done without adding rows.
            If dt.Rows.Count > 0 Then
                If frmMain.FNBDataSet.AcCSMSurveyResult.GetChanges() IsNot Nothing Then
                    Dim daPending As New AcCSMSurveyResultTableAdapter
                    daPending.Update(frmMain.FNBDataSet.AcCSMSurveyResult)
                End If
                frmMain.IsDoneSurvey = True
                Me.Dispose()
                Exit Sub
            End If


            Dim IsAnyNotChecked As Boolean
            Dim CurrentPanel As Panel
            ' IsAnyNotChecked becomes True when a checked button is found in the panel. Any
            ' question without one stops the submit before any row is added.
            For i = 0 To TotalQuestion - 1
                CurrentPanel = AnswerPanel(i)
                IsAnyNotChecked = False
                For Each SAB As SurveyAnswerButtons In CurrentPanel.Controls
                    If SAB.Checked Then
                        IsAnyNotChecked = True
                    End If
                Next
                If IsAnyNotChecked = False Then
                    ShowWaitDialog("Answer Was not selected, Please select answer for all question.", True, "")
                    Exit Sub
                End If
            Next


            Dim daSurveyResult As New AcCSMSurveyResultTableAdapter
            For i = 0 To TotalQuestion - 1
                CurrentPanel = AnswerPanel(i)
                For Each SAB As SurveyAnswerButtons In CurrentPanel.Controls
                    If SAB.Checked Then
                        Dim drSurveyResult As DataRow
                        drSurveyResult = frmMain.FNBDataSet.AcCSMSurveyResult.NewRow
                        drSurveyResult.BeginEdit()
                        drSurveyResult("DocumentNo") = mrow("DocumentNo")
                        ' ItemNo is the one-based question position, so the first question's
                        ' answer gets ItemNo 1.
                        drSurveyResult("ItemNo") = i + 1
                        drSurveyResult("AcSurveyCampaignID") = SAB.CampaignID
                        drSurveyResult("AcSurveyTemplateMID") = SAB.TemplateID
                        drSurveyResult("AcSurveyQuestionID") = SAB.QuestionID
                        drSurveyResult("AcSurveyAnswerID") = SAB.AnswerID
                        drSurveyResult("SurveyQuestion") = SAB.QuestionText
                        ' The position in the indexed list tells whether the text carries a key
                        ' prefix. Index 2 carries "3. ", which is 3 characters, so "3. Good" is
                        ' saved as "Good".
                        Dim iIndex As Integer = IndexedAnswerRadioButton.IndexOf(SAB)
                        If iIndex >= 0 And iIndex <= MaxIndexSize - 1 Then
                            drSurveyResult("SurveyAnswer") = SAB.Text.Substring(((iIndex + 1) & ". ").Length)
                        Else
                            drSurveyResult("SurveyAnswer") = SAB.Text
                        End If
                        ' Both times are saved as strings in the current culture's format, and the
                        ' end time is taken when the row is built.
                        drSurveyResult("SurveyStartDate") = StartingTime.ToString
                        drSurveyResult("SurveyEndDate") = Now.ToString
                        drSurveyResult.EndEdit()
                        frmMain.FNBDataSet.AcCSMSurveyResult.Rows.Add(drSurveyResult)
                    End If
                Next
            Next
            ' Update runs once, after every question's row has been added. Rows saved by an
            ' earlier call are no longer pending, so a later call sends only the unsaved rows.
            daSurveyResult.Update(frmMain.FNBDataSet.AcCSMSurveyResult)

            frmMain.IsDoneSurvey = True
            Me.Dispose()

        Catch ex As Exception
            CatchError(41400, "Survey Error", "SUBMITResult() - " & ex.ToString)
        End Try
    End Sub

    Private Sub frmSurvey_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Digit keys 1 to 9, from either the top row or the numeric keypad, map to indexed buttons
        ' 0 to 8.
        If e.KeyValue = Keys.D1 Or e.KeyValue = Keys.NumPad1 Then
            CheckRadioButtonViaNumber(0)
        ElseIf e.KeyValue = Keys.D2 Or e.KeyValue = Keys.NumPad2 Then
            CheckRadioButtonViaNumber(1)
        ElseIf e.KeyValue = Keys.D3 Or e.KeyValue = Keys.NumPad3 Then
            CheckRadioButtonViaNumber(2)
        ElseIf e.KeyValue = Keys.D4 Or e.KeyValue = Keys.NumPad4 Then
            CheckRadioButtonViaNumber(3)
        ElseIf e.KeyValue = Keys.D5 Or e.KeyValue = Keys.NumPad5 Then
            CheckRadioButtonViaNumber(4)
        ElseIf e.KeyValue = Keys.D6 Or e.KeyValue = Keys.NumPad6 Then
            CheckRadioButtonViaNumber(5)
        ElseIf e.KeyValue = Keys.D7 Or e.KeyValue = Keys.NumPad7 Then
            CheckRadioButtonViaNumber(6)
        ElseIf e.KeyValue = Keys.D8 Or e.KeyValue = Keys.NumPad8 Then
            CheckRadioButtonViaNumber(7)
        ElseIf e.KeyValue = Keys.D9 Or e.KeyValue = Keys.NumPad9 Then
            CheckRadioButtonViaNumber(8)
        End If
    End Sub
    Const MaxIndexSize As Integer = 9
    ''' <summary>
    ''' The list runs across all questions in panel order, so numbering continues between questions.
    ''' If question 1 has three answers, question 2's first answer is 4.
    ''' </summary>
    Dim IndexedAnswerRadioButton As New List(Of SurveyAnswerButtons)
    Sub CheckRadioButtonViaNumber(Number As Integer)
        ' Numbers beyond the list size are ignored, so a key with no matching button does nothing.
        If Number < IndexedAnswerRadioButton.Count Then
            IndexedAnswerRadioButton(Number).Checked = True
        End If
    End Sub
    Sub IndexingAnswerSelection()
        Try
            Dim iDisplayNumber As Integer = 0
            Dim CurrentPanel As Panel
            For i = 0 To TotalQuestion - 1
                CurrentPanel = AnswerPanel(i)
                For Each SAB As SurveyAnswerButtons In CurrentPanel.Controls
                    ' Only the first nine buttons on the whole form get a prefix; later buttons
                    ' keep their plain text.
                    If iDisplayNumber >= 0 And iDisplayNumber <= MaxIndexSize - 1 Then
                        ' The prefix becomes part of Text, for example "1. "; submit removes it
                        ' before saving SurveyAnswer.
                        SAB.Text = (iDisplayNumber + 1) & ". " & SAB.Text
                        iDisplayNumber = iDisplayNumber + 1
                    End If
                    ' Every button is added, including those without a prefix, so for the first
                    ' nine the list index equals the prefix number minus one, which Done relies on
                    ' when stripping it.
                    IndexedAnswerRadioButton.Add(SAB)
                Next

            Next

        Catch ex As Exception
            ' Indexing errors are logged under the same code, but the form is left open.
            CatchError(41400, "Survey Error", "IndexingAnswerSelection() - " & ex.ToString)
        End Try

    End Sub


End Class
