' Loads the survey, question and answer tables of this typed dataset through table adapters,
' either for one survey id or for every survey, and writes pending row changes back. Saving runs
' in two passes: deletions go answers, questions, then surveys, and inserts and updates go
' surveys, questions, then answers, so children are removed before their parents and parents are
' written before their children.
Option Strict On
Option Explicit On

Imports TALMEBEX.Services.SystemAdministration.Datasets.SurveyDatasetTableAdapters


Partial Public Class SurveyDataset

#Region " Fill Methods "


    ''' <summary>
    '''  Fills the dataset with the Survey and its associated Question and Answer table and returns the dataset.
    ''' </summary>
    ''' <param name="id">Guid id of the survey requested from the database</param>
    ''' <returns>a System.Data.DataSet containing the survey, questions and answers</returns>
    Function GetSurveyDataset(ByVal id As Guid) As Data.DataSet

        Dim taSurvey As New SurveyTableAdapter

        taSurvey.GetSurvey(Me.Survey, id)

        Dim taQuestions As New QuestionTableAdapter
        taQuestions.GetQuestionsByID(Me.Question, id)

        Dim taAnswers As New AnswerTableAdapter
        taAnswers.GetSurveyAnswerByID(Me.Answer, id)

        ' Returns this same instance, so the caller's dataset and this object hold the same filled
        ' tables.
        Return Me

    End Function

    ''' <summary>
    ''' Unlike GetSurveyDataset, this passes no id and loads every row each adapter returns.
    ''' </summary>
    Sub FillSurveyDataset()

        Dim taSurvey As New SurveyTableAdapter
        taSurvey.GetAllSurveys(Me.Survey)

        Dim taQuestions As New QuestionTableAdapter
        taQuestions.GetQuestions(Me.Question)

        Dim taAnswers As New AnswerTableAdapter
        taAnswers.GetAnswers(Me.Answer)

    End Sub

    Overridable Sub SaveSurveyDataset()

        Dim taSurvey As New SurveyTableAdapter
        Dim taQuestions As New QuestionTableAdapter
        Dim taAnswers As New AnswerTableAdapter

        Dim drs() As DataRow

        ' Selecting with DataViewRowState.Deleted yields only rows marked deleted, so this Update
        ' sends only their deletes.
        drs = Me.Answer.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taAnswers.Update(drs)
        drs = Me.Question.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taQuestions.Update(drs)
        drs = Me.Survey.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taSurvey.Update(drs)

        ' Added Or ModifiedCurrent picks new and changed rows for this second pass, after all
        ' deletes are sent.
        drs = Me.Survey.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taSurvey.Update(drs)
        drs = Me.Question.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taQuestions.Update(drs)
        drs = Me.Answer.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taAnswers.Update(drs)


    End Sub
#End Region

#Region "Partial Classes"

    Partial Class AnswerDataTable


        Private Sub AnswerDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

        End Sub
    End Class

#End Region

End Class
