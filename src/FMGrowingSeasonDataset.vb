' Loads five related tables of the dataset from the database and writes the user's changes to four
' of them back. The four growing-season and agency tables are always read in full, while the
' county lookup table is narrowed to a single state by the abbreviation passed in. Every load and
' save step creates its own table adapter, uses it, then closes its connection and disposes it, so
' no adapter outlives the method that made it. Saving works in two passes, removing deleted rows
' first and then writing new and changed rows, with the tables taken in opposite orders in each
' pass.
Imports TALMEBEX.Services.SystemAdministration.Datasets.FMGrowingSeasonDatasetTableAdapters

Partial Class FMGrowingSeasonDataset

    ''' <summary>
    ''' Fills the tables of this same dataset instance and returns it, so a caller can bind it
    ''' straight away. Rows already in the tables are not cleared here first.
    ''' </summary>
    Public Function GetFMGrowingSeason(ByVal stateAbbreviation As String) As DataSet

        ' Each block follows the same pattern: create an adapter, fill one table, close its
        ' connection and dispose of it before the next block starts.
        Dim aFMGrowingSeasonTableAdapter As New FMGrowingSeasonTableAdapter
        aFMGrowingSeasonTableAdapter.FillFMGrowingSeasonDataset(Me.FMGrowingSeason)
        aFMGrowingSeasonTableAdapter.Connection.Close()
        aFMGrowingSeasonTableAdapter.Dispose()

        Dim aFMGrowingSeasonCountyTableAdapter As New FMGrowingSeasonCountyTableAdapter
        aFMGrowingSeasonCountyTableAdapter.FillFMGrowingSeasonCounty(Me.FMGrowingSeasonCounty)
        aFMGrowingSeasonCountyTableAdapter.Connection.Close()
        aFMGrowingSeasonCountyTableAdapter.Dispose()

        Dim aFMAgencyGrowingSeasonHeaderTableAdapter As New FMAgencyGrowingSeasonHeaderTableAdapter
        aFMAgencyGrowingSeasonHeaderTableAdapter.FillFMAgencyGrowingSeasonHeader(Me.FMAgencyGrowingSeasonHeader)
        aFMAgencyGrowingSeasonHeaderTableAdapter.Connection.Close()
        aFMAgencyGrowingSeasonHeaderTableAdapter.Dispose()

        Dim aFMAgencyGrowingSeasonDetailTableAdapter As New FMAgencyGrowingSeasonDetailTableAdapter
        aFMAgencyGrowingSeasonDetailTableAdapter.FillFMAgencyGrowingSeasonDetail(Me.FMAgencyGrowingSeasonDetail)
        aFMAgencyGrowingSeasonDetailTableAdapter.Connection.Close()
        aFMAgencyGrowingSeasonDetailTableAdapter.Dispose()

        Dim aCountyReadOnlyTableAdapter As New CountyReadOnlyTableAdapter
        ' Only this table depends on the argument. For an abbreviation that matches nothing, the
        ' county table is left without new rows while the other four tables still load.
        aCountyReadOnlyTableAdapter.GetCountyListByState(Me.CountyReadOnly, stateAbbreviation)
        aCountyReadOnlyTableAdapter.Connection.Close()
        aCountyReadOnlyTableAdapter.Dispose()

        ' Returns Me as a DataSet, so the result is this object and not a copy.
        Return Me
    End Function

    ''' <summary>
    ''' Does the same loading as GetFMGrowingSeason but returns nothing, for callers that already
    ''' hold the dataset; keep the two methods in step when either one changes.
    ''' </summary>
    Public Sub FillFMGrowingSeason(ByVal stateAbbreviation As String)

        Dim aFMGrowingSeasonTableAdapter As New FMGrowingSeasonTableAdapter
        aFMGrowingSeasonTableAdapter.FillFMGrowingSeasonDataset(Me.FMGrowingSeason)
        aFMGrowingSeasonTableAdapter.Connection.Close()
        aFMGrowingSeasonTableAdapter.Dispose()

        Dim aFMGrowingSeasonCountyTableAdapter As New FMGrowingSeasonCountyTableAdapter
        aFMGrowingSeasonCountyTableAdapter.FillFMGrowingSeasonCounty(Me.FMGrowingSeasonCounty)
        aFMGrowingSeasonCountyTableAdapter.Connection.Close()
        aFMGrowingSeasonCountyTableAdapter.Dispose()

        Dim aFMAgencyGrowingSeasonHeaderTableAdapter As New FMAgencyGrowingSeasonHeaderTableAdapter
        aFMAgencyGrowingSeasonHeaderTableAdapter.FillFMAgencyGrowingSeasonHeader(Me.FMAgencyGrowingSeasonHeader)
        aFMAgencyGrowingSeasonHeaderTableAdapter.Connection.Close()
        aFMAgencyGrowingSeasonHeaderTableAdapter.Dispose()

        Dim aFMAgencyGrowingSeasonDetailTableAdapter As New FMAgencyGrowingSeasonDetailTableAdapter
        aFMAgencyGrowingSeasonDetailTableAdapter.FillFMAgencyGrowingSeasonDetail(Me.FMAgencyGrowingSeasonDetail)
        aFMAgencyGrowingSeasonDetailTableAdapter.Connection.Close()
        aFMAgencyGrowingSeasonDetailTableAdapter.Dispose()

        Dim aCountyReadOnlyTableAdapter As New CountyReadOnlyTableAdapter
        aCountyReadOnlyTableAdapter.GetCountyListByState(Me.CountyReadOnly, stateAbbreviation)
        aCountyReadOnlyTableAdapter.Connection.Close()
        aCountyReadOnlyTableAdapter.Dispose()
    End Sub

    ''' <summary>
    ''' Overridable so a derived dataset can replace the whole save sequence. Rows that are
    ''' unchanged are never sent.
    ''' </summary>
    Public Overridable Sub SaveFMGrowingSeasonDataset()
        Dim aFMGrowingSeasonTableAdapter As New FMGrowingSeasonTableAdapter
        Dim aFMGrowingSeasonCountyTableAdapter As New FMGrowingSeasonCountyTableAdapter
        Dim aFMAgencyGrowingSeasonHeaderTableAdapter As New FMAgencyGrowingSeasonHeaderTableAdapter
        Dim aFMAgencyGrowingSeasonDetailTableAdapter As New FMAgencyGrowingSeasonDetailTableAdapter
        Dim rows() As DataRow

        ' Passing Nothing for both the filter and the sort keeps every row, and the state flag
        ' limits the result to rows marked deleted. The deletions run detail, header, county, then
        ' growing season.
        rows = Me.FMAgencyGrowingSeasonDetail.Select(Nothing, Nothing, DataViewRowState.Deleted)
        aFMAgencyGrowingSeasonDetailTableAdapter.Update(rows)

        rows = Me.FMAgencyGrowingSeasonHeader.Select(Nothing, Nothing, DataViewRowState.Deleted)
        aFMAgencyGrowingSeasonHeaderTableAdapter.Update(rows)

        rows = Me.FMGrowingSeasonCounty.Select(Nothing, Nothing, DataViewRowState.Deleted)
        aFMGrowingSeasonCountyTableAdapter.Update(rows)

        rows = Me.FMGrowingSeason.Select(Nothing, Nothing, DataViewRowState.Deleted)
        aFMGrowingSeasonTableAdapter.Update(rows)

        ' New and changed rows are then written in the reverse table order: growing season,
        ' county, header, detail. If one sequence is reordered, the other must be reordered to
        ' match.
        rows = Me.FMGrowingSeason.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        aFMGrowingSeasonTableAdapter.Update(rows)
        ' This adapter is closed only after both of its passes, because it is used once for
        ' deletions and again here.
        aFMGrowingSeasonTableAdapter.Connection.Close()
        aFMGrowingSeasonTableAdapter.Dispose()
        aFMGrowingSeasonTableAdapter = Nothing

        rows = Me.FMGrowingSeasonCounty.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        aFMGrowingSeasonCountyTableAdapter.Update(rows)
        aFMGrowingSeasonCountyTableAdapter.Connection.Close()
        aFMGrowingSeasonCountyTableAdapter.Dispose()
        aFMGrowingSeasonCountyTableAdapter = Nothing

        rows = Me.FMAgencyGrowingSeasonHeader.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        aFMAgencyGrowingSeasonHeaderTableAdapter.Update(rows)
        aFMAgencyGrowingSeasonHeaderTableAdapter.Connection.Close()
        aFMAgencyGrowingSeasonHeaderTableAdapter.Dispose()
        aFMAgencyGrowingSeasonHeaderTableAdapter = Nothing

        ' The detail table is the last one written. Its adapter is not set to Nothing, but the
        ' method ends right after this.
        rows = Me.FMAgencyGrowingSeasonDetail.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        aFMAgencyGrowingSeasonDetailTableAdapter.Update(rows)
        aFMAgencyGrowingSeasonDetailTableAdapter.Connection.Close()
        aFMAgencyGrowingSeasonDetailTableAdapter.Dispose()

    End Sub

End Class
