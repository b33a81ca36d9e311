''' <summary>
''' Round-trips topic rows through NutritionEdTopicsDataset against the shared database. Each test
''' builds rows with AddTopic and writes them with SaveNutritionEducationTopicsDataset. It then
''' reads them back through a new dataset's Get or Fill method, or with direct SQL. Get is expected
''' to return the very instance it was called on, so one loop checks both loaders alike. Fresh GUID
''' keys keep these rows apart from rows written by other tests.
''' </summary>
<Collection("Database")>
Public Class NutritionEdTopicsDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    ''' <summary>
    ''' Only the name and status vary. Every flag, the number 3 and both audit stamps are fixed, and
    ''' each call makes new IDs.
    ''' </summary>
    Private Shared Function AddTopic(data As NutritionEdTopicsDataset, name As String, status As String) As NutritionEdTopicsDataset.NutritionEducationTopicRow
        Return data.NutritionEducationTopic.AddNutritionEducationTopicRow(Guid.NewGuid(), name, True, False, True, True, False, 3, status,
            Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
    End Function

    <Fact>
    Public Sub GetAndFill_LoadActiveTopicsOnly()
        Dim saved As New NutritionEdTopicsDataset()
        Dim active = AddTopic(saved, "Iron", "A")
        Dim inactive = AddTopic(saved, "Old iron", "I")
        saved.SaveNutritionEducationTopicsDataset()

        Dim gotten As New NutritionEdTopicsDataset()
        Assert.Same(gotten, gotten.GetNutritionEducationTopicsDataset())
        Dim filled As New NutritionEdTopicsDataset()
        filled.FillNutritionEducationTopicsDataset()

        For Each loaded As NutritionEdTopicsDataset In {gotten, filled}
            Assert.Equal("Iron", loaded.NutritionEducationTopic.FindByID(active.ID).Name)
            Assert.Equal(Stamp, loaded.NutritionEducationTopic.FindByID(active.ID).ModifyDt)
            ' The row saved with status "I" must be absent from both loads, while the "A" row
            ' comes back with its name and stamp.
            Assert.Null(loaded.NutritionEducationTopic.FindByID(inactive.ID))
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresAnAddAChangeAndADeleteInOneCall()
        Dim data As New NutritionEdTopicsDataset()
        Dim kept = AddTopic(data, "Calcium", "A")
        Dim gone = AddTopic(data, "Sugar", "A")
        data.SaveNutritionEducationTopicsDataset()

        Dim added = AddTopic(data, "Fiber", "A")
        kept.Name = "Calcium and dairy"
        ' ADO.NET throws when a field of a deleted row is read, so the key is copied before
        ' Delete.
        Dim goneID As Guid = gone.ID
        gone.Delete()
        data.SaveNutritionEducationTopicsDataset()

        Assert.Equal("Fiber", CStr(Sql.Scalar("SELECT Name FROM NutritionEducationTopic WHERE ID = @p0", added.ID)))
        Assert.Equal("Calcium and dairy", CStr(Sql.Scalar("SELECT Name FROM NutritionEducationTopic WHERE ID = @p0", kept.ID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM NutritionEducationTopic WHERE ID = @p0", goneID)))
    End Sub

End Class
