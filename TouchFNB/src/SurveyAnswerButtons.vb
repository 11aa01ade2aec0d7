''' <summary>
''' Radio button carrying campaign, template, question and answer ids plus the question text.
''' </summary>
Public Class SurveyAnswerButtons
    Inherits RadioButton
    Public Property CampaignID As String
    Public Property TemplateID As String
    Public Property QuestionID As String
    Public Property AnswerID As String
    Public Property QuestionText As String
End Class
