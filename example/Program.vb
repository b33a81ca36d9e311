' The library's example caller: saves an organization named on the command line, then lists every organization.
' Start the SQL Server stand-in first: dotnet run --project stubs/SqlServer
' Then: dotnet run --project example -- "Name" "City"
Module Program

    Sub Main(args As String())
        If args.Length < 2 Then
            Console.WriteLine("usage: dotnet run --project example -- ""Name"" ""City""")
            Return
        End If

        Dim staff As Guid = Guid.NewGuid()
        Dim data As New OrganizationDataset()
        Dim organization As OrganizationDataset.OrganizationRow = data.Organization.NewOrganizationRow()
        organization.ID = Guid.NewGuid()
        organization.Name = args(0)
        organization.City = args(1)
        organization.OrganizationTypeCd = "LA"
        organization.State = "CO"
        organization.ZipCode = "80202"
        organization.CountyNm = "Denver"
        organization.Status = "A"
        organization.InsertStfpID = staff
        organization.InsertDt = Date.Now
        organization.ModifyStfpID = staff
        organization.ModifyDt = Date.Now
        data.Organization.AddOrganizationRow(organization)
        data.SaveOrganizationDataset()

        Dim loaded As New OrganizationDataset()
        loaded.GetOrganizationDataset()
        For Each row As OrganizationDataset.OrganizationRow In loaded.Organization
            Console.WriteLine("{0} ({1})", row.Name, row.City)
        Next
    End Sub

End Module
