''' <summary>
''' Checks the typed data set built around six query tables: its name and table order, each table's
''' typed Add and FindByID methods, its typed row events and its XML schema. Every test works on a
''' fresh in-memory set, so IDs come from each table's own counter, which is expected to start at -1
''' and step down by one per row. Row events are captured by handlers and compared with the expected
''' order. Schema output is checked both by calling GetTypedTableSchema directly and through XML
''' serialization of a table type.
''' </summary>
Public Class TranslatorDataSetTests

    <Fact>
    Public Sub NewSetHoldsItsTablesAndTheirRowsReadBack()
        Dim ds As New coptic_translatorDataSet()
        Assert.Equal("coptic_translatorDataSet", ds.DataSetName)
        Assert.Equal(New String() {"Coptic Adjectives Query", "Coptic adverbs Query", "Coptic complement 1 Query", "Coptic Complement 2 Query", "Coptic nouns Query", "Coptic prepositions Query"},
                     ds.Tables.Cast(Of System.Data.DataTable)().Select(Function(t) t.TableName).ToArray())
        ' There are eight columns: the seven values taken by AddCoptic_Adjectives_QueryRow plus
        ' ID, which the table fills in itself.
        Assert.Equal(8, New coptic_translatorDataSet.Coptic_Adjectives_QueryDataTable().Columns.Count)

        Dim adjectives = CType(ds.Tables("Coptic Adjectives Query"), coptic_translatorDataSet.Coptic_Adjectives_QueryDataTable)
        Dim seen As coptic_translatorDataSet.Coptic_Adjectives_QueryRowChangeEvent = Nothing
        ' The handler keeps the last RowChanged arguments so that the added row and the Add action
        ' can be checked afterwards.
        AddHandler adjectives.Coptic_Adjectives_QueryRowChanged, Sub(sender, e) seen = e
        ' The fourth argument is Nothing, which leaves Gender null. ID is not passed; as the first
        ' row it gets -1.
        Dim row = adjectives.AddCoptic_Adjectives_QueryRow("ⲛⲁⲛⲉ", "نانيه", "adjective", Nothing, "مصري", "جيد", "ⲟⲩ")
        Assert.Same(row, adjectives.FindByID(-1))
        Assert.Equal(-1, row.ID)
        Assert.Equal("ⲛⲁⲛⲉ", row.Coptic_Adjective)
        Assert.Equal("جيد", row.Translation)
        Assert.False(row.IsTranslationNull())
        Assert.True(row.IsGenderNull())
        ' Reading a null column through its typed property throws StrongTypingException, so
        ' callers must test IsGenderNull first.
        Assert.Throws(Of System.Data.StrongTypingException)(Function() row.Gender)
        Assert.Same(row, seen.Row)
        Assert.Equal(System.Data.DataRowAction.Add, seen.Action)
    End Sub

    <Fact>
    Public Sub EachTableCountsItsIdsDownAndFindsItsTypedRows()
        Dim ds As New coptic_translatorDataSet()
        Dim adverbs = CType(ds.Tables("Coptic adverbs Query"), coptic_translatorDataSet.Coptic_adverbs_QueryDataTable)
        adverbs.AddCoptic_adverbs_QueryRow("ⲁ", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' The second adverb row gets -2 because each add steps the counter down from -1.
        Assert.True(adverbs.AddCoptic_adverbs_QueryRow("ⲃ", Nothing, Nothing, Nothing, Nothing, "هنا", Nothing) Is adverbs.FindByID(-2))
        Dim first = CType(ds.Tables("Coptic complement 1 Query"), coptic_translatorDataSet.Coptic_complement_1_QueryDataTable)
        Assert.Equal("ⲣⲱⲙⲓ", first.AddCoptic_complement_1_QueryRow("ⲣⲱⲙⲓ", Nothing, "noun", Nothing, Nothing, Nothing).coptic_word)
        Dim second = CType(ds.Tables("Coptic Complement 2 Query"), coptic_translatorDataSet.Coptic_Complement_2_QueryDataTable)
        Assert.IsType(Of coptic_translatorDataSet.Coptic_Complement_2_QueryRow)(second.AddCoptic_Complement_2_QueryRow("ⲥ", Nothing, Nothing, Nothing, Nothing, Nothing))
        Dim nouns = CType(ds.Tables("Coptic nouns Query"), coptic_translatorDataSet.Coptic_nouns_QueryDataTable)
        ' The nouns table counts on its own, so its first row is -1 again even though adverbs
        ' reached -2 in the same set.
        Assert.Same(nouns.AddCoptic_nouns_QueryRow("ⲛⲟⲩϯ", Nothing, Nothing, Nothing, Nothing, "الله"), nouns.FindByID(-1))
    End Sub

    <Fact>
    Public Sub PrepositionsTableRaisesChangingDeletingAndDeleted()
        Dim table = CType(New coptic_translatorDataSet().Tables("Coptic prepositions Query"), coptic_translatorDataSet.Coptic_prepositions_QueryDataTable)
        Dim log As New System.Collections.Generic.List(Of String)()
        AddHandler table.Coptic_prepositions_QueryRowChanging, Sub(s, e) log.Add("changing " & e.Action.ToString())
        ' The Deleting handler still reads the ID, so the row's values must be readable when this
        ' event fires.
        AddHandler table.Coptic_prepositions_QueryRowDeleting, Sub(s, e) log.Add("deleting " & CStr(e.Row("ID")))
        AddHandler table.Coptic_prepositions_QueryRowDeleted, Sub(s, e) log.Add("deleted " & e.Action.ToString())
        Dim row = table.AddCoptic_prepositions_QueryRow("ϧⲉⲛ", "خين", "in", "ⲛϧⲏⲧ", "مصري", "في")
        row.Delete()
        ' The expected order is Changing with Add when the row is inserted, then Deleting, then
        ' Deleted with Delete; Delete raises no Changing event here.
        Assert.Equal(New String() {"changing Add", "deleting -1", "deleted Delete"}, log.ToArray())
    End Sub

    <Fact>
    Public Sub TypedTableSchemaNamesTheTableTypeAndAddsTheSetSchemaOnce()
        Dim xs As New System.Xml.Schema.XmlSchemaSet()
        Dim type = coptic_translatorDataSet.Coptic_prepositions_QueryDataTable.GetTypedTableSchema(xs)
        ' A second call with the same schema set must not add the set's schema again, which Single
        ' checks below.
        coptic_translatorDataSet.Coptic_prepositions_QueryDataTable.GetTypedTableSchema(xs)
        Dim tableTypeName = type.Attributes.Cast(Of System.Xml.Schema.XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName")
        Assert.Equal("Coptic_prepositions_QueryDataTable", tableTypeName.FixedValue)
        Dim schemas = xs.Schemas("http://tempuri.org/coptic_translatorDataSet.xsd").Cast(Of System.Xml.Schema.XmlSchema)().ToArray()
        Assert.Single(schemas)
        Dim text As New System.IO.StringWriter()
        schemas(0).Write(text)
        ' Spaces in the table name are written into XML names as _x0020_.
        Assert.Contains("name=""Coptic_x0020_prepositions_x0020_Query""", text.ToString())

        ' XML serialization asks each table type for its schema through the same method.
        Dim exported As New System.Xml.Serialization.XmlSchemas()
        Dim mapping = New System.Xml.Serialization.XmlReflectionImporter().ImportTypeMapping(GetType(coptic_translatorDataSet.Coptic_Adjectives_QueryDataTable))
        Call New System.Xml.Serialization.XmlSchemaExporter(exported).ExportTypeMapping(mapping)
        Dim element As New System.IO.StringWriter()
        exported(0).Write(element)
        Assert.Contains("fixed=""Coptic_Adjectives_QueryDataTable"" name=""tableTypeName""", element.ToString())
    End Sub
End Class
