''' <summary>
''' Calls DataUtility methods against the shared database and checks their effects with direct SQL.
''' The calls covered are a lookup of food instruments by a comma-separated ID list, a per-clinic
''' count update, a multi-statement merge that must commit all or nothing, and a roster save that
''' returns how many IDs it made.
''' </summary>
<Collection("Database")>
Public Class DataUtilityTests

    <Fact>
    Public Sub GetFIsByFI_IDs_ReturnsTheListedFIs()
        Dim first As Guid = Guid.NewGuid(), second As Guid = Guid.NewGuid(), unlisted As Guid = Guid.NewGuid()
        Sql.Execute("INSERT INTO FoodInstrument (ID) VALUES (@p0)", first)
        Sql.Execute("INSERT INTO FoodInstrument (ID) VALUES (@p0)", second)
        Sql.Execute("INSERT INTO FoodInstrument (ID) VALUES (@p0)", unlisted)

        Dim fis As DataTable = New DataUtility().GetFIsByFI_IDs(first.ToString() & "," & second.ToString())

        ' Both sides are sorted, since the test does not rely on the order of the returned rows;
        ' the unlisted third instrument must not appear.
        Assert.Equal({first, second}.OrderBy(Function(id) id), fis.Rows.Cast(Of DataRow)().Select(Function(row) CType(row("ID"), Guid)).OrderBy(Function(id) id))
    End Sub

    <Fact>
    Public Sub UpdateFINumbersIssued_StoresTheClinicsCount()
        Dim clinic As Guid = Sql.NewClinic()
        Dim other As Guid = Sql.NewClinic()

        Call New DataUtility().UpdateFINumbersIssued(clinic, 3)

        Assert.Equal(3, CInt(Sql.Scalar("SELECT NumFIsIssued FROM Clinic WHERE ID = @p0", clinic)))
        ' The second clinic must still read DBNull, which shows the update reached only the clinic
        ' it was given.
        Assert.Equal(DBNull.Value, Sql.Scalar("SELECT NumFIsIssued FROM Clinic WHERE ID = @p0", other))
    End Sub

    <Fact>
    Public Sub MergeBenefitFamilyData_CommitsEveryStatement()
        Dim first As Guid = Guid.NewGuid(), second As Guid = Guid.NewGuid()

        Call New DataUtility().MergeBenefitFamilyData(
            "INSERT INTO Clinic (ID, NumFIsIssued) VALUES ('" & first.ToString() & "', 1); " &
            "INSERT INTO Clinic (ID, NumFIsIssued) VALUES ('" & second.ToString() & "', 2);")

        Assert.Equal(2, CInt(Sql.Scalar("SELECT count(*) FROM Clinic WHERE ID IN (@p0, @p1)", first, second)))
    End Sub

    <Fact>
    Public Sub MergeBenefitFamilyData_FailingStatementRollsBackTheEarlierOnes()
        Dim first As Guid = Guid.NewGuid()

        ' Both statements insert the same ID. The test expects that to make the call throw
        ' SqlException and then finds no row with that ID, so the first insert was undone too.
        Assert.Throws(Of SqlException)(Sub() Call New DataUtility().MergeBenefitFamilyData(
            "INSERT INTO Clinic (ID) VALUES ('" & first.ToString() & "'); " &
            "INSERT INTO Clinic (ID) VALUES ('" & first.ToString() & "');"))

        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM Clinic WHERE ID = @p0", first)))
    End Sub

    <Fact>
    Public Sub SaveClinicRoster_ReturnsHowManyIDsWereMade()
        Dim clinic As Guid = Sql.NewClinic()

        Dim made As Integer = New DataUtility().SaveClinicRoster("Roster", 4, clinic, Guid.NewGuid())

        Assert.Equal(4, made)
        Assert.Equal(made, CInt(Sql.Scalar("SELECT count(*) FROM ForwardFacingID WHERE Cln_ID = @p0 AND TypeNm = @p1", clinic, "Roster")))
    End Sub

End Class
