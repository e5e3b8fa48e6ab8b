' The save jobs: each dataset's deleted rows, then its added and edited rows, reach the database.
<Collection("WIC")>
Public Class SaveTests

    Private ReadOnly _db As WicDatabase
    ' Milliseconds that datetime keeps only to 1/300 s, so that saves send back rounded values.
    Private ReadOnly _stamp As New Date(2026, 2, 3, 4, 5, 6, 123)
    ''' <summary>
    ''' Staff ID stamped on every row these tests insert or add.
    ''' </summary>
    Private ReadOnly _staff As Guid = Guid.NewGuid()

    Public Sub New(db As WicDatabase)
        _db = db
        ' Each test starts from empty tables.
        _db.Clear()
    End Sub

    <Fact>
    Public Sub StaffSetupSaveWritesAddedEditedAndDeletedRows()
        Dim kept = Guid.NewGuid(), dropped = Guid.NewGuid(), activity = Guid.NewGuid()
        ' Description starts as NULL and the save fills it in.
        _db.Insert("CompetencyType", kept, "NUTR", "Nutrition", Nothing, "A", _staff, _stamp)
        ' Deleted below and then re-added under the same ID.
        _db.Insert("CompetencyType", dropped, "CLRK", "Filing", "Old", "A", _staff, _stamp)
        _db.Insert("TimeStudyActivityType", activity, "NUTR", "Intake", "CC01", Nothing, "A", _staff, _stamp, True)
        Dim ds As New StaffSetupDataset()
        ds.GetStaffSetupDataset()

        ds.CompetencyType.FindByID(kept).Description = "Counselling"
        ds.CompetencyType.FindByID(dropped).Delete()
        ' Re-adding a deleted ID works because deletes are sent before inserts. Otherwise the
        ' insert would hit the stored key, which the duplicate-key test shows raising
        ' SqlException.
        ds.CompetencyType.AddCompetencyTypeRow(dropped, "CLRK", "Filing again", Nothing, "A", _staff, _stamp)
        ds.TimeStudyActivityType.FindByID(activity).LongDescription = "Certification"
        ' An inactive row, which the reload still lists.
        ds.TimeStudyActivityType.AddTimeStudyActivityTypeRow(Guid.NewGuid(), "CLRK", "Breaks", "CC02", Nothing, "I", _staff, _stamp, False)
        ds.SaveStaffSetupDataset()

        Dim saved As New StaffSetupDataset()
        saved.GetStaffSetupDataset()
        ' Titles come back sorted, so the re-added "Filing again" precedes Nutrition.
        Assert.Equal({"Filing again", "Nutrition"}, saved.CompetencyType.Select(Function(r) r.Title))
        Assert.Equal("Counselling", saved.CompetencyType.FindByID(kept).Description)
        Assert.Equal({"Breaks", "Intake"}, saved.TimeStudyActivityType.Select(Function(r) r.ShortDescription))
        Assert.Equal("Certification", saved.TimeStudyActivityType.FindByID(activity).LongDescription)
        ' No pending changes remain in the saved dataset.
        Assert.False(ds.HasChanges())
    End Sub

    <Fact>
    Public Sub NonSerializedInventorySaveAddsACategoryWithItsTypeAndDeletesATypeWithItsCategory()
        Dim oldCategory = Guid.NewGuid(), oldType = Guid.NewGuid(), keptCategory = Guid.NewGuid()
        ' An old category with one type. Both are deleted below, and the reload finds neither.
        _db.Insert("NonSerializedInventoryCategory", oldCategory, "Bottles", False, CByte(1), "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("NonSerializedInventoryType", oldType, oldCategory, "Glass bottle", CShort(1), True, "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("NonSerializedInventoryCategory", keptCategory, "Pumps", True, CByte(2), "A", _staff, _stamp, _staff, _stamp)
        Dim ds As New NonSerializedInventoryDataset()
        ds.GetNonSerializedInventoriesDataset()

        ds.NonSerializedInventoryType.FindByID(oldType).Delete()
        ds.NonSerializedInventoryCategory.FindByID(oldCategory).Delete()
        ds.NonSerializedInventoryCategory.FindByID(keptCategory).Status = "I"
        ' The new category row is passed as the parent of the new type, so the type takes its ID.
        ' The category must be stored before the type, since a type without a stored category is
        ' refused.
        Dim seats = ds.NonSerializedInventoryCategory.AddNonSerializedInventoryCategoryRow(Guid.NewGuid(), "Car seats", True, 3, "A", _staff, _stamp, _staff, _stamp)
        ds.NonSerializedInventoryType.AddNonSerializedInventoryTypeRow(Guid.NewGuid(), seats, "Booster", 1, False, "A", _staff, _stamp, _staff, _stamp)
        ds.SaveNonSerializedInventoryDataset()

        Dim saved As New NonSerializedInventoryDataset()
        saved.GetNonSerializedInventoriesDataset()
        ' Pumps (DisplaySeqNr 2) comes before Car seats (3), so categories load in DisplaySeqNr
        ' order, not by name.
        Assert.Equal({"Pumps", "Car seats"}, saved.NonSerializedInventoryCategory.Select(Function(r) r.Name))
        Assert.Equal("I", saved.NonSerializedInventoryCategory.FindByID(keptCategory).Status)
        Assert.Equal("Booster", saved.NonSerializedInventoryCategory.FindByID(seats.ID).GetNonSerializedInventoryTypeRows().Single().Description)
        ' Only the new Booster remains once Glass bottle is deleted.
        Assert.Equal(1, saved.NonSerializedInventoryType.Count)
    End Sub

    <Fact>
    Public Sub SerializedInventorySaveAddsACategoryWithItsTypeAndDeletesATypeWithItsCategory()
        Dim oldCategory = Guid.NewGuid(), oldType = Guid.NewGuid(), keptType = Guid.NewGuid(), keptCategory = Guid.NewGuid()
        _db.Insert("SerializedInventoryCategory", oldCategory, "Old", False, CByte(1), "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("SerializedInventoryType", oldType, oldCategory, "Old type", CByte(1), "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("SerializedInventoryCategory", keptCategory, "Scales", True, CByte(2), "A", _staff, _stamp, _staff, _stamp)
        _db.Insert("SerializedInventoryType", keptType, keptCategory, "Infant scale", CByte(1), "A", _staff, _stamp, _staff, _stamp)
        Dim ds As New SerializedInventoryDataset()
        ds.GetSerializedInventoryDataset()

        ds.SerializedInventoryType.FindByID(oldType).Delete()
        ds.SerializedInventoryCategory.FindByID(oldCategory).Delete()
        ds.SerializedInventoryType.FindByID(keptType).Description = "Baby scale"
        ' Same pattern: the new parent row is passed as the parent of its new type.
        Dim monitors = ds.SerializedInventoryCategory.AddSerializedInventoryCategoryRow(Guid.NewGuid(), "Monitors", False, 3, "A", _staff, _stamp, _staff, _stamp)
        ds.SerializedInventoryType.AddSerializedInventoryTypeRow(Guid.NewGuid(), monitors, "Hemoglobin", 1, "A", _staff, _stamp, _staff, _stamp)
        ds.SaveSerializedInventoryDataset()

        Dim saved As New SerializedInventoryDataset()
        saved.GetSerializedInventoryDataset()
        ' Scales (2) comes before Monitors (3), again DisplaySeqNr order rather than name order.
        Assert.Equal({"Scales", "Monitors"}, saved.SerializedInventoryCategory.Select(Function(r) r.Name))
        Assert.Equal("Baby scale", saved.SerializedInventoryType.FindByID(keptType).Description)
        Assert.Equal("Hemoglobin", saved.SerializedInventoryCategory.FindByID(monitors.ID).GetSerializedInventoryTypeRows().Single().Description)
        ' The remaining types are the edited Baby scale and the new Hemoglobin. Old type is gone.
        Assert.Equal(2, saved.SerializedInventoryType.Count)
    End Sub

    <Fact>
    Public Sub TimeStudySaveWritesAddedEditedAndDeletedStudies()
        ' 456 ms and a -6 h offset, to check that StartDt survives the save.
        Dim start As New DateTimeOffset(2026, 1, 5, 8, 0, 0, 456, TimeSpan.FromHours(-6))
        Dim edited = Guid.NewGuid(), dropped = Guid.NewGuid()
        _db.Insert("TimeStudy", edited, 37.5D, Nothing, "A", _staff, _stamp, _staff, _stamp, start.AddDays(6), start.AddDays(10), start)
        _db.Insert("TimeStudy", dropped, 40D, Nothing, "A", _staff, _stamp, _staff, _stamp, start.AddDays(13), start.AddDays(17), start.AddDays(7))
        Dim ds As New TimeStudyDataset()
        ds.GetTimeStudyDataset()

        ds.TimeStudy.FindByID(dropped).Delete()
        Dim row = ds.TimeStudy.FindByID(edited)
        row.FTEDefinitionNr = 32.5D
        row.Status = "C"
        ' The new study starts 34 days after start, later than the edited one, so it loads first.
        ds.TimeStudy.AddTimeStudyRow(Guid.NewGuid(), 20D, Guid.NewGuid(), "A", _staff, _stamp, _staff, _stamp, start.AddDays(40), start.AddDays(44), start.AddDays(34))
        ds.SaveTimeStudyDataset()

        Dim saved As New TimeStudyDataset()
        saved.GetTimeStudyDataset()
        ' Newest first: the new study (20), then the edited one (32.5). The dropped one is gone.
        Assert.Equal({20D, 32.5D}, saved.TimeStudy.Select(Function(r) r.FTEDefinitionNr))
        Assert.Equal("C", saved.TimeStudy.FindByID(edited).Status)
        ' Equality here compares the instant, milliseconds included.
        Assert.Equal(start, saved.TimeStudy.FindByID(edited).StartDt)
        ' FindByID returns Nothing for a key that was not loaded.
        Assert.Null(saved.TimeStudy.FindByID(dropped))
    End Sub

End Class
