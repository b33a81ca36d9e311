Option Strict On

Partial Class NutritionEducationSubTopicDataset
    Partial Class NutritionEducationSubTopicDataTable

    End Class

End Class
