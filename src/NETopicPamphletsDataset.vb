' Extends a typed DataSet so that it loads and saves its own tables through generated table
' adapters. The load methods fill the pamphlet table first, then the topic table, on this same
' instance. Saving writes only pamphlet rows: deletions go in one batch, then added and modified
' rows in a second.
Partial Class NETopicPamphletsDataset
    Partial Class NETopicPamphletDataTable
    End Class

    Public Function GetNETopicPamphlets() As DataSet
        Dim netTableAdapter As New NETopicPamphletsDatasetTableAdapters.NETopicPamphletTableAdapter
        netTableAdapter.GetNETopicPamphlets(Me.NETopicPamphlet)

        Dim netTopicTableAdapter As New NETopicPamphletsDatasetTableAdapters.NETopicNutritionEducationTopicTableAdapter
        netTopicTableAdapter.GetNETopicNutritionEducationTopics(Me.NETopicNutritionEducationTopic)

        ' Returns this same instance, so callers read the tables that were just filled.
        Return Me
    End Function

    Public Sub FillNETopicPamphletsDataset()
        Dim netTableAdapter As New NETopicPamphletsDatasetTableAdapters.NETopicPamphletTableAdapter
        netTableAdapter.GetNETopicPamphlets(Me.NETopicPamphlet)

        Dim netTopicTableAdapter As New NETopicPamphletsDatasetTableAdapters.NETopicNutritionEducationTopicTableAdapter
        netTopicTableAdapter.GetNETopicNutritionEducationTopics(Me.NETopicNutritionEducationTopic)

    End Sub

    Public Overridable Sub SaveNETopicPamphletsDataset()
        Dim adapter As New NETopicPamphletsDatasetTableAdapters.NETopicPamphletTableAdapter

        ' Deleted rows are collected and sent before any additions or edits.
        Dim rows() As DataRow = Me.NETopicPamphlet.Select(Nothing, Nothing, DataViewRowState.Deleted)
        adapter.Update(rows)
        ' ModifiedCurrent takes edited rows in their current values; unchanged rows are skipped.
        rows = Me.NETopicPamphlet.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        adapter.Update(rows)


    End Sub

End Class
