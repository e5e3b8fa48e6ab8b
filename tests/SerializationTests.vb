''' <summary>
''' Builds a typed dataset with one category row and two child type rows, round-trips it through
''' XmlSerializer, and checks that values, the parent-child link and the schema survive, with Clone
''' copying structure but no rows.
''' </summary>
Public Class SerializationTests

    ' A typed dataset with rows in two related tables crosses a service boundary as XML.
    <Fact>
    Public Sub TypedDatasetRoundTripsThroughXmlSerializer()
        Dim ds As New NonSerializedInventoryDataset()
        Dim stamp As New Date(2026, 3, 4, 5, 6, 7)
        ' Every row uses the same timestamp, so the InsertDt check can compare the deserialized
        ' value exactly.
        Dim category = ds.NonSerializedInventoryCategory.AddNonSerializedInventoryCategoryRow(Guid.NewGuid(), "Car seats", True, 2, "A", Guid.NewGuid(), stamp, Guid.NewGuid(), stamp)
        ' Passing the category row links each type row to its parent through the relation, which
        ' the Assert.Same check later depends on.
        ds.NonSerializedInventoryType.AddNonSerializedInventoryTypeRow(Guid.NewGuid(), category, "Infant seat", 1, True, "A", Guid.NewGuid(), stamp, Guid.NewGuid(), stamp)
        ds.NonSerializedInventoryType.AddNonSerializedInventoryTypeRow(Guid.NewGuid(), category, "Booster", 2, False, "I", Guid.NewGuid(), stamp, Guid.NewGuid(), stamp)

        Dim serializer As New XmlSerializer(GetType(NonSerializedInventoryDataset))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(xml.ToString())), NonSerializedInventoryDataset)

        Assert.Equal(1, back.NonSerializedInventoryCategory.Count)
        Dim backCategory = back.NonSerializedInventoryCategory.FindByID(category.ID)
        Assert.Equal("Car seats", backCategory.Name)
        Assert.Equal(stamp, backCategory.InsertDt)
        Dim types = backCategory.GetNonSerializedInventoryTypeRows()
        ' Sorting the descriptions makes the check independent of the order the child rows come
        ' back in.
        Assert.Equal({"Booster", "Infant seat"}, types.Select(Function(t) t.Description).OrderBy(Function(d) d))
        Assert.All(types, Sub(t) Assert.Same(backCategory, t.NonSerializedInventoryCategoryRow))

        Dim copy = CType(back.Clone(), NonSerializedInventoryDataset)
        ' DataSet.Clone copies tables and relations but no data, so the copy is empty yet keeps
        ' the foreign-key relation.
        Assert.Equal(0, copy.NonSerializedInventoryCategory.Count)
        Assert.NotNull(copy.Relations("FK_NonSerializedInventoryType_NonSerializedInventoryCategory"))
    End Sub

End Class
