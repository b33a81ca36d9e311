''' <summary>
''' Round-trips wait-list criteria rows through WaitlistDataset. AddCriteria fills every column by
''' position, and tests then adjust single fields. The rows are saved with SaveWaitlistDataset and
''' read back through GetWaitListsDataset, FillWaitListsDataset or direct SQL. Offsets are compared
''' as "o" strings, so the offset and all seven fractional digits are checked, not only the instant.
''' </summary>
<Collection("Database")>
Public Class WaitlistDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)
    ''' <summary>
    ''' AddTicks(4567) gives the fraction .0004567 with a -06:00 offset, and both must survive
    ''' storage.
    ''' </summary>
    Private Shared ReadOnly Recorded As DateTimeOffset = New DateTimeOffset(2024, 5, 1, 9, 30, 15, New TimeSpan(-6, 0, 0)).AddTicks(4567)
    Private Shared ReadOnly Effective As New DateTimeOffset(2024, 7, 1, 0, 0, 0, New TimeSpan(2, 0, 0))

    ''' <summary>A criteria row for infants and pregnant women at priority 1 and 4; the caller changes what it needs.</summary>
    Private Shared Function AddCriteria(data As WaitlistDataset, incomeLevel As Short) As WaitlistDataset.WaitListCriteriaRow
        ' Leaving out Nothing and the income level, the twelve boolean arguments match, in order,
        ' the twelve flags the load test expects. The end date is one year after Effective.
        Return data.WaitListCriteria.AddWaitListCriteriaRow(Guid.NewGuid(), Guid.NewGuid(), True, False, Nothing, True, False, False, incomeLevel,
            True, False, False, True, False, False, False, Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp, Recorded, Effective, Effective.AddYears(1))
    End Function

    <Fact>
    Public Sub GetAndFill_LoadCriteriaWithTheirFlagsAndDates()
        Dim saved As New WaitlistDataset()
        Dim infants = AddCriteria(saved, 3)
        Dim children = AddCriteria(saved, 1)
        ' The second row becomes a child with an age code and priority 7 and clears three nullable
        ' columns, so the load must tell set values from nulls.
        children.InfantIn = False
        children.ChildIn = True
        children.ChildAgeCd = "C2"
        children.Priority7In = True
        children.SetIncomeLevelNrNull()
        children.SetLA_IDNull()
        children.SetEndDtNull()
        saved.SaveWaitlistDataset()

        Dim gotten As New WaitlistDataset()
        Assert.Same(gotten, gotten.GetWaitListsDataset())
        Dim filled As New WaitlistDataset()
        filled.FillWaitListsDataset()

        For Each loaded As WaitlistDataset In {gotten, filled}
            Dim first = loaded.WaitListCriteria.FindByID(infants.ID)
            ' The twelve flags are compared as one array, and its order must follow the flag order
            ' in AddCriteria.
            Assert.Equal({True, False, True, False, False, True, False, False, True, False, False, False},
                         {first.InfantIn, first.ChildIn, first.PregnantIn, first.BreastfeedingIn, first.NotBreastfeedingIn, first.Priority1In,
                          first.Priority2In, first.Priority3In, first.Priority4In, first.Priority5In, first.Priority6In, first.Priority7In})
            Assert.Equal(CShort(3), first.IncomeLevelNr)
            Assert.Equal(infants.LA_ID, first.LA_ID)
            Assert.Equal(Recorded.ToString("o"), first.RecordedDt.ToString("o"))
            Assert.Equal(Effective.AddYears(1).ToString("o"), first.EndDt.ToString("o"))
            Assert.Equal(Stamp, first.ModifyDt)

            Dim second = loaded.WaitListCriteria.FindByID(children.ID)
            Assert.Equal({False, True, True}, {second.InfantIn, second.ChildIn, second.Priority7In})
            Assert.Equal("C2", second.ChildAgeCd)
            Assert.True(second.IsIncomeLevelNrNull())
            Assert.True(second.IsLA_IDNull())
            Assert.True(second.IsEndDtNull())
            Assert.Equal(Effective.ToString("o"), second.EffectiveDt.ToString("o"))
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresAddedChangedAndDeletedCriteriaTogether()
        Dim data As New WaitlistDataset()
        Dim changed = AddCriteria(data, 2)
        Dim deleted = AddCriteria(data, 2)
        data.SaveWaitlistDataset()
        data.AcceptChanges()

        Dim added = AddCriteria(data, 5)
        changed.Priority2In = True
        changed.IncomeLevelNr = 4
        Dim deletedID As Guid = deleted.ID
        deleted.Delete()
        ' One save carries an insert, an update and a delete. The deleted key was copied before
        ' Delete because a deleted row's fields can't be read.
        data.SaveWaitlistDataset()

        ' The added row's income level 5 must be stored, along with the changed row's 4 and its
        ' Priority2In set to true.
        Assert.Equal(5, CInt(Sql.Scalar("SELECT IncomeLevelNr FROM WaitListCriteria WHERE ID = @p0", added.ID)))
        Assert.Equal(4, CInt(Sql.Scalar("SELECT IncomeLevelNr FROM WaitListCriteria WHERE ID = @p0", changed.ID)))
        Assert.True(CBool(Sql.Scalar("SELECT Priority2In FROM WaitListCriteria WHERE ID = @p0", changed.ID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM WaitListCriteria WHERE ID = @p0", deletedID)))
    End Sub

End Class
