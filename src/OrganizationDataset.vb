Imports System.Data.SqlClient

Partial Class OrganizationDataset

    ''' <summary>
    ''' Fills this instance and returns it, so callers get the same object, not a copy.
    ''' </summary>
    Public Function GetOrganizationDataset() As DataSet

        Dim organizationTA As New OrganizationDatasetTableAdapters.OrganizationTableAdapter()
        Dim clinicOrgTA As New OrganizationDatasetTableAdapters.ClinicOrganizationTableAdapter

        organizationTA.GetOrganizations(Me.Organization)
        clinicOrgTA.GetClinicOrganizations(Me.ClinicOrganization)

        Return Me

    End Function

    Public Sub FillOrganizationDataset()

        Dim organizationTA As New OrganizationDatasetTableAdapters.OrganizationTableAdapter()
        Dim clinicOrgTA As New OrganizationDatasetTableAdapters.ClinicOrganizationTableAdapter()

        organizationTA.GetOrganizations(Me.Organization)
        clinicOrgTA.GetClinicOrganizations(Me.ClinicOrganization)

    End Sub

    Public Overridable Sub SaveOrganizationDataset()

        ' Note: be sure to keep the save logic of parent/child records intact.

        ' Table Adapters for Organization and ClinicOrganization tables
        Dim orgTA As New OrganizationDatasetTableAdapters.OrganizationTableAdapter()
        Dim clinicOrgTA As New OrganizationDatasetTableAdapters.ClinicOrganizationTableAdapter()

        Dim drr() As DataRow

        ' need to do deletes first, parent table will throw exception
        ' if child tables have deleted rows still

        ' save child rows that are marked for delete
        drr = Me.ClinicOrganization.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' If no rows are selected, nothing is sent to the database.
        clinicOrgTA.Update(drr)

        ' save parent rows marked for delete
        drr = Me.Organization.Select(Nothing, Nothing, DataViewRowState.Deleted)
        orgTA.Update(drr)

        ' update parent table where rows were inserted or updated
        drr = Me.Organization.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
        ' ModifiedCurrent picks the current version of edited rows. Deleted rows were already sent
        ' above, so each row is saved only once.
        orgTA.Update(drr)

        ' update child tables with changes or inserts
        drr = Me.ClinicOrganization.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
        ' Links are saved last so that any organization they point to through Org_ID has already
        ' been inserted by the step above.
        clinicOrgTA.Update(drr)

    End Sub

End Class
