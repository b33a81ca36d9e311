Imports TALMEBEX.Services.SystemAdministration.Datasets.BFPCSetupDatasetTableAdapters

Partial Class BFPCSetupDataset
    Public Function GetBFPCDataset() As DataSet
        Dim BFPCTA As BFPeerCounselorTableAdapter = New BFPeerCounselorTableAdapter
        Dim BFPCDetailTA As BFPeerCounselorDetailTableAdapter = New BFPeerCounselorDetailTableAdapter
        Dim PCountTA As ParticipantCountTableAdapter = New ParticipantCountTableAdapter

        'Table Adapter to call database methods I created to populate the dataset
        BFPCTA.GetBFPCs(BFPeerCounselor)
        BFPCDetailTA.GetBFPCDetails(BFPeerCounselorDetail)
        PCountTA.GetParticipantCount(ParticipantCount)

        ' Returns this same instance, filled in place.
        Return Me

    End Function

    ''' <summary>
    ''' Same loads as GetBFPCDataset, without returning the data set.
    ''' </summary>
    Public Sub FillBFPCDataset()
        Dim BFPCTA As BFPCSetupDatasetTableAdapters.BFPeerCounselorTableAdapter = New BFPCSetupDatasetTableAdapters.BFPeerCounselorTableAdapter
        Dim BFPCDetailTA As BFPCSetupDatasetTableAdapters.BFPeerCounselorDetailTableAdapter = New BFPCSetupDatasetTableAdapters.BFPeerCounselorDetailTableAdapter
        Dim PCountTA As ParticipantCountTableAdapter = New ParticipantCountTableAdapter

        'Table Adapter to call database methods I created to populate the dataset
        BFPCTA.GetBFPCs(BFPeerCounselor)
        BFPCDetailTA.GetBFPCDetails(BFPeerCounselorDetail)
        PCountTA.GetParticipantCount(ParticipantCount)

    End Sub

    ''' <summary>
    ''' Saves in four passes by row state. ParticipantCount is loaded but never written back here,
    ''' and its count column is read-only.
    ''' </summary>
    Public Overridable Sub SaveBFPCSetupDataset()
        Dim BFPCTA As BFPCSetupDatasetTableAdapters.BFPeerCounselorTableAdapter = New BFPCSetupDatasetTableAdapters.BFPeerCounselorTableAdapter
        Dim BFPCDetailTA As BFPCSetupDatasetTableAdapters.BFPeerCounselorDetailTableAdapter = New BFPCSetupDatasetTableAdapters.BFPeerCounselorDetailTableAdapter

        Dim rowArray() As DataRow

        'Update BFPCDetail with all deleted rows in the DataSet
        rowArray = BFPeerCounselorDetail.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Detail deletions go first so no stored detail row still points at a counselor deleted in
        ' the next pass.
        BFPCDetailTA.Update(rowArray)

        'Update BFPC with all deleted rows in the DataSet
        rowArray = BFPeerCounselor.Select(Nothing, Nothing, DataViewRowState.Deleted)
        BFPCTA.Update(rowArray)

        'Update BFPC with all added/modified rows in the DataSet
        rowArray = BFPeerCounselor.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Counselor additions and changes precede detail additions so each new detail's
        ' BFPeerCounselor_ID already exists as a stored counselor ID.
        BFPCTA.Update(rowArray)

        'Update BFPCDetail with all added/modified rows in the DataSet
        rowArray = BFPeerCounselorDetail.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        BFPCDetailTA.Update(rowArray)
    End Sub

    Partial Class BFPeerCounselorDetailRow

    End Class

End Class
