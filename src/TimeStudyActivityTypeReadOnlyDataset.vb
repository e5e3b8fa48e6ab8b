' Hands this dataset's TimeStudyActivityTypeReadOnly table to a table adapter's
' GetTimeStudyActivities call.
Imports TALMEBEX.Services.SystemAdministration.Datasets.TimeStudyActivityTypeReadOnlyDatasetTableAdapters

Partial Class TimeStudyActivityTypeReadOnlyDataset
    Public Sub FillTimeStudyActivityTypeReadOnlyDataset()

        ' A new adapter is made on each call and is not kept afterwards.
        Dim tableAdapter As New TimeStudyActivityTypeReadOnlyTableAdapter

        tableAdapter.GetTimeStudyActivities(TimeStudyActivityTypeReadOnly)

    End Sub
End Class
