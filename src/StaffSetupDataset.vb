' Extends the typed staff setup dataset with methods that load its competency type and time study
' activity type tables through their table adapters and save changes back. GetStaffSetupDataset
' and FillStaffSetupDataset fill both tables in the same order, and only the former returns the
' dataset. Each method creates its own adapters, so no adapter is shared between calls. Saving
' handles competency types first, then time study activity types.
Partial Class StaffSetupDataset
    Inherits System.Data.DataSet

    Partial Class CompetencyTypeDataTable
        Inherits System.Data.TypedTableBase(Of CompetencyTypeRow)

    End Class

    Partial Class TimeStudyActivityTypeDataTable
        Inherits System.Data.TypedTableBase(Of TimeStudyActivityTypeRow)

    End Class

    Public Function GetStaffSetupDataset() As DataSet
        'Fill competency type data table
        Dim staffSetupAdapter As New StaffSetupDatasetTableAdapters.CompetencyTypeTableAdapter()
        staffSetupAdapter.GetStaffCompetencies(Me.CompetencyType)

        'Fill time study activity data table
        Dim timeStudyActivityAdapter As New StaffSetupDatasetTableAdapters.TimeStudyActivityTypeTableAdapter()
        timeStudyActivityAdapter.GetTimeStudyActivityTypes(Me.TimeStudyActivityType)
        ' Returns this same instance, so the caller sees the tables just filled.
        Return Me
    End Function

    Public Sub FillStaffSetupDataset()
        'Fill competency type data table
        Dim staffSetupAdapter As New StaffSetupDatasetTableAdapters.CompetencyTypeTableAdapter()
        staffSetupAdapter.GetStaffCompetencies(Me.CompetencyType)

        'Fill time study activity data table
        Dim timeStudyActivityAdapter As New StaffSetupDatasetTableAdapters.TimeStudyActivityTypeTableAdapter()
        timeStudyActivityAdapter.GetTimeStudyActivityTypes(Me.TimeStudyActivityType)
    End Sub

    Public Overridable Sub SaveStaffSetupDataset()

        Dim staffSetupAdapter As New StaffSetupDatasetTableAdapters.CompetencyTypeTableAdapter()
        Dim rows As DataRow()
        Dim timeStudyActivityAdapter As New StaffSetupDatasetTableAdapters.TimeStudyActivityTypeTableAdapter()
        'Deleted competency staff types
        rows = Me.CompetencyType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        staffSetupAdapter.Update(rows)
        'Added/Edited rows
        rows = Me.CompetencyType.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
        staffSetupAdapter.Update(rows)

        'Deleted time study activity type
        rows = Me.TimeStudyActivityType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        timeStudyActivityAdapter.Update(rows)
        'Added/Edited rows
        rows = Me.TimeStudyActivityType.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
        timeStudyActivityAdapter.Update(rows)

    End Sub
End Class
