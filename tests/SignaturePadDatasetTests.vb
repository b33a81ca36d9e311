''' <summary>
''' Round-trips signature pad prompts through SignaturePadDataset; each prompt is keyed by a
''' signature type code and an output language code. Each test makes its own type codes with
''' NewCode, so rows from other tests stay out of the GetSignaturePadDatasetByCode filter. The
''' offsets use unusual time zones and sub-second ticks. They are compared as round-trip "o" strings
''' because DateTimeOffset equality looks only at the UTC instant, so a lost offset or a truncated
''' fraction would still pass a plain Assert.Equal.
''' </summary>
<Collection("Database")>
Public Class SignaturePadDatasetTests

    Private Shared ReadOnly Stamp As New Date(2024, 5, 1, 9, 30, 0)
    Private Shared ReadOnly Recorded As New DateTimeOffset(2024, 5, 1, 9, 30, 15, New TimeSpan(5, 30, 0))
    ''' <summary>
    ''' AddTicks(1234567) brings all seven fractional digits into play. The "o" form ends in
    ''' .1234567-07:00, so any rounding shows.
    ''' </summary>
    Private Shared ReadOnly Effective As DateTimeOffset = New DateTimeOffset(2024, 6, 1, 0, 0, 0, New TimeSpan(-7, 0, 0)).AddTicks(1234567)

    ''' <summary>A type or language code no other test uses (the database is shared).</summary>
    Private Shared Function NewCode() As String
        ' The N format gives 32 hex digits, and the first four allow 65,536 codes, so a clash
        ' between tests is unlikely but possible.
        Return Guid.NewGuid().ToString("N").Substring(0, 4)
    End Function

    Private Shared Function AddPrompt(data As SignaturePadDataset, type As String, language As String, text As String) As SignaturePadDataset.SignaturePadPromptRow
        ' The row is built with every offset filled, and EndDt is then cleared so each prompt
        ' starts without an end date.
        Dim prompt = data.SignaturePadPrompt.AddSignaturePadPromptRow(Guid.NewGuid(), type, language, text, Guid.NewGuid(), Stamp, Guid.NewGuid(), Stamp, Recorded, Effective, Effective)
        prompt.SetEndDtNull()
        Return prompt
    End Function

    <Fact>
    Public Sub GetAndFill_LoadPromptsOfEveryTypeAndLanguageWithTheirOffsets()
        Dim saved As New SignaturePadDataset()
        Dim typeA As String = NewCode(), typeB As String = NewCode()
        Dim prompts = {AddPrompt(saved, typeA, "EN", "Sign here"), AddPrompt(saved, typeA, "SP", "Firme aqui"),
                       AddPrompt(saved, typeB, "EN", "Initial here"), AddPrompt(saved, typeB, "SP", "Inicial aqui")}
        Dim ending As DateTimeOffset = New DateTimeOffset(2025, 12, 31, 23, 59, 59, New TimeSpan(9, 45, 0)).AddTicks(9876543)
        ' Only the fourth prompt gets an end date, so both loads must keep a null EndDt and a set
        ' one side by side.
        prompts(3).EndDt = ending
        saved.SaveSignaturePadDataset()

        Dim gotten As New SignaturePadDataset()
        Assert.Same(gotten, gotten.GetSignaturePadDataset())
        Dim filled As New SignaturePadDataset()
        filled.FillSignaturePadDataset()

        For Each loaded As SignaturePadDataset In {gotten, filled}
            For Each prompt In prompts
                Dim row = loaded.SignaturePadPrompt.FindByID(prompt.ID)
                Assert.Equal(prompt.DisplayText, row.DisplayText)
                ' Type and language are joined so one assertion covers both columns.
                Assert.Equal(prompt.SignatureTypeCd & prompt.OutputLanguageCd, row.SignatureTypeCd & row.OutputLanguageCd)
                Assert.Equal(Recorded.ToString("o"), row.RecordedDt.ToString("o"))
                Assert.Equal(Effective.ToString("o"), row.EffectiveDt.ToString("o"))
                Assert.Equal(Stamp, row.InsertDt)
            Next
            Assert.True(loaded.SignaturePadPrompt.FindByID(prompts(0).ID).IsEndDtNull())
            Assert.Equal(ending.ToString("o"), loaded.SignaturePadPrompt.FindByID(prompts(3).ID).EndDt.ToString("o"))
        Next
    End Sub

    <Fact>
    Public Sub GetByCode_LoadsOnlyThePromptsOfThatTypeAndLanguage()
        Dim saved As New SignaturePadDataset()
        Dim type As String = NewCode(), other As String = NewCode()
        Dim wanted = AddPrompt(saved, type, "EN", "Sign here")
        AddPrompt(saved, type, "SP", "Firme aqui")
        AddPrompt(saved, other, "EN", "Initial here")
        saved.SaveSignaturePadDataset()

        Dim loaded As New SignaturePadDataset()
        Assert.Same(loaded, loaded.GetSignaturePadDatasetByCode(type, "EN"))
        Assert.Equal(wanted.ID, Assert.Single(loaded.SignaturePadPrompt).ID)

        ' A code that nobody saved yields an empty prompt table rather than an error.
        Assert.Empty(New SignaturePadDataset().GetSignaturePadDatasetByCode(NewCode(), "EN").Tables("SignaturePadPrompt").Rows)
    End Sub

    <Fact>
    Public Sub Save_StoresAddedChangedAndDeletedPromptsTogether()
        Dim data As New SignaturePadDataset()
        Dim type As String = NewCode()
        Dim changed = AddPrompt(data, type, "EN", "Sign here")
        Dim deleted = AddPrompt(data, type, "SP", "Firme aqui")
        data.SaveSignaturePadDataset()
        data.AcceptChanges()

        Dim added = AddPrompt(data, type, "VI", "Ky ten o day")
        changed.DisplayText = "Sign below"
        Dim ending As DateTimeOffset = New DateTimeOffset(2026, 1, 1, 0, 0, 0, New TimeSpan(-3, -30, 0)).AddTicks(5)
        changed.EndDt = ending
        Dim deletedID As Guid = deleted.ID
        deleted.Delete()
        data.SaveSignaturePadDataset()

        Assert.Equal(1, CInt(Sql.Scalar("SELECT count(*) FROM SignaturePadPrompt WHERE ID = @p0 AND OutputLanguageCd = @p1", added.ID, "VI")))
        Assert.Equal("Sign below", CStr(Sql.Scalar("SELECT DisplayText FROM SignaturePadPrompt WHERE ID = @p0", changed.ID)))
        ' EndDt is read back as a DateTimeOffset, and its -03:30 offset and its fraction .0000005
        ' must survive the update.
        Assert.Equal(ending.ToString("o"), CType(Sql.Scalar("SELECT EndDt FROM SignaturePadPrompt WHERE ID = @p0", changed.ID), DateTimeOffset).ToString("o"))
        Assert.Equal(0, CInt(Sql.Scalar("SELECT count(*) FROM SignaturePadPrompt WHERE ID = @p0", deletedID)))
    End Sub

End Class
