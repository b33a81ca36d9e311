''' <summary>
''' Checks the read-only NutritionEducationTopicsDataset, which loads five tables: topics,
''' sub-topics, counseling points, pamphlets and pamphlet items. The rows are written straight into
''' the database by NutritionEducationRows and Item, not through this dataset. The first test walks
''' all five tables through their relations and the CategoryID/TypeID key, after both Get and Fill.
''' The second test loads pamphlet items for one category only.
''' </summary>
<Collection("Database")>
Public Class NutritionEducationTopicsDatasetTests

    ''' <summary>
    ''' Inserts an item under the given category with a fresh TypeID and returns it. That TypeID,
    ''' together with the category, is the key FindByCategoryIDTypeID looks up. The description is
    ''' the name plus " handout", so "Video" yields "Video handout".
    ''' </summary>
    Private Shared Function Item(category As Guid, name As String) As Guid
        Dim type As Guid = Guid.NewGuid()
        Sql.Execute("INSERT INTO PamphletItem (CategoryID, Name, TypeID, DisplaySeqNr, Description) VALUES (@p0, @p1, @p2, @p3, @p4)",
            category, name, type, CShort(1), name & " handout")
        Return type
    End Function

    <Fact>
    Public Sub GetAndFill_LoadAllFiveTablesLinked()
        Dim topic As Guid = NutritionEducationRows.Topic("Snacks")
        Dim subTopic As Guid = NutritionEducationRows.SubTopic(topic, "Fruit")
        Dim point As Guid = NutritionEducationRows.CounselingPoint(subTopic, "Offer fruit daily")
        Dim pamphlet As Guid = NutritionEducationRows.Pamphlet(topic, "Healthy snacks")
        ' New category IDs keep these items apart from items made by any other test.
        Dim posters As Guid = Guid.NewGuid()
        Dim videos As Guid = Guid.NewGuid()
        Dim poster As Guid = Item(posters, "Poster")
        Dim video As Guid = Item(videos, "Video")

        Dim gotten As New NutritionEducationTopicsDataset()
        Assert.Same(gotten, gotten.GetNutritionEducationTopicsDataset())
        Dim filled As New NutritionEducationTopicsDataset()
        filled.FillNutritionEducationTopicsDataset()

        For Each loaded As NutritionEducationTopicsDataset In {gotten, filled}
            Dim topicRow = loaded.NutritionEducationTopicReadOnly.FindByID(topic)
            Assert.Equal("Snacks", topicRow.Name)
            Dim subTopicRow = Assert.Single(topicRow.GetNutritionEducationSubTopicReadOnlyRows())
            Assert.Equal(subTopic, subTopicRow.ID)
            Assert.Equal(point, Assert.Single(subTopicRow.GetNutritionEducationCounselingPointReadOnlyRows()).ID)
            Assert.Equal(pamphlet, Assert.Single(topicRow.GetNutritionEducationPamphletReadOnlyRows()).ID)
            Assert.Equal("Poster", loaded.PamphletItemsReadOnly.FindByCategoryIDTypeID(posters, poster).Name)
            Assert.Equal("Video handout", loaded.PamphletItemsReadOnly.FindByCategoryIDTypeID(videos, video).Description)
        Next
    End Sub

    <Fact>
    Public Sub PamphletItemsOfOneCategory_KeepOnlyThatCategorysItems()
        Dim topic As Guid = NutritionEducationRows.Topic("Iron")
        Dim leaflets As Guid = Guid.NewGuid()
        Dim others As Guid = Guid.NewGuid()
        Dim first As Guid = Item(leaflets, "Leaflet")
        Dim second As Guid = Item(leaflets, "Booklet")
        Item(others, "Magnet")

        Dim gotten As New NutritionEducationTopicsDataset()
        ' The category is passed in its string form. Topics still load in full; only the pamphlet
        ' item table is narrowed.
        Assert.Same(gotten, gotten.NutritionEducationTopicsPamphletItemsDataset(leaflets.ToString()))
        Dim filled As New NutritionEducationTopicsDataset()
        filled.FillNutritionEducationTopicsPamphletItemsDataset(leaflets.ToString())

        For Each loaded As NutritionEducationTopicsDataset In {gotten, filled}
            Assert.Equal("Iron", loaded.NutritionEducationTopicReadOnly.FindByID(topic).Name)
            ' Two of the three items share the leaflets category, and the Magnet item lies under
            ' another category and must be left out, giving a count of 2.
            Assert.Equal(2, loaded.PamphletItemsReadOnly.Count)
            Assert.NotNull(loaded.PamphletItemsReadOnly.FindByCategoryIDTypeID(leaflets, first))
            Assert.NotNull(loaded.PamphletItemsReadOnly.FindByCategoryIDTypeID(leaflets, second))
        Next
    End Sub

End Class
