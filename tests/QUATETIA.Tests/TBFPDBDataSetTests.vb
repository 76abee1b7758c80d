''' <summary>
''' Exercises the generated typed dataset in memory, with no database behind it. The tests add a
''' CCC_Code row, find it by its key and watch the table's row-changed event. They also read a null
''' column through its typed property, round-trip a typed table through XmlSerializer, and call
''' GetTypedTableSchema for two tables against one schema set.
''' </summary>
Public Class TBFPDBDataSetTests

    <Fact>
    Public Sub AddedRowIsFoundByKeyAndRaisesChanged()
        Dim ds As New TBFPDBDataSet()
        Dim changed As New List(Of TBFPDBDataSet.CCC_CodeRowChangeEvent)
        AddHandler ds.CCC_Code.CCC_CodeRowChanged, Sub(sender, e) changed.Add(e)

        ' 識別碼 is not among the arguments, so the test looks the row up by the value the added row
        ' holds.
        Dim row = ds.CCC_Code.AddCCC_CodeRow("8471300000", "筆記型電腦", "Notebook", "01", "Y", "N", "N", "N", "N", "N")

        Assert.Same(row, ds.CCC_Code.FindBy識別碼(row.識別碼))
        Assert.Equal("Notebook", ds.CCC_Code.FindBy識別碼(row.識別碼).E_Nam)
        Assert.Single(changed)
        Assert.Same(row, changed(0).Row)
        Assert.Equal(DataRowAction.Add, changed(0).Action)
    End Sub

    <Fact>
    Public Sub DBNullTypedReadThrowsStrongTypingException()
        Dim ds As New TBFPDBDataSet()
        ' Nothing for C_Name is stored as DBNull, so the typed getter throws unless IsC_NameNull
        ' is checked first.
        Dim row = ds.CCC_Code.AddCCC_CodeRow("8471300000", Nothing, "Notebook", "01", "Y", "N", "N", "N", "N", "N")

        Assert.True(row.IsC_NameNull())
        Assert.Throws(Of StrongTypingException)(Function() row.C_Name)
    End Sub

    <Fact>
    Public Sub TypedTableSurvivesXmlSerializerRoundTrip()
        Dim table As New TBFPDBDataSet.CCC_CodeDataTable()
        table.AddCCC_CodeRow("8471300000", "筆記型電腦", "Notebook", "01", "Y", "N", "N", "N", "N", "N")
        table.AddCCC_CodeRow("8528590000", "顯示器", "Monitor", "02", "N", "Y", "N", "N", "N", "N")
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(TBFPDBDataSet.CCC_CodeDataTable))
        Dim text As New IO.StringWriter()

        serializer.Serialize(text, table)
        Dim copy = CType(serializer.Deserialize(New IO.StringReader(text.ToString())), TBFPDBDataSet.CCC_CodeDataTable)

        Assert.Equal(2, copy.Rows.Count)
        Dim monitor = CType(copy.Rows(1), TBFPDBDataSet.CCC_CodeRow)
        Assert.Equal("Monitor", monitor.E_Nam)
        Assert.Equal("顯示器", monitor.C_Name)
        ' The lookup succeeds on the copy, so the key survives deserialization along with the
        ' rows.
        Assert.Same(monitor, copy.FindBy識別碼(monitor.識別碼))
    End Sub

    <Fact>
    Public Sub TypedTableSchemaIsAddedToASchemaSetOnce()
        Dim schemas As New System.Xml.Schema.XmlSchemaSet()

        Dim type = TBFPDBDataSet.CCC_CodeDataTable.GetTypedTableSchema(schemas)
        TBFPDBDataSet.Doc_TypeDataTable.GetTypedTableSchema(schemas)

        ' Both tables belong to the same dataset schema, so the second call adds nothing to the
        ' set.
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/TBFPDBDataSet.xsd"))
        Assert.Equal("http://tempuri.org/TBFPDBDataSet.xsd", type.Attributes.OfType(Of System.Xml.Schema.XmlSchemaAttribute)().First(Function(a) a.Name = "namespace").FixedValue)
    End Sub

End Class
