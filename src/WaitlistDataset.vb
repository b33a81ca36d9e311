' Loads the WaitListCriteria table through its table adapter and writes changes back, sending
' deleted rows before added and modified ones.
#Region " Using directives "

#End Region



Partial Class WaitlistDataset

#Region "Public Methods"
    Public Function GetWaitListsDataset() As DataSet
        Dim dta As New WaitlistDatasetTableAdapters.WaitListCriteriaTableAdapter
        dta.GetWaitList(WaitListCriteria)
        ' Returns this same dataset instance, not a copy.
        Return Me
    End Function

    Public Sub FillWaitListsDataset()

        Dim dta As New WaitlistDatasetTableAdapters.WaitListCriteriaTableAdapter
        dta.GetWaitList(WaitListCriteria)

    End Sub
#End Region

  

#Region "Public Methods"

    Public Overridable Sub SaveWaitlistDataset()
        Dim dta As New WaitlistDatasetTableAdapters.WaitListCriteriaTableAdapter
        Dim drArray As DataRow()
        ' Delete
        drArray = WaitListCriteria.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Deletions go in a separate, earlier Update so removed rows reach the database before
        ' inserts that may reuse their keys.
        dta.Update(drArray)

        ' Add changes
        drArray = WaitListCriteria.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' The row-state filter leaves out unchanged rows, so only new and edited rows are sent.
        dta.Update(drArray)
    End Sub


#End Region

End Class
