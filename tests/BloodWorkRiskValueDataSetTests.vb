''' <summary>
''' Saves blood risk values built with the typed Add method and loads them back through Get, which
''' must return the same dataset, and through Fill. It checks the decimal levels and a null on each
''' copy. The second test sends an insert, an edit and a delete in one save.
''' </summary>
<Collection("Database")>
Public Class BloodWorkRiskValueDataSetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)

    Private Shared Function AddRiskValue(data As BloodWorkRiskValueDataSet, bloodCd As String, level As Decimal) As BloodWorkRiskValueDataSet.BloodRiskValueRow
        ' Nine levels come from one base: base, +0.5, base, +0.8, +0.9, +1.1, -0.3, -0.2 and -0.1.
        ' For 11.2 that gives 11.2, 11.7, 11.2, 12.0, 12.1, 12.3, 10.9, 11.0 and 11.1, the values
        ' the load test expects.
        Return data.BloodRiskValue.AddBloodRiskValueRow(Guid.NewGuid(), bloodCd, "3000", "Y", level, level + 0.5D, level, level + 0.8D, level + 0.9D, level + 1.1D,
            level - 0.3D, level - 0.2D, level - 0.1D, Guid.NewGuid(), Stamp)
    End Function

    <Fact>
    Public Sub GetAndFill_LoadRiskValuesWithTheirDecimalLevels()
        Dim saved As New BloodWorkRiskValueDataSet()
        Dim hemoglobin = AddRiskValue(saved, "HGB", 11.2D)
        Dim hematocrit = AddRiskValue(saved, "HCT", 33.7D)
        hematocrit.SetInfantUnder5YearNrNull()
        saved.SaveBloodWorkRiskValueDataSet()

        Dim gotten As New BloodWorkRiskValueDataSet()
        Assert.Same(gotten, gotten.GetBloodRiskValueDataset())
        Dim filled As New BloodWorkRiskValueDataSet()
        filled.FillBloodRiskValueDataset()

        For Each loaded As BloodWorkRiskValueDataSet In {gotten, filled}
            Dim first = loaded.BloodRiskValue.FindByID(hemoglobin.ID)
            Assert.Equal("HGB", first.BloodCd)
            ' Decimal equality ignores trailing zeros, so the computed 12.0 matches 12D.
            Assert.Equal({11.2D, 11.7D, 11.2D, 12D, 12.1D, 12.3D, 10.9D, 11D, 11.1D},
                         {first.FirstTrimesterLevelNr, first.SecondTrimesterLevelNr, first.ThirdTrimesterLevelNr, first.PPUnder15LevelNr,
                          first.PPUnder18LevelNr, first.PPOver18LevelNr, first.InfantUnder1YearNr, first.InfantUnder2YearNr, first.InfantUnder5YearNr})
            Dim second = loaded.BloodRiskValue.FindByID(hematocrit.ID)
            ' These come from the 33.7 base: 33.7 + 0.5 = 34.2 and 33.7 - 0.3 = 33.4.
            Assert.Equal(34.2D, second.SecondTrimesterLevelNr)
            Assert.Equal(33.4D, second.InfantUnder1YearNr)
            Assert.True(second.IsInfantUnder5YearNrNull())
        Next
    End Sub

    <Fact>
    Public Sub Save_StoresAddedChangedAndDeletedRowsInOneCall()
        Dim data As New BloodWorkRiskValueDataSet()
        Dim changed = AddRiskValue(data, "HGB", 10.5D)
        Dim deleted = AddRiskValue(data, "HGB", 10.8D)
        data.SaveBloodWorkRiskValueDataSet()
        data.AcceptChanges()

        Dim added = AddRiskValue(data, "HCT", 32.9D)
        changed.ThirdTrimesterLevelNr = 10.4D
        Dim deletedID As Guid = deleted.ID
        deleted.Delete()
        data.SaveBloodWorkRiskValueDataSet()

        ' The added row's first-trimester level is its base value, 32.9.
        Assert.Equal(32.9D, CDec(Sql.Scalar("SELECT FirstTrimesterLevelNr FROM BloodRiskValue WHERE ID = @p0", added.ID)))
        Assert.Equal(10.4D, CDec(Sql.Scalar("SELECT ThirdTrimesterLevelNr FROM BloodRiskValue WHERE ID = @p0", changed.ID)))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM BloodRiskValue WHERE ID = @p0", deletedID)))
    End Sub

End Class
