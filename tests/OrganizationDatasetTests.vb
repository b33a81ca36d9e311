''' <summary>
''' Saves organizations and their clinic links through OrganizationDataset, then checks them after
''' reloading or with direct SQL. Each link is added with its organization row as the parent and a
''' clinic made by Sql.NewClinic. Because of that, the link's Org_ID follows the organization's ID.
''' The save test calls AcceptChanges after each save before making the next edit, so every save
''' carries only the newest changes.
''' </summary>
<Collection("Database")>
Public Class OrganizationDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    Private Shared Function AddOrganization(data As OrganizationDataset, name As String) As OrganizationDataset.OrganizationRow
        ' Only the name varies. The fixed strings and the many Nothing arguments fill the other
        ' columns, and each call makes new IDs.
        Return data.Organization.AddOrganizationRow(Guid.NewGuid(), name, "LA", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, "Denver", "CO", "80202", Nothing, "Denver", "A", Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp)
    End Function

    Private Shared Function AddLink(data As OrganizationDataset, organization As OrganizationDataset.OrganizationRow) As OrganizationDataset.ClinicOrganizationRow
        ' Sql.NewClinic inserts a clinic row first, so the link refers to a clinic ID that exists
        ' in the database.
        Return data.ClinicOrganization.AddClinicOrganizationRow(Guid.NewGuid(), Sql.NewClinic(), organization, Guid.NewGuid(), Stamp)
    End Function

    <Fact>
    Public Sub GetAndFill_LoadOrganizationsWithTheirClinicLinks()
        Dim saved As New OrganizationDataset()
        Dim linked = AddOrganization(saved, "North")
        Dim alone = AddOrganization(saved, "South")
        AddLink(saved, linked)
        AddLink(saved, linked)
        saved.SaveOrganizationDataset()

        Dim gotten As New OrganizationDataset()
        Assert.Same(gotten, gotten.GetOrganizationDataset())
        Dim filled As New OrganizationDataset()
        filled.FillOrganizationDataset()

        For Each loaded As OrganizationDataset In {gotten, filled}
            Assert.Equal("North", loaded.Organization.FindByID(linked.ID).Name)
            ' North got two links and South got none, so the relation must give 2 rows for North
            ' and an empty array for South.
            Assert.Equal(2, loaded.Organization.FindByID(linked.ID).GetClinicOrganizationRows().Length)
            Assert.Empty(loaded.Organization.FindByID(alone.ID).GetClinicOrganizationRows())
            Assert.Equal(Stamp, loaded.Organization.FindByID(alone.ID).InsertDt)
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresNewRowsThenAnEditThenDeletesParentAndChildTogether()
        Dim data As New OrganizationDataset()
        Dim organization = AddOrganization(data, "East")
        Dim link = AddLink(data, organization)
        data.SaveOrganizationDataset()
        data.AcceptChanges()
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM ClinicOrganization WHERE ID = @p0 AND Org_ID = @p1", link.ID, organization.ID)))

        organization.City = "Boulder"
        data.SaveOrganizationDataset()
        data.AcceptChanges()
        Assert.Equal("Boulder", CStr(Sql.Scalar("SELECT City FROM Organization WHERE ID = @p0", organization.ID)))

        Dim organizationID As Guid = organization.ID
        ' The child link is deleted before its organization. Afterwards neither the organization
        ' nor any link pointing at its ID may remain.
        link.Delete()
        organization.Delete()
        data.SaveOrganizationDataset()
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM Organization WHERE ID = @p0", organizationID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM ClinicOrganization WHERE Org_ID = @p0", organizationID)))
    End Sub

End Class
