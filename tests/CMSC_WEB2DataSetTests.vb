''' <summary>
''' Checks the typed product data set: IDs count down from -1 in add order, names are required and
''' length-limited, and rows can be found, removed, watched through typed events, serialized and
''' cloned. WithProducts fills a fresh data set through the typed add method. AssertProducts checks
''' names and IDs by position, so each test that uses both relies on rows getting -1, -2 and so on
''' in insertion order.
''' </summary>
Public Class CMSC_WEB2DataSetTests

    ''' <summary>
    ''' Each call builds a new data set, so numbering starts again at -1 for every test.
    ''' </summary>
    Private Shared Function WithProducts(ParamArray names() As String) As CMSC_WEB2DataSet
        Dim ds As New CMSC_WEB2DataSet()
        For Each name In names
            ds.CMSC_WEB2DataSetTable.AddCMSC_WEB2DataSetTableRow(name)
        Next
        Return ds
    End Function

    Private Shared Sub AssertProducts(table As CMSC_WEB2DataSet.CMSC_WEB2DataSetTableDataTable, ParamArray names() As String)
        Assert.Equal(names.Length, table.Count)
        For i = 0 To names.Length - 1
            Assert.Equal(names(i), table(i).Name)
            ' Row i must hold -(i+1), so the first row is -1 and the third is -3; table order and
            ' the ID sequence must agree.
            Assert.Equal(-(i + 1), table(i).ProductID)
        Next
    End Sub

    <Fact>
    Public Sub AddsProductsNumberedDownFromMinusOne()
        Dim ds = WithProducts("Widget", "Gadget")
        Dim table = ds.CMSC_WEB2DataSetTable
        ' NewRow followed by the row overload of Add uses the same numbering as the name overload,
        ' so Gizmo gets -3 after Widget and Gadget.
        Dim row = table.NewCMSC_WEB2DataSetTableRow()
        row.Name = "Gizmo"
        table.AddCMSC_WEB2DataSetTableRow(row)
        AssertProducts(table, "Widget", "Gadget", "Gizmo")
    End Sub

    <Fact>
    Public Sub RefusesMissingOrLongNameAndKeepsProductIDReadOnly()
        Dim table = WithProducts("Widget").CMSC_WEB2DataSetTable
        ' The CType selects the String overload, and the null is refused by the column's no-null
        ' rule rather than by an argument check.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddCMSC_WEB2DataSetTableRow(CType(Nothing, String)))
        Assert.Throws(Of ArgumentException)(Sub() table.AddCMSC_WEB2DataSetTableRow(New String("x"c, 51)))
        Assert.Throws(Of ReadOnlyException)(Sub() table(0).ProductID = 5)
        ' The refused adds leave no partial rows: only Widget remains, still with ID -1.
        AssertProducts(table, "Widget")
    End Sub

    <Fact>
    Public Sub FindsAProductByID()
        Dim table = WithProducts("Widget", "Gadget").CMSC_WEB2DataSetTable
        Assert.Equal("Gadget", table.FindByProductID(-2).Name)
        ' With two rows the IDs are -1 and -2, so -3 finds nothing and returns Nothing instead of
        ' throwing.
        Assert.Null(table.FindByProductID(-3))
    End Sub

    <Fact>
    Public Sub RemovesAProduct()
        Dim table = WithProducts("Widget", "Gadget").CMSC_WEB2DataSetTable
        ' Removing the row with ID -1 drops it from the table, so Gadget moves to index 0.
        table.RemoveCMSC_WEB2DataSetTableRow(table.FindByProductID(-1))
        Assert.Null(table.FindByProductID(-1))
        Assert.Equal(1, table.Count)
        Assert.Equal("Gadget", table(0).Name)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = New CMSC_WEB2DataSet().CMSC_WEB2DataSetTable
        Dim seen As New List(Of String)
        Dim rows As New List(Of CMSC_WEB2DataSet.CMSC_WEB2DataSetTableRow)
        ' The record lambda builds one handler per event and tags each entry with that event's
        ' name, so the list shows which event fired and in what order.
        Dim record = Function(kind As String) CType(Sub(sender As Object, e As CMSC_WEB2DataSet.CMSC_WEB2DataSetTableRowChangeEvent)
                                                      seen.Add(kind & " " & e.Action.ToString())
                                                      rows.Add(e.Row)
                                                  End Sub, CMSC_WEB2DataSet.CMSC_WEB2DataSetTableRowChangeEventHandler)
        AddHandler table.CMSC_WEB2DataSetTableRowChanging, record("Changing")
        AddHandler table.CMSC_WEB2DataSetTableRowChanged, record("Changed")
        AddHandler table.CMSC_WEB2DataSetTableRowDeleting, record("Deleting")
        AddHandler table.CMSC_WEB2DataSetTableRowDeleted, record("Deleted")
        Dim row = table.AddCMSC_WEB2DataSetTableRow("Widget")
        row.Delete()
        ' Adding raises Changing then Changed, and deleting the added row raises Deleting then
        ' Deleted; every event carries the same row object.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsAsXml()
        Dim ds = WithProducts("Widget", "Gadget")
        Dim writer As New StringWriter()
        ' WriteSchema embeds the schema in the output, and reading it back must keep the names and
        ' the negative IDs in order.
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim loaded As New CMSC_WEB2DataSet()
        loaded.ReadXml(New StringReader(writer.ToString()))
        AssertProducts(loaded.CMSC_WEB2DataSetTable, "Widget", "Gadget")

        ' XmlSerializer is run on the whole data set and then on the table alone, and each round
        ' trip must keep names and IDs.
        Dim dataSetSerializer As New Xml.Serialization.XmlSerializer(GetType(CMSC_WEB2DataSet))
        writer = New StringWriter()
        dataSetSerializer.Serialize(writer, ds)
        loaded = CType(dataSetSerializer.Deserialize(New StringReader(writer.ToString())), CMSC_WEB2DataSet)
        AssertProducts(loaded.CMSC_WEB2DataSetTable, "Widget", "Gadget")

        Dim tableSerializer As New Xml.Serialization.XmlSerializer(GetType(CMSC_WEB2DataSet.CMSC_WEB2DataSetTableDataTable))
        writer = New StringWriter()
        tableSerializer.Serialize(writer, ds.CMSC_WEB2DataSetTable)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(writer.ToString())), CMSC_WEB2DataSet.CMSC_WEB2DataSetTableDataTable)
        AssertProducts(table, "Widget", "Gadget")
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub SerializesThroughItsSerializationConstructor(mode As SchemaSerializationMode)
        Dim ds = WithProducts("Widget", "Gadget")
        ds.SchemaSerializationMode = mode
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so that Deserialize starts at the first byte Serialize wrote.
        stream.Position = 0
        Dim loaded = CType(formatter.Deserialize(stream), CMSC_WEB2DataSet)
        AssertProducts(loaded.CMSC_WEB2DataSetTable, "Widget", "Gadget")
    End Sub

    <Fact>
    Public Sub ClonesTheSchemaWithoutRows()
        Dim ds = WithProducts("Widget")
        ' Clone copies structure but no rows, so both the data set copy and the table copy are
        ' empty yet keep their named columns.
        Dim copy = CType(ds.Clone(), CMSC_WEB2DataSet)
        Assert.Equal(0, copy.CMSC_WEB2DataSetTable.Count)
        Assert.Equal("ProductID", copy.CMSC_WEB2DataSetTable.ProductIDColumn.ColumnName)
        Dim tableCopy = CType(ds.CMSC_WEB2DataSetTable.Clone(), CMSC_WEB2DataSet.CMSC_WEB2DataSetTableDataTable)
        Assert.Equal(0, tableCopy.Count)
        Assert.Equal("Name", tableCopy.NameColumn.ColumnName)
        ' Once the table is removed from the copy's Tables collection, the typed property returns
        ' Nothing.
        copy.Tables.Remove(copy.CMSC_WEB2DataSetTable)
        Assert.Null(copy.CMSC_WEB2DataSetTable)
    End Sub
End Class
