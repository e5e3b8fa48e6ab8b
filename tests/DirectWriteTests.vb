' Each editable adapter writes one row by values and returns the rows affected, 0 once
' the original values no longer match the stored row.
<Collection("WIC")>
Public Class DirectWriteTests

    ''' <summary>
    ''' Shared database fixture for the WIC collection. xUnit creates a new instance of this class
    ''' for each test, so the constructor runs before every test.
    ''' </summary>
    Private ReadOnly _db As WicDatabase
    ''' <summary>
    ''' Used both as the inserted value and as the original value wherever a call is meant to match
    ''' the stored row.
    ''' </summary>
    Private ReadOnly _stamp As New Date(2026, 2, 3, 4, 5, 6, 123)
    ''' <summary>
    ''' One minute after _stamp. As a new ModifyDt it moves the row on, and as an original it no
    ''' longer matches a row that still holds _stamp.
    ''' </summary>
    Private ReadOnly _later As Date = New Date(2026, 2, 3, 4, 5, 6, 123).AddMinutes(1)
    ''' <summary>
    ''' _staff is the staff ID on every inserted row. _other is a second ID, so passing it as an
    ''' original makes the comparison fail.
    ''' </summary>
    Private ReadOnly _staff As Guid = Guid.NewGuid()
    Private ReadOnly _other As Guid = Guid.NewGuid()

    Public Sub New(db As WicDatabase)
        _db = db
        ' Every test starts from empty tables, so each count asserted below sees only the rows
        ' that test wrote.
        _db.Clear()
    End Sub

    ''' <summary>
    ''' Reads one column of the row with the given ID. Column and table are spliced into the SQL
    ''' text and only the ID is a parameter, so the names must come from these tests. A missing row
    ''' gives Nothing, as asserted after each delete, and a NULL column gives DBNull.Value.
    ''' </summary>
    Private Function Stored(column As String, table As String, id As Guid) As Object
        Return _db.Scalar("SELECT [" & column & "] FROM [" & table & "] WHERE [ID] = @p0", id)
    End Function

    <Fact>
    Public Sub CompetencyTypeAdapterWritesByValues()
        Dim ta As New StaffSetupDatasetTableAdapters.CompetencyTypeTableAdapter()
        Dim id = Guid.NewGuid()
        ' Insert returns 1 for the one new row.
        Assert.Equal(1, ta.Insert(id, "NUTR", "Nutrition", "Diet", "A", _staff, _stamp))
        ' The longer Update overload takes the new ID first, then the new values, then the
        ' originals. Here it blanks Description to NULL.
        Assert.Equal(1, ta.Update(id, "NUTR", "Nutrition", Nothing, "A", _staff, _stamp, id, "NUTR", "Nutrition", "Diet", "A", _staff, _stamp))
        ' The shorter overload leaves ID unchanged. The originals still say "Diet" while the row
        ' now holds NULL, so no row matches and 0 comes back.
        Assert.Equal(0, ta.Update("NUTR", "Nutrition", "Diet", "A", _staff, _stamp, id, "NUTR", "Nutrition", "Diet", "A", _staff, _stamp))
        ' A Nothing original matches the NULL now stored, so this update applies.
        Assert.Equal(1, ta.Update("NUTR", "Nutrition", "Counselling", "A", _staff, _stamp, id, "NUTR", "Nutrition", Nothing, "A", _staff, _stamp))
        Assert.Equal(Of Object)("Counselling", Stored("Description", "CompetencyType", id))
        ' A delete needs every original to match as well. _other differs from the stored
        ' InsertStfpID, giving 0.
        Assert.Equal(0, ta.Delete(id, "NUTR", "Nutrition", "Counselling", "A", _other, _stamp))
        Assert.Equal(1, ta.Delete(id, "NUTR", "Nutrition", "Counselling", "A", _staff, _stamp))
        Assert.Null(Stored("ID", "CompetencyType", id))
    End Sub

    <Fact>
    Public Sub TimeStudyActivityTypeAdapterWritesByValues()
        Dim ta As New StaffSetupDatasetTableAdapters.TimeStudyActivityTypeTableAdapter()
        Dim id = Guid.NewGuid()
        Assert.Equal(1, ta.Insert(id, "NUTR", "Intake", "CC01", "Certification", "A", _staff, _stamp, True))
        ' Sets LongDescription to NULL and NonSchActIn from True to False.
        Assert.Equal(1, ta.Update(id, "NUTR", "Intake", "CC01", Nothing, "A", _staff, _stamp, False, id, "NUTR", "Intake", "CC01", "Certification", "A", _staff, _stamp, True))
        ' The original NonSchActIn True is stale, so Status "I" is never written.
        Assert.Equal(0, ta.Update("NUTR", "Intake", "CC01", Nothing, "I", _staff, _stamp, True, id, "NUTR", "Intake", "CC01", Nothing, "A", _staff, _stamp, True))
        Assert.Equal(Of Object)(False, Stored("NonSchActIn", "TimeStudyActivityType", id))
        ' A NULL column comes back as DBNull.Value, not Nothing.
        Assert.Equal(Of Object)(DBNull.Value, Stored("LongDescription", "TimeStudyActivityType", id))
        ' The original "Certification" no longer matches the NULL LongDescription.
        Assert.Equal(0, ta.Delete(id, "NUTR", "Intake", "CC01", "Certification", "A", _staff, _stamp, False))
        Assert.Equal(1, ta.Delete(id, "NUTR", "Intake", "CC01", Nothing, "A", _staff, _stamp, False))
        Assert.Null(Stored("ID", "TimeStudyActivityType", id))
    End Sub

    <Fact>
    Public Sub NonSerializedInventoryAdaptersWriteByValues()
        Dim categories As New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter()
        Dim types As New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter()
        Dim category = Guid.NewGuid(), type = Guid.NewGuid()
        Assert.Equal(1, categories.Insert(category, "Seats", True, 1, "A", _staff, _stamp, _staff, _stamp))
        ' The type refers to the category by its ID, so the category goes in first.
        Assert.Equal(1, types.Insert(type, category, "Booster", 2, False, "A", _staff, _stamp, _staff, _stamp))
        ' ModifyDt moves to _later here, which makes every later original that carries _stamp as
        ' ModifyDt stale.
        Assert.Equal(1, categories.Update(category, "Car seats", True, 1, "A", _staff, _stamp, _staff, _later, category, "Seats", True, 1, "A", _staff, _stamp, _staff, _stamp))
        ' Fails on the stale original ModifyDt even though the name matches.
        Assert.Equal(0, categories.Update("Car seats", False, 1, "A", _staff, _stamp, _staff, _later, category, "Car seats", True, 1, "A", _staff, _stamp, _staff, _stamp))
        ' DisplaySeqNr becomes 300, which would not fit the Byte that category DisplaySeqNr uses.
        Assert.Equal(1, types.Update(type, category, "Booster", 300, True, "A", _staff, _stamp, _other, _later, type, category, "Booster", 2, False, "A", _staff, _stamp, _staff, _stamp))
        ' The originals still give DisplaySeqNr 2 and _staff/_stamp as modifier, all of which the
        ' update above replaced.
        Assert.Equal(0, types.Update(category, "Booster", 300, True, "A", _staff, _stamp, _other, _later, type, category, "Booster", 2, False, "A", _staff, _stamp, _staff, _stamp))
        Assert.Equal(Of Object)("Car seats", Stored("Name", "NonSerializedInventoryCategory", category))
        ' Compared as a boxed Short, because Assert.Equal(Of Object) needs the stored type as well
        ' as the value.
        Assert.Equal(Of Object)(CShort(300), Stored("DisplaySeqNr", "NonSerializedInventoryType", type))
        ' The original ModifyStfpID _staff no longer matches the stored _other.
        Assert.Equal(0, types.Delete(type, category, "Booster", 300, True, "A", _staff, _stamp, _staff, _later))
        Assert.Equal(1, types.Delete(type, category, "Booster", 300, True, "A", _staff, _stamp, _other, _later))
        ' The original BFEquipmentIn False differs from the stored True. The type row is already
        ' gone when the category delete runs.
        Assert.Equal(0, categories.Delete(category, "Car seats", False, 1, "A", _staff, _stamp, _staff, _later))
        Assert.Equal(1, categories.Delete(category, "Car seats", True, 1, "A", _staff, _stamp, _staff, _later))
        Assert.Null(Stored("ID", "NonSerializedInventoryCategory", category))
    End Sub

    <Fact>
    Public Sub SerializedInventoryAdaptersWriteByValues()
        Dim categories As New SerializedInventoryDatasetTableAdapters.SerializedInventoryCategoryTableAdapter()
        Dim types As New SerializedInventoryDatasetTableAdapters.SerializedInventoryTypeTableAdapter()
        Dim category = Guid.NewGuid(), type = Guid.NewGuid()
        Assert.Equal(1, categories.Insert(category, "Scales", False, 4, "A", _staff, _stamp, _staff, _stamp))
        Assert.Equal(1, types.Insert(type, category, "Infant scale", 1, "A", _staff, _stamp, _staff, _stamp))
        ' Changes DisplaySeqNr from 4 to 5, Status to "I" and ModifyDt to _later.
        Assert.Equal(1, categories.Update(category, "Scales", False, 5, "I", _staff, _stamp, _staff, _later, category, "Scales", False, 4, "A", _staff, _stamp, _staff, _stamp))
        ' The original ModifyDt _stamp is stale, so DisplaySeqNr 6 is never written and the
        ' read-back below still finds 5.
        Assert.Equal(0, categories.Update("Scales", False, 6, "I", _staff, _stamp, _staff, _later, category, "Scales", False, 5, "I", _staff, _stamp, _staff, _stamp))
        Assert.Equal(1, types.Update(type, category, "Baby scale", 2, "A", _staff, _stamp, _staff, _later, type, category, "Infant scale", 1, "A", _staff, _stamp, _staff, _stamp))
        ' The original InsertStfpID _other never matched the row.
        Assert.Equal(0, types.Update(category, "Baby scale", 3, "A", _staff, _stamp, _staff, _later, type, category, "Baby scale", 2, "A", _other, _stamp, _staff, _later))
        ' Category DisplaySeqNr comes back as a Byte.
        Assert.Equal(Of Object)(CByte(5), Stored("DisplaySeqNr", "SerializedInventoryCategory", category))
        Assert.Equal(Of Object)("Baby scale", Stored("Description", "SerializedInventoryType", type))
        ' The original InsertDt _later differs from the stored _stamp.
        Assert.Equal(0, types.Delete(type, category, "Baby scale", 2, "A", _staff, _later, _staff, _later))
        Assert.Equal(1, types.Delete(type, category, "Baby scale", 2, "A", _staff, _stamp, _staff, _later))
        ' The original Status "A" was replaced by "I" above.
        Assert.Equal(0, categories.Delete(category, "Scales", False, 5, "A", _staff, _stamp, _staff, _later))
        Assert.Equal(1, categories.Delete(category, "Scales", False, 5, "I", _staff, _stamp, _staff, _later))
        Assert.Null(Stored("ID", "SerializedInventoryCategory", category))
    End Sub

    <Fact>
    Public Sub TimeStudyAdapterWritesByValues()
        ' Unlike the adapters above, this one updates and deletes by ID alone, with no original
        ' values to compare.
        Dim ta As New TimeStudyDatasetTableAdapters.TimeStudyTableAdapter()
        Dim id = Guid.NewGuid()
        Dim start As New DateTimeOffset(2026, 1, 5, 8, 0, 0, TimeSpan.FromHours(2))
        ' The ninth value is EndDt, as the read-back below shows. LA_ID starts as NULL.
        Assert.Equal(1, ta.Insert(id, 37.5D, Nothing, "A", _staff, _stamp, _staff, _stamp, start.AddDays(6), start.AddDays(10), start))
        Assert.Equal(1, ta.Update(id, 32.5D, _other, "C", _staff, _stamp, _staff, _later, start.AddDays(7), start.AddDays(11), start, id))
        ' A new random ID matches no row, so 0 comes back whatever the other values are.
        Assert.Equal(0, ta.Update(40D, Nothing, "A", _staff, _stamp, _staff, _later, start, start, start, Guid.NewGuid()))
        Assert.Equal(Of Object)(32.5D, Stored("FTEDefinitionNr", "TimeStudy", id))
        Assert.Equal(Of Object)(_other, Stored("LA_ID", "TimeStudy", id))
        ' DateTimeOffset equality compares only the instant, so this does not check that the
        ' offset was kept.
        Assert.Equal(Of Object)(start.AddDays(7), Stored("EndDt", "TimeStudy", id))
        ' Likewise, a delete by an unknown ID affects no row.
        Assert.Equal(0, ta.Delete(Guid.NewGuid()))
        Assert.Equal(1, ta.Delete(id))
        Assert.Null(Stored("ID", "TimeStudy", id))
    End Sub

End Class
