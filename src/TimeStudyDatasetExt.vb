Imports TALMEBEX.Services.SystemAdministration.Datasets.TimeStudyDatasetTableAdapters

Partial Class TimeStudyDataset
    ''' <summary>
    ''' This will get the time studies and the activity counts of the time studies.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>I made this a function because we may want to bind several data grid views to the return values.</remarks>
    Public Function GetTimeStudyDataset() As DataSet

        ' get the time studies
        Dim mTSAdapter As New TimeStudyTableAdapter
        mTSAdapter.GetTimeStudies(Me.TimeStudy)

        ' get the activity counts of the time studies
        Dim mTSAAdapter As New TimeStudyActivitiesTableAdapter
        ' The relation to TimeStudy creates no constraints, so activity rows whose TS_ID matches
        ' no loaded study are still kept.
        mTSAAdapter.GetActivityCount(Me.TimeStudyActivities)

        ' This returns the same instance, not a copy.
        Return Me
    End Function  ' GetTimeStudyDataset

    ''' <summary>
    ''' This will  fill in the time study dataset.
    ''' </summary>
    Public Sub FillTimeStudyDataset()

        ' get the table adapters
        Dim mTSAdapter As New TimeStudyTableAdapter
        mTSAdapter.GetTimeStudies(Me.TimeStudy)

        Dim mTSAAdapter As New TimeStudyActivitiesTableAdapter
        mTSAAdapter.GetActivityCount(Me.TimeStudyActivities)

    End Sub

    ''' <summary>
    ''' This will save the time study to the database. Deleted rows are saved before added and modified rows.
    ''' </summary>
    Public Overridable Sub SaveTimeStudyDataset()
        Dim mRowsArray() As DataRow
        ' Save the time study
        Dim mTSAdapter As New TimeStudyTableAdapter()
        mRowsArray = Me.TimeStudy.Select(Nothing, Nothing, DataViewRowState.Deleted)
        mTSAdapter.Update(mRowsArray)
        ' Deleted rows are sent first, so a study that was removed and then re-added with the same
        ' ID is deleted in the database before the new row is inserted.
        mRowsArray = Me.TimeStudy.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        mTSAdapter.Update(mRowsArray)
    End Sub  ' SaveTimeStudyDataset
End Class
