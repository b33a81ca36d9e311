''' <summary>
''' Tests SurveyDataset, where surveys own questions and questions own answers. Loads also bring
''' back response counts computed from SurveyResponse rows. The survey rows are saved through the
''' dataset, but responses are inserted with plain SQL by Respond, so the counts come only from the
''' database. GetSurveyDataset takes one survey ID and must load only that survey's tree, while
''' FillSurveyDataset loads every survey. The Add helpers are Friend so SurveyReadonlyDatasetTests
''' can build rows the same way.
''' </summary>
<Collection("Database")>
Public Class SurveyDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    ''' <summary>
    ''' Begins carries a -07:00 offset, and each survey ends 30 days after it.
    ''' </summary>
    Private Shared ReadOnly Begins As New DateTimeOffset(2024, 6, 1, 8, 0, 0, TimeSpan.FromHours(-7))

    Friend Shared Function AddSurvey(data As SurveyDataset, title As String) As SurveyDataset.SurveyRow
        Return data.Survey.AddSurveyRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), title, "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp,
            0, Begins, Begins.AddDays(30))
    End Function

    Friend Shared Function AddQuestion(data As SurveyDataset, survey As SurveyDataset.SurveyRow, number As Short) As SurveyDataset.QuestionRow
        ' The question text is built from its number, so number 2 gives "Question 2".
        Return data.Question.AddQuestionRow(Guid.NewGuid(), survey, number, False, "Question " & number, "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp, 0)
    End Function

    Friend Shared Function AddAnswer(data As SurveyDataset, question As SurveyDataset.QuestionRow, number As Short) As SurveyDataset.AnswerRow
        Return data.Answer.AddAnswerRow(Guid.NewGuid(), question, number, "Answer " & number, "A", Guid.NewGuid(), Stamp, 0)
    End Function

    ''' <summary>Records that respondent chose answer.</summary>
    Private Shared Sub Respond(respondent As Guid, answer As SurveyDataset.AnswerRow)
        Sql.Execute("INSERT INTO SurveyResponse (ID, Ans_ID, RespondentID) VALUES (@p0, @p1, @p2)", Guid.NewGuid(), answer.ID, respondent)
    End Sub

    <Fact>
    Public Sub GetSurveyDataset_LoadsOneSurveyWithItsQuestionsAnswersAndCounts()
        Dim saved As New SurveyDataset()
        Dim survey = AddSurvey(saved, "Clinic visit")
        Dim firstQuestion = AddQuestion(saved, survey, 1)
        Dim first = AddAnswer(saved, firstQuestion, 1)
        Dim second = AddAnswer(saved, firstQuestion, 2)
        Dim secondQuestion = AddQuestion(saved, survey, 2)
        Dim third = AddAnswer(saved, secondQuestion, 1)
        Dim other = AddSurvey(saved, "Other")
        Dim otherAnswer = AddAnswer(saved, AddQuestion(saved, other, 1), 1)
        saved.SaveSurveyDataset()
        ' Respondent one picks both answers of the first question and the one answer of the
        ' second. Respondent two picks only the first answer. A third respondent answers the other
        ' survey.
        Dim one As Guid = Guid.NewGuid(), two As Guid = Guid.NewGuid()
        Respond(one, first)
        Respond(one, second)
        Respond(one, third)
        Respond(two, first)
        Respond(Guid.NewGuid(), otherAnswer)

        Dim loaded As New SurveyDataset()
        Assert.Same(loaded, loaded.GetSurveyDataset(survey.ID))

        Assert.Equal(1, loaded.Survey.Count)
        Assert.Equal("Clinic visit", loaded.Survey(0).TitleDc)
        ' Assert.Equal on DateTimeOffset compares only the instant, so the stored offset is not
        ' checked here.
        Assert.Equal(Begins, loaded.Survey(0).BeginDt)
        ' Two distinct people answered this survey, so the count is 2 although four responses
        ' exist. The other survey's response is not counted.
        Assert.Equal(2, loaded.Survey(0).NbrRespondents)
        Assert.Equal(2, loaded.Question.Count)
        ' The first question drew three responses from two people. Its count is of respondents,
        ' not responses, so it is 2; the second question's is 1.
        Assert.Equal(2, loaded.Question.FindByID(firstQuestion.ID).RespondentsNumber)
        Assert.Equal(1, loaded.Question.FindByID(secondQuestion.ID).RespondentsNumber)
        Assert.Equal(3, loaded.Answer.Count)
        ' Answer counts are per response. The first answer was chosen by one and two, giving 2;
        ' the second answer by one alone, giving 1.
        Assert.Equal(2, loaded.Answer.FindByID(first.ID).NbrResponses)
        Assert.Equal(1, loaded.Answer.FindByID(second.ID).NbrResponses)
        Assert.Equal(2, loaded.Question.FindByID(firstQuestion.ID).GetAnswerRows().Length)
    End Sub

    <Fact>
    Public Sub FillSurveyDataset_LoadsAllSurveysQuestionsAndAnswers()
        Dim saved As New SurveyDataset()
        Dim survey = AddSurvey(saved, "Breastfeeding")
        Dim question = AddQuestion(saved, survey, 1)
        Dim answer = AddAnswer(saved, question, 1)
        Dim other = AddSurvey(saved, "Other")
        saved.SaveSurveyDataset()

        Dim filled As New SurveyDataset()
        filled.FillSurveyDataset()

        Assert.Equal("Breastfeeding", filled.Survey.FindByID(survey.ID).TitleDc)
        Assert.Equal(question.ID, filled.Survey.FindByID(survey.ID).GetQuestionRows().Single().ID)
        Assert.Equal(answer.ID, filled.Question.FindByID(question.ID).GetAnswerRows().Single().ID)
        ' An answer without responses loads with a count of 0, and a survey without questions
        ' still loads.
        Assert.Equal(0, filled.Answer.FindByID(answer.ID).NbrResponses)
        Assert.NotNull(filled.Survey.FindByID(other.ID))
    End Sub

    <Fact>
    Public Sub Save_StoresNewRowsInOneCallThenAnEditThenDeletesAllThree()
        Dim data As New SurveyDataset()
        Dim survey = AddSurvey(data, "Nutrition")
        Dim question = AddQuestion(data, survey, 1)
        Dim answer = AddAnswer(data, question, 1)
        data.SaveSurveyDataset()
        data.AcceptChanges()
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM Answer a INNER JOIN Question q ON q.ID = a.Qst_ID WHERE a.ID = @p0 AND q.Sur_ID = @p1",
            answer.ID, survey.ID)))

        survey.TitleDc = "Nutrition 2024"
        data.SaveSurveyDataset()
        data.AcceptChanges()
        Assert.Equal("Nutrition 2024", CStr(Sql.Scalar("SELECT TitleDc FROM Survey WHERE ID = @p0", survey.ID)))

        Dim surveyID As Guid = survey.ID, questionID As Guid = question.ID
        ' Deletes go child first: the answer, then the question, then the survey. The keys were
        ' copied beforehand because a deleted row's fields can't be read.
        answer.Delete()
        question.Delete()
        survey.Delete()
        data.SaveSurveyDataset()
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM Survey WHERE ID = @p0", surveyID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM Question WHERE Sur_ID = @p0", surveyID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM Answer WHERE Qst_ID = @p0", questionID)))
    End Sub

End Class
