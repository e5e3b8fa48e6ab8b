' The error paths that the saves rest on.
<Collection("WIC")>
Public Class SaveErrorTests

    Private ReadOnly _db As WicDatabase
    Private ReadOnly _stamp As New Date(2026, 2, 3, 4, 5, 6)
    Private ReadOnly _staff As Guid = Guid.NewGuid()

    Public Sub New(db As WicDatabase)
        _db = db
        _db.Clear()
    End Sub

    <Fact>
    Public Sub EditOrDeleteOfARowChangedSinceItWasLoadedRaisesConcurrencyError()
        ' One row for each table whose save is tested. The activity type starts with NonSchActIn
        ' True.
        Dim competency = Guid.NewGuid(), activity = Guid.NewGuid(), category = Guid.NewGuid(), sCategory = Guid.NewGuid(), sType = Guid.NewGuid(), study = Guid.NewGuid()
        _db.Insert("CompetencyType", competency, "NUTR", "Nutrition", Nothing, "A", _staff, _stamp)
        _db.Insert("TimeStudyActivityType", activity, "NUTR", "Intake", "CC01", "Certification", "A", _staff, _stamp, True)
        _db.Insert("NonSerializedInventoryCategory", category, "Seats", True, CByte(1), "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("SerializedInventoryCategory", sCategory, "Scales", True, CByte(1), "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("SerializedInventoryType", sType, sCategory, "Infant scale", CByte(1), "A", _staff, _stamp, _staff, _stamp)
        Dim start As New DateTimeOffset(2026, 1, 5, 8, 0, 0, TimeSpan.Zero)
        _db.Insert("TimeStudy", study, 40D, Nothing, "A", _staff, _stamp, _staff, _stamp, start, start, start)
        ' All four datasets load before the rows change, so their original values go stale.
        Dim staffSetup As New StaffSetupDataset(), nonSerialized As New NonSerializedInventoryDataset(), serialized As New SerializedInventoryDataset(), studies As New TimeStudyDataset()
        staffSetup.GetStaffSetupDataset()
        nonSerialized.GetNonSerializedInventoriesDataset()
        serialized.GetSerializedInventoryDataset()
        studies.GetTimeStudyDataset()

        ' Another user changes each row after it was loaded.
        _db.Execute("UPDATE [CompetencyType] SET [Description] = @p0", "Set elsewhere")
        ' Each statement changes a column that the matching save compares. TimeStudy is the
        ' exception: its update goes by ID alone, so its row is removed instead.
        _db.Execute("UPDATE [TimeStudyActivityType] SET [NonSchActIn] = @p0", False)
        _db.Execute("UPDATE [NonSerializedInventoryCategory] SET [ModifyDt] = @p0", _stamp.AddSeconds(1))
        _db.Execute("UPDATE [SerializedInventoryType] SET [ModifyStfpID] = @p0", Guid.NewGuid())
        _db.Execute("DELETE FROM [TimeStudy]")

        ' Only Title is edited, yet the stale Description makes the update match no row.
        staffSetup.CompetencyType.FindByID(competency).Title = "Diet"
        Assert.Throws(Of DBConcurrencyException)(Sub() staffSetup.SaveStaffSetupDataset())
        ' Dropping the failed edit leaves the activity delete as the only pending change in the
        ' next save.
        staffSetup.RejectChanges()
        staffSetup.TimeStudyActivityType.FindByID(activity).Delete()
        Assert.Throws(Of DBConcurrencyException)(Sub() staffSetup.SaveStaffSetupDataset())
        ' The category's ModifyDt has moved by one second since it was loaded.
        nonSerialized.NonSerializedInventoryCategory.FindByID(category).Delete()
        Assert.Throws(Of DBConcurrencyException)(Sub() nonSerialized.SaveNonSerializedInventoryDataset())
        serialized.SerializedInventoryType.FindByID(sType).Description = "Baby scale"
        Assert.Throws(Of DBConcurrencyException)(Sub() serialized.SaveSerializedInventoryDataset())
        ' The study is gone, so the update by ID matches no row and the save raises the same
        ' error.
        studies.TimeStudy.FindByID(study).Status = "C"
        Assert.Throws(Of DBConcurrencyException)(Sub() studies.SaveTimeStudyDataset())
        ' The failed save left the stored title as it was loaded.
        Assert.Equal(Of Object)("Nutrition", _db.Scalar("SELECT [Title] FROM [CompetencyType] WHERE [ID] = @p0", competency))
    End Sub

    <Fact>
    Public Sub RowWhoseKeyIsAlreadyStoredRaisesSqlException()
        Dim id = Guid.NewGuid()
        _db.Insert("CompetencyType", id, "NUTR", "Nutrition", Nothing, "A", _staff, _stamp)
        Dim ds As New StaffSetupDataset()
        ' Uses the stored row's ID, but the dataset holds it as a new row.
        ds.CompetencyType.AddCompetencyTypeRow(id, "CLRK", "Filing", Nothing, "A", _staff, _stamp)

        Assert.Throws(Of SqlException)(Sub() ds.SaveStaffSetupDataset())
        ' The count of 1 shows the refused row was not written.
        Assert.Equal(Of Object)(1, _db.Scalar("SELECT COUNT(*) FROM [CompetencyType]"))
    End Sub

    <Fact>
    Public Sub TypeWhoseCategoryDoesNotExistIsRefused()
        Dim ds As New NonSerializedInventoryDataset()
        ' Built through ItemArray with a category ID that exists nowhere. The dataset accepts the
        ' row, and only the database refuses it.
        Dim orphan = ds.NonSerializedInventoryType.NewNonSerializedInventoryTypeRow()
        orphan.ItemArray = New Object() {Guid.NewGuid(), Guid.NewGuid(), "Booster", CShort(1), True, "A", _staff, _stamp, _staff, _stamp}
        ds.NonSerializedInventoryType.AddNonSerializedInventoryTypeRow(orphan)

        Assert.Throws(Of SqlException)(Sub() ds.SaveNonSerializedInventoryDataset())
        Assert.Equal(Of Object)(0, _db.Scalar("SELECT COUNT(*) FROM [NonSerializedInventoryType]"))
    End Sub

End Class
