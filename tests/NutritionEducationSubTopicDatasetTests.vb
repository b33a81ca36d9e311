''' <summary>
''' Exercises the three linked tables of NutritionEducationSubTopicDataset: a topic, a sub-topic
''' under it and a counseling point under the sub-topic. The Add helpers pass parent rows rather
''' than IDs, so the dataset's relations fill the foreign keys, which the SQL checks then read as
''' NETop_ID and NESubTop_ID. One test loads the chain back through Get and Fill and walks it by
''' relation. The other checks that one Save writes all three levels and a later Save removes them.
''' </summary>
<Collection("Database")>
Public Class NutritionEducationSubTopicDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    ''' <summary>
    ''' The dataset's topic table is SubTopicNutritionEducationTopic, yet the delete check reads the
    ''' database table NutritionEducationTopic, so that is where these rows are stored.
    ''' </summary>
    Private Shared Function AddTopic(data As NutritionEducationSubTopicDataset) As NutritionEducationSubTopicDataset.SubTopicNutritionEducationTopicRow
        Return data.SubTopicNutritionEducationTopic.AddSubTopicNutritionEducationTopicRow(Guid.NewGuid(), "Breastfeeding", False, False, True, True, False, 1, "A",
            Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
    End Function

    Private Shared Function AddSubTopic(data As NutritionEducationSubTopicDataset, topic As NutritionEducationSubTopicDataset.SubTopicNutritionEducationTopicRow) As NutritionEducationSubTopicDataset.NutritionEducationSubTopicRow
        Return data.NutritionEducationSubTopic.AddNutritionEducationSubTopicRow(Guid.NewGuid(), topic, "Latch", 2, "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
    End Function

    Private Shared Function AddPoint(data As NutritionEducationSubTopicDataset, subTopic As NutritionEducationSubTopicDataset.NutritionEducationSubTopicRow) As NutritionEducationSubTopicDataset.NutritionEducationCounselingPointRow
        Return data.NutritionEducationCounselingPoint.AddNutritionEducationCounselingPointRow(Guid.NewGuid(), subTopic, "Positioning", 3, "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
    End Function

    <Fact>
    Public Sub GetAndFill_LoadTopicsSubTopicsAndCounselingPointsLinked()
        Dim saved As New NutritionEducationSubTopicDataset()
        Dim topic = AddTopic(saved)
        Dim subTopic = AddSubTopic(saved, topic)
        Dim point = AddPoint(saved, subTopic)
        saved.SaveNutritionEducationSubTopicDataset()

        Dim gotten As New NutritionEducationSubTopicDataset()
        Assert.Same(gotten, gotten.GetNutritionEducationSubTopic())
        Dim filled As New NutritionEducationSubTopicDataset()
        filled.FillNutritionEducationSubTopic()

        For Each loaded As NutritionEducationSubTopicDataset In {gotten, filled}
            Dim subTopics = loaded.SubTopicNutritionEducationTopic.FindByID(topic.ID).GetNutritionEducationSubTopicRows()
            ' Assert.Single requires exactly one child and returns it. The rows are reached only
            ' through the relation accessors, so a broken link between the tables shows up as no
            ' children.
            Assert.Equal(subTopic.ID, Assert.Single(subTopics).ID)
            Dim points = subTopics(0).GetNutritionEducationCounselingPointRows()
            Assert.Equal("Positioning", Assert.Single(points).Name)
            Assert.Equal(point.ID, points(0).ID)
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresParentsBeforeChildrenAndDeletesChildrenBeforeParents()
        Dim data As New NutritionEducationSubTopicDataset()
        Dim topic = AddTopic(data)
        Dim subTopic = AddSubTopic(data, topic)
        Dim point = AddPoint(data, subTopic)
        data.SaveNutritionEducationSubTopicDataset()
        ' The keys are copied now because a row's fields can no longer be read once it is deleted.
        Dim topicID As Guid = topic.ID, subTopicID As Guid = subTopic.ID, pointID As Guid = point.ID
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationSubTopic WHERE ID = @p0 AND NETop_ID = @p1", subTopicID, topicID)))
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationCounselingPoint WHERE ID = @p0 AND NESubTop_ID = @p1", pointID, subTopicID)))

        ' Rows are marked deleted parent first, the reverse of child before parent, and all three
        ' zero counts must still hold after the single Save.
        topic.Delete()
        subTopic.Delete()
        point.Delete()
        data.SaveNutritionEducationSubTopicDataset()
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationTopic WHERE ID = @p0", topicID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationSubTopic WHERE ID = @p0", subTopicID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationCounselingPoint WHERE ID = @p0", pointID)))
    End Sub

End Class
