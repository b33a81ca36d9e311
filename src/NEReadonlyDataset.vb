' Fills five read-only tables of this dataset in turn, each by creating its own table adapter and
' calling that adapter's query method with the matching table.
Partial Public Class NEReadonlyDataset
    ' Following methods are added in this partial classs

    Public Sub FillNutritionEducationDataset()
        ' Call lets a statement start with a New expression, and each adapter is used once and not
        ' kept.
        Call New NEReadonlyDatasetTableAdapters.NETopicReadOnlyTableAdapter().GetNutritionEducationTopics(Me.NETopicReadOnly)
        Call New NEReadonlyDatasetTableAdapters.NESubTopicReadOnlyTableAdapter().GetNutritionEducationSubTopics(Me.NESubTopicReadOnly)
        Call New NEReadonlyDatasetTableAdapters.NECounselingPointReadOnlyTableAdapter().GetNutritionEducationCounselingPoints(Me.NECounselingPointReadOnly)
        Call New NEReadonlyDatasetTableAdapters.NEPamphletReadOnlyTableAdapter().GetNutritionEducationPamphlets(Me.NEPamphletReadOnly)
        Call New NEReadonlyDatasetTableAdapters.NEClassReadOnlyTableAdapter().GetNutritionEducationClasses(Me.NEClassReadOnly)
    End Sub
End Class
