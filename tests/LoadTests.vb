' The load jobs, through the adapters and the connection string that App.config gives them.
<Collection("WIC")>
Public Class LoadTests

    Private ReadOnly _db As WicDatabase
    ''' <summary>
    ''' Whole seconds, so the datetime columns return exactly this value for the equality checks
    ''' below.
    ''' </summary>
    Private ReadOnly _stamp As New Date(2026, 2, 3, 4, 5, 6)

    Public Sub New(db As WicDatabase)
        _db = db
        ' Clearing per test keeps every row count and order limited to what that test inserts.
        _db.Clear()
    End Sub

    <Fact>
    Public Sub StaffSetupLoadsCompetenciesByTitleAndActivityTypesByShortDescription()
        Dim staff = Guid.NewGuid()
        ' Rows are inserted out of title order and include one inactive row, so the load must sort
        ' and must not filter by Status.
        _db.Insert("CompetencyType", Guid.NewGuid(), "NUTR", "Nutrition", Nothing, "A", staff, _stamp)
        _db.Insert("CompetencyType", Guid.NewGuid(), "CLRK", "Breastfeeding", "Peer counselling", "I", staff, _stamp)
        _db.Insert("TimeStudyActivityType", Guid.NewGuid(), "NUTR", "Intake", "CC01", "Certification interview", "A", staff, _stamp, True)
        _db.Insert("TimeStudyActivityType", Guid.NewGuid(), "CLRK", "Filing", "CC02", Nothing, "A", staff, _stamp, False)

        Dim ds As New StaffSetupDataset()
        ' The Get method fills the dataset it is called on and returns that same instance.
        Assert.Same(ds, ds.GetStaffSetupDataset())

        ' Breastfeeding comes first although it was inserted second.
        Assert.Equal({"Breastfeeding", "Nutrition"}, ds.CompetencyType.Select(Function(r) r.Title))
        Dim first = ds.CompetencyType(0)
        Assert.Equal("CLRK", first.StaffTypeCd)
        ' Row 0 is the inactive "I" row, so inactive rows are loaded.
        Assert.Equal("Peer counselling", first.Description)
        Assert.Equal(staff, first.InsertStfpID)
        Assert.Equal(_stamp, first.InsertDt)
        ' The Nutrition row's NULL Description shows through IsDescriptionNull.
        Assert.True(ds.CompetencyType(1).IsDescriptionNull())
        ' Sorted by ShortDescription, so Filing precedes Intake.
        Assert.Equal({"Filing", "Intake"}, ds.TimeStudyActivityType.Select(Function(r) r.ShortDescription))
        Assert.False(ds.TimeStudyActivityType(0).NonSchActIn)
        Assert.True(ds.TimeStudyActivityType(1).NonSchActIn)
        ' Row 0 is Filing, whose LongDescription was inserted as Nothing.
        Assert.True(ds.TimeStudyActivityType(0).IsLongDescriptionNull())

        Dim filled As New StaffSetupDataset()
        ' The Fill method loads the same two tables without returning the dataset.
        filled.FillStaffSetupDataset()
        Assert.Equal(2, filled.CompetencyType.Count)
        Assert.Equal(2, filled.TimeStudyActivityType.Count)
    End Sub

    <Fact>
    Public Sub NonSerializedInventoryLoadsCategoriesWithTheirTypes()
        Dim seats = Guid.NewGuid(), pumps = Guid.NewGuid(), staff = Guid.NewGuid()
        ' Car seats has DisplaySeqNr 2 and Breast pumps has 1, so name order and DisplaySeqNr
        ' order agree here.
        _db.Insert("NonSerializedInventoryCategory", seats, "Car seats", True, CByte(2), "A", staff, _stamp, staff, _stamp)
        _db.Insert("NonSerializedInventoryCategory", pumps, "Breast pumps", False, CByte(1), "A", staff, _stamp, staff, _stamp)
        ' Type DisplaySeqNr values 300, 7 and 1 give the order Manual pump, Infant seat, Booster.
        ' That is a numeric sort, matching neither insert order nor description order.
        _db.Insert("NonSerializedInventoryType", Guid.NewGuid(), seats, "Booster", CShort(300), False, "A", staff, _stamp, staff, _stamp)
        _db.Insert("NonSerializedInventoryType", Guid.NewGuid(), seats, "Infant seat", CShort(7), True, "A", staff, _stamp, staff, _stamp)
        ' An inactive type, still loaded, as the single pumps child checked at the end confirms.
        _db.Insert("NonSerializedInventoryType", Guid.NewGuid(), pumps, "Manual pump", CShort(1), True, "I", staff, _stamp, staff, _stamp)

        Dim ds As New NonSerializedInventoryDataset()
        Assert.Same(ds, ds.GetNonSerializedInventoriesDataset())

        Assert.Equal({"Breast pumps", "Car seats"}, ds.NonSerializedInventoryCategory.Select(Function(r) r.Name))
        Assert.Equal({"Manual pump", "Infant seat", "Booster"}, ds.NonSerializedInventoryType.Select(Function(r) r.Description))
        ' FindByID looks up the primary key in the loaded table.
        Dim seatRow = ds.NonSerializedInventoryCategory.FindByID(seats)
        Assert.True(seatRow.BFEquipmentIn)
        Assert.Equal(CByte(2), seatRow.DisplaySeqNr)
        ' Child rows reached through the category's relation keep the table's order, 7 before 300.
        Assert.Equal({"Infant seat", "Booster"}, seatRow.GetNonSerializedInventoryTypeRows().Select(Function(r) r.Description))
        Assert.Equal(CShort(300), seatRow.GetNonSerializedInventoryTypeRows()(1).DisplaySeqNr)

        Dim filled As New NonSerializedInventoryDataset()
        filled.FillNonSerializedInventoriesDataset()
        ' Pumps has exactly one type, the inactive Manual pump.
        Assert.Single(filled.NonSerializedInventoryCategory.FindByID(pumps).GetNonSerializedInventoryTypeRows())
    End Sub

    <Fact>
    Public Sub SerializedInventoryLoadsCategoriesWithTheirTypes()
        Dim scales = Guid.NewGuid(), monitors = Guid.NewGuid(), staff = Guid.NewGuid()
        ' Category DisplaySeqNr is 5 for Scales and 3 for Monitors.
        _db.Insert("SerializedInventoryCategory", scales, "Scales", True, CByte(5), "A", staff, _stamp, staff, _stamp)
        _db.Insert("SerializedInventoryCategory", monitors, "Monitors", False, CByte(3), "I", staff, _stamp, staff, _stamp)
        ' Types sort by their own DisplaySeqNr (1, 2, 9), not by category: Monitors sorts first
        ' among categories, yet its type comes last.
        _db.Insert("SerializedInventoryType", Guid.NewGuid(), scales, "Infant scale", CByte(2), "A", staff, _stamp, staff, _stamp)
        _db.Insert("SerializedInventoryType", Guid.NewGuid(), scales, "Adult scale", CByte(1), "A", staff, _stamp, staff, _stamp)
        _db.Insert("SerializedInventoryType", Guid.NewGuid(), monitors, "Hemoglobin monitor", CByte(9), "A", staff, _stamp, staff, _stamp)

        Dim ds As New SerializedInventoryDataset()
        Assert.Same(ds, ds.GetSerializedInventoryDataset())

        Assert.Equal({"Monitors", "Scales"}, ds.SerializedInventoryCategory.Select(Function(r) r.Name))
        ' Index 0 is Monitors, loaded despite its Status "I".
        Assert.Equal("I", ds.SerializedInventoryCategory(0).Status)
        Assert.Equal({"Adult scale", "Infant scale", "Hemoglobin monitor"}, ds.SerializedInventoryType.Select(Function(r) r.Description))
        Assert.Equal({"Adult scale", "Infant scale"}, ds.SerializedInventoryCategory.FindByID(scales).GetSerializedInventoryTypeRows().Select(Function(r) r.Description))

        Dim filled As New SerializedInventoryDataset()
        filled.FillSerializedInventoryDataset()
        ' Index 2 is the Hemoglobin monitor. Its parent is the very row object found by ID, so the
        ' relation links rows within the filled dataset.
        Assert.Same(filled.SerializedInventoryCategory.FindByID(monitors), filled.SerializedInventoryType(2).SerializedInventoryCategoryRow)
    End Sub

    <Fact>
    Public Sub SerializedInventoryViewLinksCategoriesTypesItemsAndHistory()
        Dim category = Guid.NewGuid(), scale = Guid.NewGuid(), item1 = Guid.NewGuid(), item2 = Guid.NewGuid(), staff = Guid.NewGuid()
        ' A non-zero offset lets the read-back show that the offset survives.
        Dim recorded As New DateTimeOffset(2026, 7, 1, 9, 30, 0, TimeSpan.FromHours(-5))
        _db.Insert("SerializedInventoryCategory", category, "Scales", True, CByte(1), "A", staff, _stamp, staff, _stamp)
        _db.Insert("SerializedInventoryType", scale, category, "Infant scale", CByte(1), "A", staff, _stamp, staff, _stamp)
        ' Values in order are ID, an ID not checked here, Cln_ID as NULL, type, serial number,
        ' InventoryNr 17, RentalCompany as NULL, Description and RecordedDt, matching the
        ' read-back below.
        _db.Insert("SerializedInventoryItem", item1, Guid.NewGuid(), Nothing, scale, "SN-001", 17, Nothing, "Seca 334, clinic A", recorded)
        ' A 9000-character description checks that long text loads whole.
        _db.Insert("SerializedInventoryItem", item2, Guid.NewGuid(), Guid.NewGuid(), scale, "SN-002", Nothing, "Rent-a-scale", New String("x"c, 9000), recorded)
        _db.Insert("SerializedInventoryItemHistory", Guid.NewGuid(), item1, "RECV", recorded)
        _db.Insert("SerializedInventoryItemHistory", Guid.NewGuid(), item1, "ISSU", recorded.AddDays(3))

        Dim ds As New SerializedInvReadOnlyDataset()
        ' One call fills categories, types, items and their history.
        ds.FillSerializedInventoryItemDataset()

        ' Single() at both steps also checks that exactly one category and one type were loaded.
        Dim items = ds.SerializedInventoryCategoryReadOnly.Single().GetSerializedInventoryTypeReadOnlyRows().Single().GetSerializedInventoryItemReadOnlyRows()
        Assert.Equal(2, items.Length)
        Dim first = ds.SerializedInventoryItemReadOnly.FindByID(item1)
        Assert.Equal(17, first.InventoryNr)
        Assert.True(first.IsCln_IDNull())
        Assert.True(first.IsRentalCompanyNull())
        Assert.Equal(recorded, first.RecordedDt)
        ' The equality check above ignores the offset, so the offset is compared separately.
        Assert.Equal(recorded.Offset, first.RecordedDt.Offset)
        Assert.Equal(9000, ds.SerializedInventoryItemReadOnly.FindByID(item2).Description.Length)
        ' Sorted before comparing, since the order of the history rows is not asserted.
        Assert.Equal({"ISSU", "RECV"}, first.GetSerializedInventoryItemHistoryReadOnlyRows().Select(Function(h) h.TransactionTypeCd).OrderBy(Function(c) c))
        ' item2 has no history rows and gets an empty array, not an error.
        Assert.Empty(ds.SerializedInventoryItemReadOnly.FindByID(item2).GetSerializedInventoryItemHistoryReadOnlyRows())
    End Sub

    <Fact>
    Public Sub TimeStudiesOfTheLastThreeYearsLoadNewestFirstWithTheirActivityCounts()
        Dim older = Guid.NewGuid(), newer = Guid.NewGuid(), idle = Guid.NewGuid(), staff = Guid.NewGuid()
        ' Built from the current year so the three-year window keeps holding as time passes. The
        ' offset is -6 h.
        Dim start As New DateTimeOffset(Date.Today.Year, 1, 5, 8, 0, 0, TimeSpan.FromHours(-6))
        ' Four years back: outside the window and absent from the load.
        _db.Insert("TimeStudy", Guid.NewGuid(), 37.5D, Nothing, "C", staff, _stamp, staff, _stamp, start.AddYears(-4).AddDays(6), start.AddYears(-4).AddDays(10), start.AddYears(-4))
        ' Three years back: still inside the window, and loaded last.
        _db.Insert("TimeStudy", older, 37.5D, Nothing, "C", staff, _stamp, staff, _stamp, start.AddYears(-3).AddDays(6), start.AddYears(-3).AddDays(10), start.AddYears(-3))
        ' The newest StartDt, 91 days after start, with three TimeStudyStaff rows added below.
        _db.Insert("TimeStudy", newer, 40D, Guid.NewGuid(), "A", staff, _stamp, staff, _stamp, start.AddDays(97), start.AddDays(101), start.AddDays(91))
        ' No TimeStudyStaff rows refer to this study.
        _db.Insert("TimeStudy", idle, 0.5D, Nothing, "A", staff, _stamp, staff, _stamp, start.AddDays(34), start.AddDays(40), start.AddDays(28))
        For i = 1 To 3
            _db.Insert("TimeStudyStaff", Guid.NewGuid(), newer)
        Next
        _db.Insert("TimeStudyStaff", Guid.NewGuid(), older)

        Dim ds As New TimeStudyDataset()
        Assert.Same(ds, ds.GetTimeStudyDataset())

        ' Newest StartDt first: day 91, then day 28, then three years back.
        Assert.Equal({newer, idle, older}, ds.TimeStudy.Select(Function(r) r.ID))
        Dim olderRow = ds.TimeStudy.FindByID(older)
        Assert.Equal(37.5D, olderRow.FTEDefinitionNr)
        Assert.True(olderRow.IsLA_IDNull())
        Assert.Equal(start.AddYears(-3).AddDays(6), olderRow.EndDt)
        ' ActivityCount is the number of TimeStudyStaff rows for the study: 3 for newer, 1 for
        ' older.
        Assert.Equal(3, ds.TimeStudy.FindByID(newer).GetTimeStudyActivitiesRows().Single().ActivityCount)
        Assert.Equal(1, olderRow.GetTimeStudyActivitiesRows().Single().ActivityCount)
        ' A study with no staff rows gets no activities row rather than a zero count.
        Assert.Empty(ds.TimeStudy.FindByID(idle).GetTimeStudyActivitiesRows())

        Dim filled As New TimeStudyDataset()
        filled.FillTimeStudyDataset()
        ' Fill gives the same result: three studies in the window and two count rows.
        Assert.Equal(3, filled.TimeStudy.Count)
        Assert.Equal(2, filled.TimeStudyActivities.Count)
    End Sub

    <Fact>
    Public Sub ActivityTypesReadOnlyLoadByShortDescription()
        Dim staff = Guid.NewGuid()
        ' Rows are inserted out of ShortDescription order, with one inactive row and one NULL
        ' LongDescription.
        _db.Insert("TimeStudyActivityType", Guid.NewGuid(), "NUTR", "Intake", "CC01", Nothing, "A", staff, _stamp, True)
        _db.Insert("TimeStudyActivityType", Guid.NewGuid(), "CLRK", "Filing", "CC02", "Records", "I", staff, _stamp, False)

        Dim ds As New TimeStudyActivityTypeReadOnlyDataset()
        ds.FillTimeStudyActivityTypeReadOnlyDataset()

        Assert.Equal({"Filing", "Intake"}, ds.TimeStudyActivityTypeReadOnly.Select(Function(r) r.ShortDescription))
        ' After sorting, index 0 is Filing, the inactive "I" row.
        Dim filing = ds.TimeStudyActivityTypeReadOnly(0)
        Assert.Equal("CLRK", filing.StaffTypeCd)
        Assert.Equal("CC02", filing.CostCategoryCd)
        Assert.Equal("Records", filing.LongDescription)
        Assert.Equal("I", filing.Status)
        Assert.False(filing.NonSchActIn)
        Assert.True(ds.TimeStudyActivityTypeReadOnly(1).IsLongDescriptionNull())
    End Sub

End Class
