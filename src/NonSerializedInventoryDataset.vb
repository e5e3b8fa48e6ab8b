' Loads the typed dataset's category and type tables from the database through their table
' adapters, and writes pending row changes back through the same adapters. Loading fills
' categories before types. Saving runs in a fixed order: type deletions, then category deletions,
' then category inserts and edits, then type inserts and edits.
Imports TALMEBEX.Services.SystemAdministration


Partial Class NonSerializedInventoryDataset
    ''' <summary>
    ''' Fills both tables the same way FillNonSerializedInventoriesDataset does, then returns this
    ''' same instance rather than a new dataset.
    ''' </summary>
    Public Function GetNonSerializedInventoriesDataset() As DataSet
        Dim taNSICs As NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter = New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter
        taNSICs.GetNonSerializedInventoryCategories(Me.NonSerializedInventoryCategory)

        Dim taNSIs As NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter = New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter
        taNSIs.GetNonSerializedInventoryItems(Me.NonSerializedInventoryType)

        Return Me
    End Function

    Public Sub FillNonSerializedInventoriesDataset()
        Dim taNSICs As NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter = New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter
        taNSICs.GetNonSerializedInventoryCategories(Me.NonSerializedInventoryCategory)

        Dim taNSIs As NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter = New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter
        taNSIs.GetNonSerializedInventoryItems(Me.NonSerializedInventoryType)
    End Sub

    ''' <summary>
    ''' Declared Overridable, so a derived class can replace this save sequence.
    ''' </summary>
    Public Overridable Sub SaveNonSerializedInventoryDataset()
        Dim nsicTA As NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter = New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryCategoryTableAdapter
        Dim nsiTA As NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter = New NonSerializedInventoryDatasetTableAdapters.NonSerializedInventoryTypeTableAdapter

        'delete children first
        Dim deletedRowsArray() As DataRow = Me.NonSerializedInventoryType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Select with DataViewRowState.Deleted returns only rows marked deleted. For example, if
        ' one category and its two types were removed, the two type deletes run here before the
        ' category delete.
        nsiTA.Update(deletedRowsArray)

        deletedRowsArray = Me.NonSerializedInventoryCategory.Select(Nothing, Nothing, DataViewRowState.Deleted)
        nsicTA.Update(deletedRowsArray)

        'commit the parent first
        Dim changedRowsArray() As DataRow = Me.NonSerializedInventoryCategory.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Added Or ModifiedCurrent selects inserted and edited rows, so new categories are saved
        ' before the new types that follow.
        nsicTA.Update(changedRowsArray)

        changedRowsArray = Me.NonSerializedInventoryType.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        nsiTA.Update(changedRowsArray)
    End Sub
End Class
