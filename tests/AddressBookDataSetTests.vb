''' <summary>
''' Tests a typed DataSet that holds one table of address entries. Each test builds its own book,
''' mostly through NewBook, and several check the result with AssertBook. The tests cover key
''' numbering, lookup by key, edits and removal, null and length rules, the read-only key, and typed
''' change events. They also cover round trips through an XML file, XmlSerializer and
''' BinaryFormatter, Clone and Copy, and the generated XML schema types. Only the file-based test
''' touches shared state: it writes a temporary file and deletes it in its Finally block.
''' </summary>
Public Class AddressBookDataSetTests

    ''' <summary>
    ''' Gives each test a fresh two-entry book. The tests expect the first added entry to get
    ''' AddressID 0 and the second AddressID 1, and AssertBook and several other tests rely on those
    ''' keys.
    ''' </summary>
    Private Shared Function NewBook() As AddressBookDataSet
        Dim book As New AddressBookDataSet
        book.Addresses.AddAddressesRow("Ada", "Lovelace", "ada@example.org", "555-0101")
        book.Addresses.AddAddressesRow("Alan", "Turing", "alan@example.org", "555-0102")
        Return book
    End Function

    ''' <summary>
    ''' Checks the count and also that key 1 still finds the second entry. A rebuilt book must keep
    ''' its key values, not just its number of rows.
    ''' </summary>
    Private Shared Sub AssertBook(book As AddressBookDataSet)
        Assert.Equal(2, book.Addresses.Count)
        Assert.Equal("Turing", book.Addresses.FindByAddressID(1).LastName)
    End Sub

    <Fact>
    Public Sub KeepsEntriesNumberedInOrder()
        Dim book = NewBook()
        ' A row made by NewAddressesRow is not in the table until it is passed to AddAddressesRow.
        ' The check below expects it to get key 2, after the two keys NewBook used.
        Dim row = book.Addresses.NewAddressesRow()
        row.FirstName = "Grace" : row.LastName = "Hopper" : row.Email = "grace@example.org" : row.PhoneNumber = "555-0103"
        book.Addresses.AddAddressesRow(row)

        Assert.Equal(3, book.Addresses.Count)
        Assert.Equal("ada@example.org", book.Addresses(0).Email)
        Dim seen As New List(Of String)
        For Each entry As AddressBookDataSet.AddressesRow In book.Addresses
            seen.Add(entry.AddressID & " " & entry.FirstName & " " & entry.PhoneNumber)
        Next
        Assert.Equal({"0 Ada 555-0101", "1 Alan 555-0102", "2 Grace 555-0103"}, seen)
    End Sub

    <Fact>
    Public Sub FindsByIdOrNothing()
        Dim book = NewBook()
        Assert.Equal("Alan", book.Addresses.FindByAddressID(1).FirstName)
        ' Looking up a key that no row has returns Nothing instead of throwing.
        Assert.Null(book.Addresses.FindByAddressID(7))
    End Sub

    <Fact>
    Public Sub ChangesAndRemovesEntries()
        Dim book = NewBook()
        Dim ada = book.Addresses.FindByAddressID(0)
        ada.Email = "ada@analytical.org"
        Assert.Equal("ada@analytical.org", book.Addresses.FindByAddressID(0).Email)

        ' After the first row is removed, the second entry moves to index 0 but keeps key 1. From
        ' then on, position and AddressID no longer match.
        book.Addresses.RemoveAddressesRow(ada)
        Assert.Equal(1, book.Addresses.Count)
        Assert.Null(book.Addresses.FindByAddressID(0))
        Assert.Equal("Alan", book.Addresses(0).FirstName)
    End Sub

    <Fact>
    Public Sub RefusesMissingFieldAndLeavesBookAsItWas()
        Dim book = NewBook()
        ' The row with a Nothing email is refused when it is added. The count check shows the
        ' failed add left no partial row behind. The next assertion shows the same rule applies
        ' when editing a field of a row already in the table.
        Assert.Throws(Of NoNullAllowedException)(Sub() book.Addresses.AddAddressesRow("Grace", "Hopper", Nothing, "555-0103"))
        Assert.Equal(2, book.Addresses.Count)
        Assert.Throws(Of NoNullAllowedException)(Sub() book.Addresses(0).LastName = Nothing)
    End Sub

    <Theory>
    <InlineData("FirstName", 30)>
    <InlineData("LastName", 30)>
    <InlineData("Email", 50)>
    <InlineData("PhoneNumber", 15)>
    Public Sub RefusesValuesOverMaxLength(column As String, limit As Integer)
        Dim book = NewBook()
        Dim values = {"Grace", "Hopper", "grace@example.org", "555-0103"}
        ' AddressID sits at ordinal 0, so subtracting one maps a column to its slot among the four
        ' add arguments. For example, Email at ordinal 3 maps to values(2).
        Dim index = book.Addresses.Columns(column).Ordinal - 1
        ' A value exactly at the limit must be accepted, which gives three rows. A value one
        ' character longer must be refused, and the count stays at three.
        values(index) = New String("x"c, limit)
        book.Addresses.AddAddressesRow(values(0), values(1), values(2), values(3))

        values(index) = New String("x"c, limit + 1)
        Assert.ThrowsAny(Of ArgumentException)(Sub() book.Addresses.AddAddressesRow(values(0), values(1), values(2), values(3)))
        Assert.Equal(3, book.Addresses.Count)
    End Sub

    <Fact>
    Public Sub AddressIdIsReadOnly()
        Dim book = NewBook()
        ' The key cannot be assigned once the row exists, and the failed assignment leaves it at
        ' 0.
        Assert.Throws(Of ReadOnlyException)(Sub() book.Addresses(0).AddressID = 5)
        Assert.Equal(0, book.Addresses(0).AddressID)
    End Sub

    <Fact>
    Public Sub ReportsTypedChanges()
        Dim book As New AddressBookDataSet
        Dim log As New List(Of String)
        AddHandler book.Addresses.AddressesRowChanging, Sub(s, e) log.Add("Changing " & e.Action.ToString() & " " & e.Row.FirstName)
        AddHandler book.Addresses.AddressesRowChanged, Sub(s, e) log.Add("Changed " & e.Action.ToString() & " " & e.Row.FirstName)
        AddHandler book.Addresses.AddressesRowDeleting, Sub(s, e) log.Add("Deleting " & e.Action.ToString() & " " & e.Row.FirstName)
        ' Deleting a row that was added but never accepted detaches it. By the Deleted event its
        ' state reads Detached, which is why this handler logs the state rather than a name.
        AddHandler book.Addresses.AddressesRowDeleted, Sub(s, e) log.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())

        Dim row = book.Addresses.AddAddressesRow("Ada", "Lovelace", "ada@example.org", "555-0101")
        row.FirstName = "Augusta"
        row.Delete()

        ' Each action raises its Changing event before its Changed event. The change events
        ' already see the new first name.
        Assert.Equal({"Changing Add Ada", "Changed Add Ada", "Changing Change Augusta", "Changed Change Augusta",
                      "Deleting Delete Augusta", "Deleted Delete Detached"}, log)
    End Sub

    <Fact>
    Public Sub SavesToAndLoadsFromXmlFile()
        Dim path = IO.Path.GetTempFileName()
        Try
            NewBook().WriteXml(path)
            Dim loaded As New AddressBookDataSet
            loaded.ReadXml(path)
            AssertBook(loaded)
            ' After a reload, numbering continues from the stored rows, so a new entry gets key 2.
            Assert.Equal(2, loaded.Addresses.AddAddressesRow("Grace", "Hopper", "grace@example.org", "555-0103").AddressID)
        Finally
            ' Runs even when an assertion fails, so the temporary file is always removed.
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim book = NewBook()
        ' The book must survive XmlSerializer both with its schema written out and without it.
        book.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(AddressBookDataSet))
        Dim text As New StringWriter
        serializer.Serialize(text, book)
        AssertBook(CType(serializer.Deserialize(New StringReader(text.ToString())), AddressBookDataSet))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim book = NewBook()
        ' XML remoting is tried with both schema modes; binary remoting is tried only with
        ' ExcludeSchema.
        book.RemotingFormat = format
        book.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter
        Dim stream As New MemoryStream
        formatter.Serialize(stream, book)
        ' Rewinds the stream; without this, Deserialize would start reading at the end of the
        ' written data.
        stream.Position = 0
        AssertBook(CType(formatter.Deserialize(stream), AddressBookDataSet))
    End Sub

    <Fact>
    Public Sub ClonesEmptyAndCopiesWithRows()
        Dim book = NewBook()
        book.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone keeps the structure and the schema mode but no rows, and the clone's table still
        ' assigns keys and finds rows by them. Copy, checked at the end, also carries the rows.
        Dim clone = CType(book.Clone(), AddressBookDataSet)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.Addresses.Count)
        Dim grace = clone.Addresses.AddAddressesRow("Grace", "Hopper", "grace@example.org", "555-0103")
        Assert.Same(grace, clone.Addresses.FindByAddressID(grace.AddressID))

        Dim table = CType(book.Addresses.Clone(), AddressBookDataSet.AddressesDataTable)
        Assert.Equal(0, table.Count)
        table.AddAddressesRow("Grace", "Hopper", "grace@example.org", "555-0103")
        Assert.Equal("Grace", table(0).FirstName)

        AssertBook(CType(book.Copy(), AddressBookDataSet))
    End Sub

    <Fact>
    Public Sub DescribesItsXmlType()
        Const ns = "http://tempuri.org/AddressBookDataSet.xsd"
        Dim schemas As New XmlSchemaSet
        Dim setType = AddressBookDataSet.GetTypedDataSetSchema(schemas)
        Assert.True(schemas.Contains(ns))
        ' The data set's XML type is a sequence whose first item is an any element in the data
        ' set's namespace. The schema for that namespace is added to the set passed in.
        Assert.Equal(ns, CType(CType(setType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)

        Dim tableSchemas As New XmlSchemaSet
        Dim tableType = AddressBookDataSet.AddressesDataTable.GetTypedTableSchema(tableSchemas)
        Assert.True(tableSchemas.Contains(ns))
        ' The table type carries two fixed attributes, in this order: the namespace and the
        ' table's type name.
        Dim fixedValues = tableType.Attributes.Cast(Of XmlSchemaAttribute).Select(Function(a) a.Name & "=" & a.FixedValue)
        Assert.Equal({"namespace=" & ns, "tableTypeName=AddressesDataTable"}, fixedValues)
    End Sub

    <Fact>
    Public Sub RoundTripsTableThroughXmlSerializer()
        Dim serializer As New XmlSerializer(GetType(AddressBookDataSet.AddressesDataTable))
        Dim table As New AddressBookDataSet.AddressesDataTable
        table.AddAddressesRow("Ada", "Lovelace", "ada@example.org", "555-0101")
        table.AddAddressesRow("Alan", "Turing", "alan@example.org", "555-0102")
        Dim text As New StringWriter
        serializer.Serialize(text, table)
        ' A table serialized on its own must come back with both rows and their keys.
        table = CType(serializer.Deserialize(New StringReader(text.ToString())), AddressBookDataSet.AddressesDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal("Turing", table.FindByAddressID(1).LastName)
    End Sub
End Class
