''' <summary>
''' Saves two seasons with children through the editable dataset, fills the read-only one, and
''' checks a season's start date and its local-agency detail through the relation.
''' </summary>
<Collection("Database")>
Public Class FMGrowingSeasonReadonlyDatasetTests

    <Fact>
    Public Sub Fill_LoadsSeasonsWithTheirLocalAgencyDetails()
        Dim saved As New FMGrowingSeasonDataset()
        Dim season = FMGrowingSeasonDatasetTests.AddSeasonWithChildren(saved, 3001)
        Dim other = FMGrowingSeasonDatasetTests.AddSeasonWithChildren(saved, 4001)
        saved.SaveFMGrowingSeasonDataset()
        Dim agencyID As Guid = season.GetFMAgencyGrowingSeasonHeaderRows().Single().LA_ID

        Dim loaded As New FMGrowingSeasonReadonlyDataset()
        loaded.FillFMGrowingSeasonReadonly()

        Dim loadedSeason = loaded.FMGrowingSeasonReadonly.FindByID(season.ID)
        Assert.Equal(FMGrowingSeasonDatasetTests.SeasonStart, loadedSeason.SeasonStartDt)
        Dim detail = loadedSeason.GetLAFMDetailRows().Single()
        Assert.Equal(agencyID, detail.LA_ID)
        Assert.Equal(3001, detail.StartingCouponNr)
        ' The ending number is the starting one plus 99, as AddSeasonWithChildren sets it: 3001 +
        ' 99 = 3100.
        Assert.Equal(3100, detail.EndingCouponNr)

        ' A detail whose season is not loaded stays in LAFMDetail, but no season reaches it.
        Dim otherID As Guid = other.ID
        ' Removing the row takes it out of the table entirely, rather than marking it deleted.
        loaded.FMGrowingSeasonReadonly.RemoveFMGrowingSeasonReadonlyRow(loaded.FMGrowingSeasonReadonly.FindByID(otherID))
        Assert.Equal(4001, loaded.LAFMDetail.Single(Function(row) row.FMGS_ID = otherID).StartingCouponNr)
        Assert.DoesNotContain(loaded.FMGrowingSeasonReadonly.SelectMany(Function(row) row.GetLAFMDetailRows()), Function(row) row.FMGS_ID = otherID)
    End Sub

End Class
