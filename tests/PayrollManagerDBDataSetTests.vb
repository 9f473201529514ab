''' <summary>
''' Checks that the typed payroll dataset keeps its six tables, its three relations from
''' EmployeeRegistration, and its table and column properties through construction, cloning, table
''' removal and each serialization path. Filled builds the shared rows. After every round trip,
''' AssertOwnSchema and AssertLinked run again, so each path must restore both the property-to-table
''' bindings and the parent-child links.
''' </summary>
Public Class PayrollManagerDBDataSetTests

    Private Shared ReadOnly Day As New Date(2026, 11, 2)

    ' Employees 1 and 2; employee 2 has an advance, an attendance and a payment.
    Private Shared Function Filled() As PayrollManagerDBDataSet
        Dim ds As New PayrollManagerDBDataSet()
        ' Rows.Add fills columns by position, so this single value lands in EmployeeID, the key
        ' that the later Select calls filter on.
        ds.EmployeeRegistration.Rows.Add(1)
        ds.EmployeeRegistration.Rows.Add(2)
        ds.AdvanceEntry.Rows.Add(10, 2, 500D, 50.5D, Day)
        ' Each child table gets one row for employee 2, which is why AssertLinked expects exactly
        ' one child per relation.
        ds.EmployeeAttendance.Rows.Add(2)
        ds.EmployeePayment.Rows.Add(2)
        Return ds
    End Function

    ' Each typed table property is the dataset's own table, each column property the table's own column.
    Private Shared Sub AssertOwnSchema(ByVal ds As PayrollManagerDBDataSet)
        Assert.Equal(6, ds.Tables.Count)
        For Each table As DataTable In ds.Tables
            ' CallByName reads the property named after the table at run time, and Assert.Same
            ' fails if the property returns anything other than this very table instance.
            Assert.Same(table, CallByName(ds, table.TableName, CallType.Get))
            For Each column As DataColumn In table.Columns
                ' Column properties are expected to be named after the column plus "Column", for
                ' example EmployeeID gives EmployeeIDColumn.
                Assert.Same(column, CallByName(table, column.ColumnName & "Column", CallType.Get))
            Next
        Next
    End Sub

    Private Shared Sub AssertLinked(ByVal ds As PayrollManagerDBDataSet)
        Dim employee As DataRow = ds.EmployeeRegistration.Select("EmployeeID = 2").Single()
        Assert.Equal(3, ds.Relations.Count)
        For Each relation As DataRelation In ds.Relations
            Assert.Single(employee.GetChildRows(relation))
        Next
        Dim advance As PayrollManagerDBDataSet.AdvanceEntryRow = ds.AdvanceEntry(0)
        ' Assert.Equal compares the boxed elements with Equals, so the stored types must match the
        ' literals: Integer, Decimal and Date.
        Assert.Equal(New Object() {10, 2, 500D, 50.5D, Day}, advance.ItemArray)
        Assert.Same(employee, advance.GetParentRow("EmployeeRegistrationAdvanceEntry"))
    End Sub

    ''' <summary>
    ''' Serializes to an in-memory string and reads it back with the same serializer, so T must be a
    ''' type XmlSerializer can handle.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(ByVal value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    <Fact>
    Public Sub NewDataSetHoldsTablesAndRelations()
        Dim ds As New PayrollManagerDBDataSet()
        ' The expected names are compared in sequence, so this also fixes the order of the Tables
        ' collection.
        Assert.Equal({"AdvanceEntry", "EmployeeAttendance", "EmployeePayment", "EmployeeRegistration", "Registration", "Users"},
                     ds.Tables.Cast(Of DataTable)().Select(Function(table) table.TableName))
        AssertOwnSchema(ds)
        For Each child In {"AdvanceEntry", "EmployeeAttendance", "EmployeePayment"}
            Dim relation As DataRelation = ds.Relations("EmployeeRegistration" & child)
            Assert.Same(ds.EmployeeRegistration.EmployeeIDColumn, relation.ParentColumns.Single())
            Assert.Same(ds.Tables(child).Columns("EmployeeID"), relation.ChildColumns.Single())
        Next
    End Sub

    <Fact>
    Public Sub RelationsLinkAnEmployeesRows()
        Dim ds As PayrollManagerDBDataSet = Filled()
        AssertLinked(ds)
        ' Employee 1 has no advance, and GetChildRows must return an empty array for it.
        Assert.Empty(ds.EmployeeRegistration.Select("EmployeeID = 1").Single().GetChildRows("EmployeeRegistrationAdvanceEntry"))
    End Sub

    <Fact>
    Public Sub WriteXmlWithSchemaReadsBack()
        Dim stream As New MemoryStream()
        Filled().WriteXml(stream, XmlWriteMode.WriteSchema)
        ' The stream must be rewound after writing; otherwise ReadXml would start at the end and
        ' read nothing.
        stream.Position = 0
        Dim ds As New PayrollManagerDBDataSet()
        ds.ReadXml(stream)
        AssertLinked(ds)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTypedTables(ByVal mode As SchemaSerializationMode)
        Dim ds As PayrollManagerDBDataSet = Filled()
        ' With ExcludeSchema only data travels, so the typed class itself must rebuild the tables
        ' for the asserts below to pass.
        ds.SchemaSerializationMode = mode
        Dim back As PayrollManagerDBDataSet = XmlRoundTrip(ds)
        AssertOwnSchema(back)
        AssertLinked(back)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterRoundTripKeepsTypedTables(ByVal mode As SchemaSerializationMode)
        Dim ds As PayrollManagerDBDataSet = Filled()
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        Dim back As PayrollManagerDBDataSet = CType(formatter.Deserialize(stream), PayrollManagerDBDataSet)
        AssertOwnSchema(back)
        AssertLinked(back)
    End Sub

    <Fact>
    Public Sub CloneIsEmptyWithItsOwnTablesAndColumns()
        Dim ds As PayrollManagerDBDataSet = Filled()
        ' Clone copies the schema but no rows, and it builds new table objects rather than sharing
        ' the original ones.
        Dim clone As PayrollManagerDBDataSet = CType(ds.Clone(), PayrollManagerDBDataSet)
        Assert.All(clone.Tables.Cast(Of DataTable)(), Sub(table) Assert.Empty(table.Rows))
        Assert.NotSame(ds.AdvanceEntry, clone.AdvanceEntry)
        Assert.Equal(5, clone.AdvanceEntry.Columns.Count)
        AssertOwnSchema(clone)
    End Sub

    <Fact>
    Public Sub RemovingATableClearsItsProperty()
        Dim ds As New PayrollManagerDBDataSet()
        ' Removing one table must null only its own property and leave the other properties bound.
        ds.Tables.Remove("Users")
        Assert.Null(ds.Users)
        Assert.NotNull(ds.Registration)
    End Sub

    <Fact>
    Public Sub AdvanceEntryGivesTypedRows()
        Dim ds As PayrollManagerDBDataSet = Filled()
        ' A second advance for employee 1 shows that the typed indexer reaches rows by position,
        ' index 1 here.
        ds.AdvanceEntry.Rows.Add(11, 1, 200D, 0D, Day)
        Assert.Equal(2, ds.AdvanceEntry.Count)
        Dim row As PayrollManagerDBDataSet.AdvanceEntryRow = ds.AdvanceEntry(1)
        Assert.Equal(New Object() {11, 1, 200D, 0D, Day}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub AdvanceEntryRaisesRowEvents()
        Dim table As PayrollManagerDBDataSet.AdvanceEntryDataTable = New PayrollManagerDBDataSet().AdvanceEntry
        Dim seen As New List(Of String)
        AddHandler table.AdvanceEntryRowChanging, Sub(sender, e) seen.Add($"Changing {e.Action} {e.Row("ID")}")
        AddHandler table.AdvanceEntryRowChanged, Sub(sender, e) seen.Add($"Changed {e.Action} {e.Row("ID")}")
        AddHandler table.AdvanceEntryRowDeleting, Sub(sender, e) seen.Add($"Deleting {e.Action} {e.Row("ID")}")
        ' Adding a row raises Changing and then Changed with action Add; the column assignment on
        ' the next line raises the same pair with Change.
        Dim row As DataRow = table.Rows.Add(7, 1, 100D, 0D, Day)
        row("Amount") = 120D
        row.Delete()
        ' Delete raises Deleting here; no Deleted handler is attached, so that event does not
        ' appear in the list.
        Assert.Equal({"Changing Add 7", "Changed Add 7", "Changing Change 7", "Changed Change 7", "Deleting Delete 7"}, seen)
    End Sub

    <Fact>
    Public Sub AdvanceEntryTableSerializesAlone()
        Dim table As New PayrollManagerDBDataSet.AdvanceEntryDataTable()
        table.Rows.Add(10, 2, 500D, 50.5D, Day)
        Dim back As PayrollManagerDBDataSet.AdvanceEntryDataTable = XmlRoundTrip(table)
        Assert.Equal(New Object() {10, 2, 500D, 50.5D, Day}, back(0).ItemArray)
        Dim xs As New XmlSchemaSet()
        PayrollManagerDBDataSet.AdvanceEntryDataTable.GetTypedTableSchema(xs)
        Dim type As XmlSchemaComplexType = PayrollManagerDBDataSet.AdvanceEntryDataTable.GetTypedTableSchema(xs)
        ' The table type's particle is a sequence of two any-elements, one for the XML Schema
        ' namespace and one for the diffgram namespace.
        Assert.Equal({"http://www.w3.org/2001/XMLSchema", "urn:schemas-microsoft-com:xml-diffgram-v1"},
                     CType(type.Particle, XmlSchemaSequence).Items.Cast(Of XmlSchemaAny)().Select(Function(any) any.Namespace))
        Assert.Equal(1, xs.Schemas(New PayrollManagerDBDataSet().Namespace).Count)
    End Sub

End Class
