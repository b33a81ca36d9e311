Partial Class NutritionEdTopicsDataset

    Public Function GetNutritionEducationTopicsDataset() As DataSet
        'Get all active nutrition education topic information
        Dim da As New NutritionEdTopicsDatasetTableAdapters.NutritionEducationTopicTableAdapter
        da.GetNutritionEducationTopics(Me.NutritionEducationTopic)
        ' Returns this same instance, so callers work on these rows, not a copy.
        Return Me
    End Function

    Public Sub FillNutritionEducationTopicsDataset()
        'Fill the NutritionEducationTopics dataset with all active nutrition education information
        Dim da As New NutritionEdTopicsDatasetTableAdapters.NutritionEducationTopicTableAdapter
        da.GetNutritionEducationTopics(Me.NutritionEducationTopic)
    End Sub

    Overridable Sub SaveNutritionEducationTopicsDataset()

        'Save the data set to the database.
        Dim NutritionEducationTopicTableAdapter As New NutritionEdTopicsDatasetTableAdapters.NutritionEducationTopicTableAdapter

        ' Deleted rows are sent first, in their own Update call, so removals reach the database
        ' before any insert or change.
        Dim deletedRows() As Data.DataRow = Me.NutritionEducationTopic.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)

        'Delete all deleted information
        NutritionEducationTopicTableAdapter.Update(deletedRows)

        ' ModifiedCurrent selects changed rows by their current values; unchanged rows are not
        ' sent.
        Dim addedModifiedRows() As Data.DataRow = Me.NutritionEducationTopic.Select(Nothing, Nothing, Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)

        'Update and add new information
        NutritionEducationTopicTableAdapter.Update(addedModifiedRows)

    End Sub

End Class
