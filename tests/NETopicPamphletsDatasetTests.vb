<Collection("Database")>
Public Class NETopicPamphletsDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    ''' <summary>Topics are not saved through this dataset, so the tests store them with plain SQL.</summary>
    Private Shared Function NewTopic(name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        Sql.Execute("INSERT INTO NutritionEducationTopic (ID, Name, InfantIn, ChildIn, PregnantIn, BreastfeedingIn, NotBreastfeedingIn, DisplaySeqNr, Status," &
            " InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, @p2, @p2, @p2, @p2, @p2, @p3, @p4, @p5, @p6, @p5, @p6)",
            id, name, True, CByte(4), "A", Guid.NewGuid(), Stamp)
        Return id
    End Function

    Private Shared Function NewPamphlet(topicID As Guid, name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        Sql.Execute("INSERT INTO NutritionEducationPamphlet (ID, NETop_ID, LA_ID, Name, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt)" &
            " VALUES (@p0, @p1, NULL, @p2, @p3, @p4, @p5, @p4, @p5)", id, topicID, name, "A", Guid.NewGuid(), Stamp)
        Return id
    End Function

    <Fact>
    Public Sub GetAndFill_LoadPamphletsWithTheirTopics()
        Dim topicID As Guid = NewTopic("Healthy snacks")
        Dim first As Guid = NewPamphlet(topicID, "Fruit first")
        Dim second As Guid = NewPamphlet(topicID, "Veggie dips")

        Dim gotten As New NETopicPamphletsDataset()
        Assert.Same(gotten, gotten.GetNETopicPamphlets())
        Dim filled As New NETopicPamphletsDataset()
        filled.FillNETopicPamphletsDataset()

        For Each loaded As NETopicPamphletsDataset In {gotten, filled}
            Dim topic = loaded.NETopicNutritionEducationTopic.FindByID(topicID)
            Assert.Equal("Healthy snacks", topic.Name)
            Dim pamphlets = topic.GetNETopicPamphletRows()
            Assert.Equal({first, second}.OrderBy(Function(id) id), pamphlets.Select(Function(p) p.ID).OrderBy(Function(id) id))
            Assert.Equal("Veggie dips", loaded.NETopicPamphlet.FindByID(second).Name)
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresPamphletChangesAndLeavesTopicsAlone()
        Dim topicID As Guid = NewTopic("Water")
        Dim keptID As Guid = NewPamphlet(topicID, "Drink up")
        Dim goneID As Guid = NewPamphlet(topicID, "Soda facts")
        Dim data As New NETopicPamphletsDataset()
        data.FillNETopicPamphletsDataset()

        Dim topic = data.NETopicNutritionEducationTopic.FindByID(topicID)
        Dim added = data.NETopicPamphlet.AddNETopicPamphletRow(Guid.NewGuid(), topic, Guid.NewGuid(), "Tap water", "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
        data.NETopicPamphlet.FindByID(keptID).Name = "Drink water"
        data.NETopicPamphlet.FindByID(goneID).Delete()
        topic.Name = "Renamed here only"
        data.SaveNETopicPamphletsDataset()

        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationPamphlet WHERE ID = @p0 AND NETop_ID = @p1 AND Name = 'Tap water'", added.ID, topicID)))
        Assert.Equal("Drink water", CStr(Sql.Scalar("SELECT Name FROM NutritionEducationPamphlet WHERE ID = @p0", keptID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationPamphlet WHERE ID = @p0", goneID)))
        Assert.Equal("Water", CStr(Sql.Scalar("SELECT Name FROM NutritionEducationTopic WHERE ID = @p0", topicID)))
    End Sub

End Class
