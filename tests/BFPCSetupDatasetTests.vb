''' <summary>
''' Saves counselor rows built with the dataset's typed Add methods and loads them back two ways,
''' through Get, which must return the same dataset, and through Fill. It then checks values, detail
''' rows and participant counts on each copy. The second test saves an insert, then an edit, then a
''' joint delete. The Database collection keeps xUnit from running these tests alongside the other
''' classes in it.
''' </summary>
<Collection("Database")>
Public Class BFPCSetupDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)
    ''' <summary>
    ''' Seven digits of extra ticks and a -7 hour offset mean that the later comparisons of
    ''' round-trip "o" strings fail if the database drops sub-second precision or the offset.
    ''' </summary>
    Private Shared ReadOnly Recorded As DateTimeOffset = New DateTimeOffset(2024, 5, 1, 9, 30, 15, TimeSpan.FromHours(-7)).AddTicks(1234567)
    Private Shared ReadOnly Effective As DateTimeOffset = New DateTimeOffset(2024, 6, 3, 8, 0, 0, TimeSpan.FromMinutes(330)).AddTicks(7654321)

    ''' <summary>
    ''' Only the city differs between counselors, and every key is a new Guid, so each call makes a
    ''' distinct row in the shared tables.
    ''' </summary>
    Private Shared Function AddCounselor(data As BFPCSetupDataset, city As String) As BFPCSetupDataset.BFPeerCounselorRow
        Return data.BFPeerCounselor.AddBFPeerCounselorRow(Guid.NewGuid(), Guid.NewGuid(), "EN", Nothing, Nothing, "303", "5550100", Nothing,
            Nothing, Nothing, Nothing, city, "80202", Nothing, Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp, Recorded)
    End Function

    Private Shared Function AddDetail(data As BFPCSetupDataset, counselor As BFPCSetupDataset.BFPeerCounselorRow) As BFPCSetupDataset.BFPeerCounselorDetailRow
        Dim detail = data.BFPeerCounselorDetail.AddBFPeerCounselorDetailRow(Guid.NewGuid(), counselor, Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp, Effective, Nothing)
        detail.SetDeactivationDtNull()
        Return detail
    End Function

    <Fact>
    Public Sub GetAndFill_LoadCounselorsWithTheirDetailsAndParticipantCounts()
        Dim saved As New BFPCSetupDataset()
        Dim counted = AddCounselor(saved, "Denver")
        Dim alone = AddCounselor(saved, "Pueblo")
        Dim detail = AddDetail(saved, counted)
        saved.SaveBFPCSetupDataset()
        For index As Integer = 1 To 3
            ' Three contacts point at the Denver counselor, and the load must report them as one
            ' participant count row holding 3.
            Sql.Execute("INSERT INTO BFPCContact (ID, BFPC_ID) VALUES (@p0, @p1)", Guid.NewGuid(), counted.ID)
        Next

        Dim gotten As New BFPCSetupDataset()
        Assert.Same(gotten, gotten.GetBFPCDataset())
        Dim filled As New BFPCSetupDataset()
        filled.FillBFPCDataset()

        For Each loaded As BFPCSetupDataset In {gotten, filled}
            Dim counselor = loaded.BFPeerCounselor.FindByID(counted.ID)
            Assert.Equal("Denver", counselor.City)
            Assert.Equal(Recorded.ToString("o"), counselor.RecordedDt.ToString("o"))
            Assert.Equal(3, counselor.GetParticipantCountRows().Single().ParticipantCountMember)
            Dim loadedDetail = counselor.GetBFPeerCounselorDetailRows().Single()
            Assert.Equal(detail.ID, loadedDetail.ID)
            Assert.Equal(Effective.ToString("o"), loadedDetail.EffectiveDt.ToString("o"))
            Assert.True(loadedDetail.IsDeactivationDtNull())
            ' The Pueblo counselor has no detail or contact, so both of its child collections must
            ' be empty rather than holding a zero count.
            Assert.Empty(loaded.BFPeerCounselor.FindByID(alone.ID).GetBFPeerCounselorDetailRows())
            Assert.Empty(loaded.BFPeerCounselor.FindByID(alone.ID).GetParticipantCountRows())
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresANewCounselorWithItsDetailThenAnEditThenDeletesBothTogether()
        Dim data As New BFPCSetupDataset()
        Dim counselor = AddCounselor(data, "Aurora")
        Dim detail = AddDetail(data, counselor)
        data.SaveBFPCSetupDataset()
        ' Marks the saved rows Unchanged, so the next save sends only the Notes edit as an update
        ' instead of inserting the rows again.
        data.AcceptChanges()
        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM BFPeerCounselorDetail WHERE ID = @p0 AND BFPeerCounselor_ID = @p1", detail.ID, counselor.ID)))

        counselor.Notes = "Evenings only"
        data.SaveBFPCSetupDataset()
        data.AcceptChanges()
        Assert.Equal("Evenings only", CStr(Sql.Scalar("SELECT Notes FROM BFPeerCounselor WHERE ID = @p0", counselor.ID)))

        ' The ID is read before Delete, since a deleted row's current values can no longer be
        ' read.
        Dim counselorID As Guid = counselor.ID
        detail.Delete()
        counselor.Delete()
        data.SaveBFPCSetupDataset()
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM BFPeerCounselor WHERE ID = @p0", counselorID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM BFPeerCounselorDetail WHERE BFPeerCounselor_ID = @p0", counselorID)))
    End Sub

End Class
