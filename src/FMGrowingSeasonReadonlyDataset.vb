' Fills the dataset's two read-only tables one after the other, each through a newly created table
' adapter that is closed and disposed before the next is created.
Partial Class FMGrowingSeasonReadonlyDataset

  Public Sub FillFMGrowingSeasonReadonly()
    Dim FMGrowingSeasonReadonlyTableAdapter As FMGrowingSeasonReadonlyDatasetTableAdapters.FMGrowingSeasonReadonlyTableAdapter = New FMGrowingSeasonReadonlyDatasetTableAdapters.FMGrowingSeasonReadonlyTableAdapter
    FMGrowingSeasonReadonlyTableAdapter.FillFMGrowingSeasonReadonly(FMGrowingSeasonReadonly)
    FMGrowingSeasonReadonlyTableAdapter.Connection.Close()
    FMGrowingSeasonReadonlyTableAdapter.Dispose()

    ' If the first fill throws, this second load never runs and LAFMDetail is left unloaded.
    Dim LAFMDetailTableAdapter As FMGrowingSeasonReadonlyDatasetTableAdapters.LAFMDetailTableAdapter = New FMGrowingSeasonReadonlyDatasetTableAdapters.LAFMDetailTableAdapter
    LAFMDetailTableAdapter.GetLAFMDetail(LAFMDetail)
    LAFMDetailTableAdapter.Connection.Close()
    LAFMDetailTableAdapter.Dispose()

  End Sub

End Class
