''' <summary>
''' Loads pamphlets with their topics through Get and Fill. It also checks that saving the dataset
''' writes pamphlet inserts, edits and deletes but leaves a topic edit out of the database.
''' </summary>
<Collection("Database")>
Public Class NETopicPamphletsDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    <Fact>
    Public Sub GetAndFill_LoadPamphletsWithTheirTopics()
        Dim topicID As Guid = NutritionEducationRows.Topic("Healthy snacks")
        Dim first As Guid = NutritionEducationRows.Pamphlet(topicID, "Fruit first")
        Dim second As Guid = NutritionEducationRows.Pamphlet(topicID, "Veggie dips")

        Dim gotten As New NETopicPamphletsDataset()
        Assert.Same(gotten, gotten.GetNETopicPamphlets())
        Dim filled As New NETopicPamphletsDataset()
        filled.FillNETopicPamphletsDataset()

        For Each loaded As NETopicPamphletsDataset In {gotten, filled}
            Dim topic = loaded.NETopicNutritionEducationTopic.FindByID(topicID)
            Assert.Equal("Healthy snacks", topic.Name)
            Dim pamphlets = topic.GetNETopicPamphletRows()
            ' Both ID lists are sorted, so the test does not depend on row order.
            Assert.Equal({first, second}.OrderBy(Function(id) id), pamphlets.Select(Function(p) p.ID).OrderBy(Function(id) id))
            Assert.Equal("Veggie dips", loaded.NETopicPamphlet.FindByID(second).Name)
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresPamphletChangesAndLeavesTopicsAlone()
        Dim topicID As Guid = NutritionEducationRows.Topic("Water")
        Dim keptID As Guid = NutritionEducationRows.Pamphlet(topicID, "Drink up")
        Dim goneID As Guid = NutritionEducationRows.Pamphlet(topicID, "Soda facts")
        Dim data As New NETopicPamphletsDataset()
        data.FillNETopicPamphletsDataset()

        Dim topic = data.NETopicNutritionEducationTopic.FindByID(topicID)
        ' The new pamphlet takes its topic from the loaded topic row; the check after saving
        ' expects that topic's ID in NETop_ID.
        Dim added = data.NETopicPamphlet.AddNETopicPamphletRow(Guid.NewGuid(), topic, Guid.NewGuid(), "Tap water", "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
        data.NETopicPamphlet.FindByID(keptID).Name = "Drink water"
        ' The row came from Fill and is Unchanged, so Delete marks it for deletion on save.
        data.NETopicPamphlet.FindByID(goneID).Delete()
        ' The topic is renamed only in the dataset. The last check finds the old name in the
        ' database, so the save does not write topics.
        topic.Name = "Renamed here only"
        data.SaveNETopicPamphletsDataset()

        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationPamphlet WHERE ID = @p0 AND NETop_ID = @p1 AND Name = @p2", added.ID, topicID, "Tap water")))
        Assert.Equal("Drink water", CStr(Sql.Scalar("SELECT Name FROM NutritionEducationPamphlet WHERE ID = @p0", keptID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationPamphlet WHERE ID = @p0", goneID)))
        Assert.Equal("Water", CStr(Sql.Scalar("SELECT Name FROM NutritionEducationTopic WHERE ID = @p0", topicID)))
    End Sub

End Class
