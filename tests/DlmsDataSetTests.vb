Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization

Public Class DlmsDataSetTests

    ''' <summary>
    ''' Shared fixed dates let the expected arrays compare with exactly the values that AddRecord
    ''' stored.
    ''' </summary>
    Private Shared ReadOnly Issued As New Date(2020, 1, 15)
    Private Shared ReadOnly Expires As New Date(2025, 1, 14)

    ''' <summary>
    ''' Every row gets identical values except the owner name, passed in column order without ID.
    ''' Uniqueness therefore rests only on the auto-assigned ID.
    ''' </summary>
    Private Shared Function AddRecord(ByVal ds As dlms1DataSet, ByVal owner As String) As dlms1DataSet.dlmsRow
        Return ds.dlms.AdddlmsRow(1001, 2002, owner, Issued, Expires, 3003, 34, "B+", "Hari", "Bagmati", "Kathmandu",
                                  "Kathmandu Metro", 7, "Baneshwor", "Office 12", "9800000000", "Teacher", "Masters",
                                  4004, "Lalitpur", 5005, "B", "Sita", "Ram", "Pokhara 4")
    End Function

    ''' <summary>
    ''' Rows are compared pairwise by position, so both tables must hold the same rows in the same
    ''' order. ItemArray covers ID and any DBNull cells, while reading the typed Owners_Name getter
    ''' also checks that the accessor works on the read-back row.
    ''' </summary>
    Private Shared Sub AssertSameRecords(ByVal expected As dlms1DataSet.dlmsDataTable, ByVal actual As dlms1DataSet.dlmsDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i As Integer = 0 To expected.Count - 1
            Assert.Equal(expected(i).ItemArray, actual(i).ItemArray)
            Assert.Equal(expected(i).Owners_Name, actual(i).Owners_Name)
        Next
    End Sub

    ''' <summary>
    ''' Clearing the second row's phone means that every round trip using this pair also has to
    ''' preserve a DBNull cell.
    ''' </summary>
    Private Shared Function TwoRecords() As dlms1DataSet
        Dim ds As New dlms1DataSet()
        AddRecord(ds, "Asha Shrestha")
        AddRecord(ds, "Bikash Thapa").SetPhone_NoNull()
        Return ds
    End Function

    <Fact>
    Public Sub AdddlmsRow_RecordsEveryValueUnderNewIds()
        Dim ds As New dlms1DataSet()
        Dim first = AddRecord(ds, "Asha Shrestha")
        Dim second = AddRecord(ds, "Bikash Thapa")

        ' IDs start at -1 and step down by one per added row, so the second row gets -2.
        Assert.Equal(-1, first.ID)
        Assert.Equal(-2, second.ID)
        ' The expected array follows the AdddlmsRow parameter order, so a swapped column mapping
        ' in either the add method or the typed getters fails here.
        Assert.Equal(New Object() {1001, 2002, "Asha Shrestha", Issued, Expires, 3003, 34, "B+", "Hari", "Bagmati", "Kathmandu",
                                   "Kathmandu Metro", 7, "Baneshwor", "Office 12", "9800000000", "Teacher", "Masters",
                                   4004, "Lalitpur", 5005, "B", "Sita", "Ram", "Pokhara 4"},
                     New Object() {first.License_No, first.Hollogram_No, first.Owners_Name, first.Issue_Date, first.Expire_Date,
                                   first.Card_No, first.Age, first.Blood_Group, first._Father_Husband_Name, first.Zone, first.District,
                                   first._Munciplality_Vdc, first.Ward_No, first.Tole, first._Contact_Address_Office, first.Phone_No,
                                   first.Occupation, first.Qualification, first.Citizenship_No, first.Citizenship_Provider_District,
                                   first.Passport_No, first.License_Category, first.Data_Recorder, first.License_Provider,
                                   first.Temporary_Address})

        ' NewdlmsRow gives a detached row with the table's columns. Only the AdddlmsRow(row)
        ' overload puts it into the table, at the end, as index 2.
        Dim row = ds.dlms.NewdlmsRow()
        row.Owners_Name = "Chandra Rai"
        ds.dlms.AdddlmsRow(row)
        Assert.Equal(3, ds.dlms.Count)
        Assert.Same(row, ds.dlms(2))
    End Sub

    <Fact>
    Public Sub FindByID_ReturnsTheRowOrNothing()
        Dim ds = TwoRecords()

        Assert.Equal("Bikash Thapa", ds.dlms.FindByID(-2).Owners_Name)
        ' A missing key yields Nothing rather than an exception, so callers must check the result
        ' before reading fields.
        Assert.Null(ds.dlms.FindByID(5))
    End Sub

    <Fact>
    Public Sub EmptyFields_AreReportedRefusedAndSet()
        Dim ds As New dlms1DataSet()
        ' A row added with no values set holds DBNull in every column the table does not fill
        ' itself.
        Dim row = ds.dlms.NewdlmsRow()
        ds.dlms.AdddlmsRow(row)

        Assert.True(row.IsAgeNull())
        Assert.True(row.IsOwners_NameNull())
        Assert.True(row.Is_Father_Husband_NameNull())
        Dim ageError = Assert.Throws(Of StrongTypingException)(Function() row.Age)
        ' The message uses the column's own name, "Owners Name" with a space, not the property
        ' name Owners_Name.
        Assert.Equal("The value for column 'Age' in table 'dlms' is DBNull.", ageError.Message)
        Dim nameError = Assert.Throws(Of StrongTypingException)(Function() row.Owners_Name)
        Assert.Equal("The value for column 'Owners Name' in table 'dlms' is DBNull.", nameError.Message)

        ' Assigning a value clears the null state, and the Set...Null method restores DBNull.
        row.Phone_No = "014400000"
        Assert.False(row.IsPhone_NoNull())
        row.SetPhone_NoNull()
        Assert.True(row.IsPhone_NoNull())
    End Sub

    <Fact>
    Public Sub ColumnRules_RefuseTooLongTextAndRepeatedIds()
        Dim ds As New dlms1DataSet()
        Dim row = AddRecord(ds, "Asha Shrestha")

        ' Owners Name allows at most 50 characters and Temporary Address at most 60. One character
        ' more throws ArgumentException, and the earlier value is kept.
        row.Owners_Name = New String("a"c, 50)
        Assert.Throws(Of ArgumentException)(Sub() row.Owners_Name = New String("b"c, 51))
        Assert.Equal(New String("a"c, 50), row.Owners_Name)
        row.Temporary_Address = New String("c"c, 60)
        Assert.Throws(Of ArgumentException)(Sub() row.Temporary_Address = New String("d"c, 61))
        Assert.Equal(New String("c"c, 60), row.Temporary_Address)

        ' Copying an existing ID onto a new row breaks the unique key, so the add is refused and
        ' the count stays at 1.
        Dim twin = ds.dlms.NewdlmsRow()
        twin.ID = row.ID
        Assert.Throws(Of ConstraintException)(Sub() ds.dlms.AdddlmsRow(twin))
        Assert.Equal(1, ds.dlms.Count)
    End Sub

    <Fact>
    Public Sub RemovedlmsRow_TakesTheRowOutAndRowEventsAreRaised()
        Dim ds = TwoRecords()
        ' Accepting changes first turns the rows into unchanged records, so the events below come
        ' from an ordinary edit and removal, not from a pending insert.
        ds.AcceptChanges()
        Dim row = ds.dlms(0)
        Dim seen As New List(Of String)
        ' Each handler logs its own label, the event's action and whether the event row is the
        ' watched first row.
        Dim record = Function(name As String) New dlms1DataSet.dlmsRowChangeEventHandler(
                         Sub(s, e) seen.Add(name & " " & e.Action.ToString() & " " & (e.Row Is row).ToString()))
        AddHandler ds.dlms.dlmsRowChanging, record("Changing")
        AddHandler ds.dlms.dlmsRowChanged, record("Changed")
        AddHandler ds.dlms.dlmsRowDeleting, record("Deleting")
        AddHandler ds.dlms.dlmsRowDeleted, record("Deleted")

        ' A single field assignment raises Changing and then Changed, both with action Change.
        row.Age = 35
        Assert.Equal({"Changing Change True", "Changed Change True"}, seen)

        seen.Clear()
        ds.dlms.RemovedlmsRow(row)
        ' Only the first two log entries are checked: Deleting and then Deleted, for the removed
        ' row.
        Assert.Equal({"Deleting Delete True", "Deleted Delete True"}, seen.Take(2))
        Assert.Equal(1, ds.dlms.Count)
        Assert.Equal("Bikash Thapa", ds.dlms(0).Owners_Name)
        ' ID -1 belonged to the removed row, so the lookup now finds nothing while Bikash Thapa
        ' remains.
        Assert.Null(ds.dlms.FindByID(-1))
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsAndSchemaProvidersAddTheSchemaOnce()
        Dim ds = TwoRecords()

        Dim text As New StringWriter()
        ' Writing with WriteSchema and reading into a new typed set must restore both rows,
        ' including the DBNull phone.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim read As New dlms1DataSet()
        read.ReadXml(New StringReader(text.ToString()))
        AssertSameRecords(ds.dlms, read.dlms)

        ' The XmlSerializer path goes through the typed dataset's own serializer support instead
        ' of WriteXml.
        Dim serializer As New XmlSerializer(GetType(dlms1DataSet))
        Dim serialized As New StringWriter()
        serializer.Serialize(serialized, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(serialized.ToString())), dlms1DataSet)
        AssertSameRecords(ds.dlms, back.dlms)

        ' Each schema provider is called twice on the same set, and the count staying at 1 shows
        ' that a repeated call does not add the schema again.
        Dim setSchemas As New XmlSchemaSet()
        Assert.NotNull(dlms1DataSet.GetTypedDataSetSchema(setSchemas))
        dlms1DataSet.GetTypedDataSetSchema(setSchemas)
        Assert.Equal(1, setSchemas.Count)
        Dim tableSchemas As New XmlSchemaSet()
        Assert.NotNull(dlms1DataSet.dlmsDataTable.GetTypedTableSchema(tableSchemas))
        dlms1DataSet.dlmsDataTable.GetTypedTableSchema(tableSchemas)
        Assert.Equal(1, tableSchemas.Count)
    End Sub

    ''' <summary>
    ''' The stream is rewound after writing so that deserialization reads from the start.
    ''' </summary>
    Private Shared Function BinaryRoundTrip(ByVal value As Object) As Object
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return formatter.Deserialize(stream)
        End Using
    End Function

    <Fact>
    Public Sub BinarySerialization_KeepsTypedRecordsWithAndWithoutSchema()
        Dim ds = TwoRecords()

        AssertSameRecords(ds.dlms, CType(BinaryRoundTrip(ds), dlms1DataSet).dlms)
        ' With ExcludeSchema the typed class must rebuild its own columns on deserialization; the
        ' table is then also round-tripped on its own.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AssertSameRecords(ds.dlms, CType(BinaryRoundTrip(ds), dlms1DataSet).dlms)
        AssertSameRecords(ds.dlms, CType(BinaryRoundTrip(ds.dlms), dlms1DataSet.dlmsDataTable))
    End Sub

    <Fact>
    Public Sub CloneAndCopy_GiveTypedDataSets()
        Dim ds = TwoRecords()

        ' Clone copies structure only: no rows, 26 columns (ID plus the 25 values), and the typed
        ' dlms property is the same object as Tables("dlms").
        Dim clone = CType(ds.Clone(), dlms1DataSet)
        Assert.Equal(0, clone.dlms.Count)
        Assert.Equal(26, clone.dlms.Columns.Count)
        Assert.Same(clone.Tables("dlms"), clone.dlms)

        ' Copy, unlike Clone, brings the rows along in the same order.
        AssertSameRecords(ds.dlms, CType(ds.Copy(), dlms1DataSet).dlms)
    End Sub
End Class
