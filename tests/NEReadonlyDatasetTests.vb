''' <summary>
''' Builds a nutrition-education topic tree and a class straight in the database, fills the
''' read-only dataset, and checks that all five tables loaded. It also checks that the relations
''' lead from a topic to its subtopic, counseling point and pamphlet. The module below writes those
''' rows with plain SQL and returns each new ID so the next level can point at it.
''' </summary>
<Collection("Database")>
Public Class NEReadonlyDatasetTests

    <Fact>
    Public Sub Fill_LoadsAllFiveTablesAndTheRelationsReachTheChildren()
        Dim topic As Guid = NutritionEducationRows.Topic("Breakfast")
        Dim subTopic As Guid = NutritionEducationRows.SubTopic(topic, "Cereal")
        Dim point As Guid = NutritionEducationRows.CounselingPoint(subTopic, "Choose whole grain")
        Dim pamphlet As Guid = NutritionEducationRows.Pamphlet(topic, "Morning meals")
        Dim nutritionClass As Guid = Guid.NewGuid()
        ' The display sequence is passed as a Short and compared as a Short at the end, so
        ' Assert.Equal sees the same type on both sides.
        Sql.Execute("INSERT INTO NutritionEducationClass (ID, LA_ID, Name, DisplaySeqNr, Status) VALUES (@p0, NULL, @p1, @p2, @p3)",
            nutritionClass, "Cooking on a budget", CShort(300), "A")

        Dim data As New NEReadonlyDataset()
        data.FillNutritionEducationDataset()

        Dim topicRow = data.NETopicReadOnly.FindByID(topic)
        Assert.Equal("Breakfast", topicRow.Name)
        Assert.Equal(subTopic, Assert.Single(topicRow.GetNESubTopicReadOnlyRows()).ID)
        ' The counseling point is reached through two relations, topic to subtopic and then
        ' subtopic to point.
        Assert.Equal(point, Assert.Single(topicRow.GetNESubTopicReadOnlyRows()(0).GetNECounselingPointReadOnlyRows()).ID)
        Assert.Equal("Choose whole grain", data.NECounselingPointReadOnly.FindByID(point).Name)
        Dim pamphletRow = Assert.Single(topicRow.GetNEPamphletReadOnlyRows())
        Assert.Equal(pamphlet, pamphletRow.ID)
        Assert.True(pamphletRow.IsLA_IDNull())
        Assert.Equal(CShort(300), data.NEClassReadOnly.FindByID(nutritionClass).DisplaySeqNr)
    End Sub

End Class

''' <summary>Nutrition-education rows made straight in the database, for the read-only datasets to load.</summary>
Public Module NutritionEducationRows

    Private ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    ''' <summary>A topic for infants and pregnant women.</summary>
    Public Function Topic(name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' Parameters are reused: @p2 (True) fills InfantIn and PregnantIn, and @p3 (False) fills
        ' the other three flags. @p6 and @p7 give the same staff ID and time to the insert and
        ' modify columns.
        Sql.Execute("INSERT INTO NutritionEducationTopic (ID, Name, InfantIn, ChildIn, PregnantIn, BreastfeedingIn, NotBreastfeedingIn, DisplaySeqNr, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
            "VALUES (@p0, @p1, @p2, @p3, @p2, @p3, @p3, @p4, @p5, @p6, @p7, @p6, @p7)", id, name, True, False, CByte(1), "A", Guid.NewGuid(), Stamp)
        Return id
    End Function

    Public Function SubTopic(topicID As Guid, name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' @p5 and @p6 each serve both the insert and the modify columns, for the staff ID and the
        ' time.
        Sql.Execute("INSERT INTO NutritionEducationSubTopic (ID, NETop_ID, Name, DisplaySeqNr, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
            "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p5, @p6)", id, topicID, name, CByte(2), "A", Guid.NewGuid(), Stamp)
        Return id
    End Function

    Public Function CounselingPoint(subTopicID As Guid, name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        Sql.Execute("INSERT INTO NutritionEducationCounselingPoint (ID, NESubTop_ID, Name, DisplaySeqNr, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
            "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p5, @p6)", id, subTopicID, name, CByte(3), "A", Guid.NewGuid(), Stamp)
        Return id
    End Function

    ''' <summary>A pamphlet of no local agency (LA_ID null).</summary>
    Public Function Pamphlet(topicID As Guid, name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        Sql.Execute("INSERT INTO NutritionEducationPamphlet (ID, NETop_ID, LA_ID, Name, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
            "VALUES (@p0, @p1, NULL, @p2, @p3, @p4, @p5, @p4, @p5)", id, topicID, name, "A", Guid.NewGuid(), Stamp)
        Return id
    End Function

End Module
