''' <summary>
''' Writes a survey with one question and two answers through the SurveyDataset helpers. It then
''' checks that FillSurveyReadonlyDataset brings them back linked through the read-only tables.
''' </summary>
<Collection("Database")>
Public Class SurveyReadonlyDatasetTests

    <Fact>
    Public Sub FillSurveyReadonlyDataset_LoadsSurveysWithTheirQuestionsAndAnswers()
        Dim saved As New SurveyDataset()
        Dim survey = SurveyDatasetTests.AddSurvey(saved, "Read only")
        Dim question = SurveyDatasetTests.AddQuestion(saved, survey, 1)
        SurveyDatasetTests.AddAnswer(saved, question, 1)
        SurveyDatasetTests.AddAnswer(saved, question, 2)
        saved.SaveSurveyDataset()

        Dim loaded As New SurveyReadonlyDataset()
        loaded.FillSurveyReadonlyDataset()

        Dim loadedSurvey = loaded.SurveyReadonly.FindByID(survey.ID)
        Assert.Equal("Read only", loadedSurvey.TitleDc)
        Dim loadedQuestion = loadedSurvey.GetQuestionReadonlyRows().Single()
        Assert.Equal(question.ID, loadedQuestion.ID)
        ' Answer numbers are sorted before comparing, so the order in which answers load does not
        ' matter.
        Assert.Equal(New Short() {1, 2}, loadedQuestion.GetAnswerReadonlyRows().Select(Function(answer) answer.AnswerNr).OrderBy(Function(n) n))
    End Sub

End Class
