' Loads this dataset's category and type tables through their table adapters and writes their
' pending changes back. GetSerializedInventoryDataset fills the tables the same way as
' FillSerializedInventoryDataset and also returns the filled dataset itself. Saving works in four
' passes: deleted type rows, then deleted category rows, then added or modified category rows,
' then added or modified type rows. So types are removed before categories, and categories are
' written before types.
Partial Class SerializedInventoryDataset
    Public Function GetSerializedInventoryDataset() As DataSet

        Dim _tableAdapter As New SerializedInventoryDatasetTableAdapters.SerializedInventoryCategoryTableAdapter
        _tableAdapter.GetSerializedInventoryCategories(Me.SerializedInventoryCategory)

        Dim _tableTypeAdapter As New SerializedInventoryDatasetTableAdapters.SerializedInventoryTypeTableAdapter
        _tableTypeAdapter.GetSerializedInventoryTypes(Me.SerializedInventoryType)

        Return Me
    End Function

    Public Sub FillSerializedInventoryDataset()
        Dim _tableAdapter As New SerializedInventoryDatasetTableAdapters.SerializedInventoryCategoryTableAdapter
        _tableAdapter.GetSerializedInventoryCategories(Me.SerializedInventoryCategory)

        Dim _tableTypeAdapter As New SerializedInventoryDatasetTableAdapters.SerializedInventoryTypeTableAdapter
        _tableTypeAdapter.GetSerializedInventoryTypes(Me.SerializedInventoryType)
    End Sub

    Public Overridable Sub SaveSerializedInventoryDataset()
        Dim _tableAdapter As New SerializedInventoryDatasetTableAdapters.SerializedInventoryCategoryTableAdapter
        Dim _tableTypeAdapter As New SerializedInventoryDatasetTableAdapters.SerializedInventoryTypeTableAdapter

        Dim _drv() As System.Data.DataRow
        ' Passing Nothing for the filter and sort keeps every row, and the Deleted state limits
        ' the array to rows marked for deletion. Update then sends only those rows.
        _drv = Me.SerializedInventoryType.Select(Nothing, Nothing, _
            Data.DataViewRowState.Deleted)
        _tableTypeAdapter.Update(_drv)

        _drv = Me.SerializedInventoryCategory.Select(Nothing, Nothing, _
            Data.DataViewRowState.Deleted)
        _tableAdapter.Update(_drv)

        ' Add condition to select only Added and Modified Rows
        _drv = Me.SerializedInventoryCategory.Select(Nothing, Nothing, _
            Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
        _tableAdapter.Update(_drv)

        _drv = Me.SerializedInventoryType.Select(Nothing, Nothing, _
        Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
        _tableTypeAdapter.Update(_drv)

    End Sub

End Class
