''' <summary>
''' Saves growing seasons built with the dataset's typed Add methods, each with one county and one
''' agency header holding one detail. It loads them through Get and Fill for one state and checks
''' the children and which counties come back. The second test deletes the whole tree in one save.
''' The two Add helpers and SeasonStart are shared with the read-only dataset tests.
''' </summary>
<Collection("Database")>
Public Class FMGrowingSeasonDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)
    Friend Shared ReadOnly SeasonStart As New DateTimeOffset(2024, 6, 1, 8, 0, 0, TimeSpan.FromHours(-7))

    Friend Shared Function AddSeason(data As FMGrowingSeasonDataset) As FMGrowingSeasonDataset.FMGrowingSeasonRow
        Return data.FMGrowingSeason.AddFMGrowingSeasonRow(Guid.NewGuid(), 5, 2.5D, 20, 1000D, 80D, 5D, 800D, 40, False, True, True, True,
            False, Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp, "A", SeasonStart, SeasonStart, SeasonStart, SeasonStart.AddMonths(4),
            True, True, True, True, True, True)
    End Function

    ''' <summary>A season with one county, and one agency header with one detail.</summary>
    Friend Shared Function AddSeasonWithChildren(data As FMGrowingSeasonDataset, startingCouponNr As Integer) As FMGrowingSeasonDataset.FMGrowingSeasonRow
        Dim season = AddSeason(data)
        data.FMGrowingSeasonCounty.AddFMGrowingSeasonCountyRow(Guid.NewGuid(), season, Guid.NewGuid(), Stamp, 31)
        Dim header = data.FMAgencyGrowingSeasonHeader.AddFMAgencyGrowingSeasonHeaderRow(Guid.NewGuid(), season, Guid.NewGuid())
        ' The detail covers 100 coupon numbers, from startingCouponNr to startingCouponNr + 99, so
        ' 3001 gives 3001 to 3100.
        data.FMAgencyGrowingSeasonDetail.AddFMAgencyGrowingSeasonDetailRow(Guid.NewGuid(), header, startingCouponNr, startingCouponNr + 99)
        Return season
    End Function

    <Fact>
    Public Sub GetAndFill_LoadSeasonsWithTheirChildrenAndTheCountiesOfOneState()
        Dim saved As New FMGrowingSeasonDataset()
        Dim season = AddSeasonWithChildren(saved, 1001)
        saved.SaveFMGrowingSeasonDataset()
        ' A random county number makes a clash with county rows already in the shared table
        ' unlikely; Next excludes its upper bound. The NM county at the next number must be left
        ' out by the state filter.
        Dim askedCounty As Integer = New Random().Next(100000, 999999)
        Sql.Execute("INSERT INTO County (CountyNr, CountyNm, State) VALUES (@p0, @p1, @p2)", askedCounty, "Adams", "CO")
        Sql.Execute("INSERT INTO County (CountyNr, CountyNm, State) VALUES (@p0, @p1, @p2)", askedCounty + 1, "Bernalillo", "NM")

        Dim gotten As New FMGrowingSeasonDataset()
        Assert.Same(gotten, gotten.GetFMGrowingSeason("CO"))
        Dim filled As New FMGrowingSeasonDataset()
        filled.FillFMGrowingSeason("CO")

        For Each loaded As FMGrowingSeasonDataset In {gotten, filled}
            Dim loadedSeason = loaded.FMGrowingSeason.FindByID(season.ID)
            Assert.Equal(2.5D, loadedSeason.PricePerCheckAmt)
            ' Assert.Equal on DateTimeOffset compares the instant, not the offset, so this check
            ' passes even if the offset read back differs.
            Assert.Equal(SeasonStart, loadedSeason.SeasonStartDt)
            Assert.Equal(31, loadedSeason.GetFMGrowingSeasonCountyRows().Single().CountyNr)
            Dim header = loadedSeason.GetFMAgencyGrowingSeasonHeaderRows().Single()
            Assert.Equal(1001, header.GetFMAgencyGrowingSeasonDetailRows().Single().StartingCouponNr)
            Assert.Equal("Adams", loaded.CountyReadOnly.Single(Function(county) county.CountyNr = askedCounty).CountyNm)
            Assert.DoesNotContain(loaded.CountyReadOnly, Function(county) county.CountyNr = askedCounty + 1)
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresSeasonWithChildrenThenDeletesThemTogether()
        Dim data As New FMGrowingSeasonDataset()
        Dim season = AddSeasonWithChildren(data, 2001)
        data.SaveFMGrowingSeasonDataset()
        ' After AcceptChanges the rows are Unchanged, so a later Delete marks them Deleted and the
        ' save removes them from the database; on a row still Added, Delete would only drop it
        ' from the table.
        data.AcceptChanges()
        Dim seasonID As Guid = season.ID
        ' The header ID is kept while the rows are still readable, for the final check on details.
        Dim headerID As Guid = season.GetFMAgencyGrowingSeasonHeaderRows().Single().ID
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM FMGrowingSeason WHERE ID = @p0", seasonID)))
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM FMGrowingSeasonCounty WHERE FMGS_ID = @p0 AND CountyNr = 31", seasonID)))
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM FMAgencyGrowingSeasonHeader WHERE ID = @p0 AND FMGS_ID = @p1", headerID, seasonID)))
        Assert.Equal(2001, CInt(Sql.Scalar("SELECT StartingCouponNr FROM FMAgencyGrowingSeasonDetail WHERE FMAGSH_ID = @p0", headerID)))

        ' The dataset's relations carry no constraints, so children are deleted explicitly.
        For Each header In season.GetFMAgencyGrowingSeasonHeaderRows()
            ' Each Get...Rows call returns a new array, so deleting rows inside the loop does not
            ' disturb the iteration.
            For Each detail In header.GetFMAgencyGrowingSeasonDetailRows()
                detail.Delete()
            Next
            header.Delete()
        Next
        For Each county In season.GetFMGrowingSeasonCountyRows()
            county.Delete()
        Next
        season.Delete()
        data.SaveFMGrowingSeasonDataset()
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM FMGrowingSeason WHERE ID = @p0", seasonID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM FMGrowingSeasonCounty WHERE FMGS_ID = @p0", seasonID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM FMAgencyGrowingSeasonHeader WHERE FMGS_ID = @p0", seasonID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM FMAgencyGrowingSeasonDetail WHERE FMAGSH_ID = @p0", headerID)))
    End Sub

End Class
