''' <summary>
''' Exercises the typed GenerallPayrollDataSet and its GenPayFinal table with xUnit facts, each
''' building a fresh DataSet so no state is shared between tests. Most tests seed rows through
''' AddRow, then check lookup by PlantID, null handling, row events, key and length constraints,
''' schema export, Clone and Copy, and round trips through XML, XmlSerializer and BinaryFormatter,
''' including that the typed GenPayFinal property stays bound to the table held in Tables.
''' </summary>
Public Class GenerallPayrollDataSetTests

    ''' <summary>
    ''' Every column is passed positionally in the overload's parameter order, with the employee
    ''' name supplied twice; apart from plant ID, name and net amount each row gets fixed values,
    ''' such as 32000 in fourth position, read back as OrigSalary.
    ''' </summary>
    Private Function AddRow(ByVal data As GenerallPayrollDataSet, ByVal plantID As String, ByVal employeeName As String, ByVal netAmount As Integer) As GenerallPayrollDataSet.GenPayFinalRow
        Return data.GenPayFinal.AddGenPayFinalRow(plantID, employeeName, 1500, 32000, 27000, employeeName, "RT-01", "signed", 100, 200, 100, 300, 50, 400, 0, 0, 50, 0, 0, 1000, 500, 2700, netAmount, 1, New Date(2026, 12, 15), 2880, "12 Rizal St., Iloilo City", "0917-555-0101", "payroll@example.org", "O+", "Finance", "Accountant II", "Staff", New Date(2019, 6, 3), "regular", "T1", "H1", "B1", "B2", "B3")
    End Function

    <Fact>
    Public Sub KeepsAddedRowsAndRemovesOne()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Me.AddRow(data, "P-001", "Maria Santos", 29300)
        ' NewGenPayFinalRow creates a detached row that is not counted until AddGenPayFinalRow
        ' attaches it; unassigned columns keep their defaults.
        Dim row As GenerallPayrollDataSet.GenPayFinalRow = data.GenPayFinal.NewGenPayFinalRow()
        row.PlantID = "P-002"
        row.EmployeeName = "Jose Reyes"
        row.NetAmount = 18250
        row.DueDate = New Date(2026, 12, 30)
        data.GenPayFinal.AddGenPayFinalRow(row)

        Assert.Equal(2, data.GenPayFinal.Count)
        ' Indexing follows insertion order: index 0 is the AddRow row, index 1 the hand-built one.
        Dim first As GenerallPayrollDataSet.GenPayFinalRow = data.GenPayFinal(0)
        Assert.Equal("Maria Santos", first.EmployeeName)
        Assert.Equal(32000, first.OrigSalary)
        Assert.Equal(29300, first.NetAmount)
        Assert.Equal(New Date(2019, 6, 3), first.DateofOrigin)
        Assert.Equal("B3", first.BTSS)
        Assert.Equal("Jose Reyes", data.GenPayFinal(1).EmployeeName)
        Assert.Equal(18250, data.GenPayFinal(1).NetAmount)

        data.GenPayFinal.RemoveGenPayFinalRow(first)
        Assert.Equal(1, data.GenPayFinal.Count)
        Assert.Equal("P-002", data.GenPayFinal(0).PlantID)
    End Sub

    <Fact>
    Public Sub FindsRowByPlantID()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Me.AddRow(data, "P-001", "Maria Santos", 29300)
        Dim row As GenerallPayrollDataSet.GenPayFinalRow = Me.AddRow(data, "P-002", "Jose Reyes", 18250)

        ' The lookup returns the very instance added, and Nothing rather than an exception for an
        ' unknown key, which the example program relies on.
        Assert.Same(row, data.GenPayFinal.FindByPlantID("P-002"))
        Assert.Null(data.GenPayFinal.FindByPlantID("P-404"))
    End Sub

    <Fact>
    Public Sub EmptyFieldsReadAsNullAndThrowOnTypedRead()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Dim row As GenerallPayrollDataSet.GenPayFinalRow = Me.AddRow(data, "P-001", "Maria Santos", 29300)
        Assert.False(row.IsEmployeeNameNull())

        ' Once marked null, the Is...Null checks turn true and the typed getters throw
        ' StrongTypingException naming the column.
        row.SetEmployeeNameNull()
        row.SetNetAmountNull()

        Assert.True(row.IsEmployeeNameNull())
        Assert.True(row.IsNetAmountNull())
        Dim nameError As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.EmployeeName)
        Assert.Contains("'EmployeeName'", nameError.Message)
        Dim amountError As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.NetAmount)
        Assert.Contains("'NetAmount'", amountError.Message)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Dim seen As List(Of String) = New List(Of String)()
        Dim rows As List(Of GenerallPayrollDataSet.GenPayFinalRow) = New List(Of GenerallPayrollDataSet.GenPayFinalRow)()
        ' Each call to record yields a handler bound to its own label, so one list captures the
        ' order of all four events while rows collects each event's row.
        Dim record As Func(Of String, GenerallPayrollDataSet.GenPayFinalRowChangeEventHandler) =
            Function(name As String) Sub(sender As Object, e As GenerallPayrollDataSet.GenPayFinalRowChangeEvent)
                                         seen.Add(name & " " & e.Action.ToString())
                                         rows.Add(e.Row)
                                     End Sub
        AddHandler data.GenPayFinal.GenPayFinalRowChanging, record("Changing")
        AddHandler data.GenPayFinal.GenPayFinalRowChanged, record("Changed")
        AddHandler data.GenPayFinal.GenPayFinalRowDeleting, record("Deleting")
        AddHandler data.GenPayFinal.GenPayFinalRowDeleted, record("Deleted")

        ' Adding raises Changing then Changed with action Add; Delete raises Deleting then Deleted
        ' with action Delete.
        Dim row As GenerallPayrollDataSet.GenPayFinalRow = Me.AddRow(data, "P-001", "Maria Santos", 29300)
        row.Delete()

        Assert.Equal(New String() {"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen.ToArray())
        Assert.All(rows, Sub(r As GenerallPayrollDataSet.GenPayFinalRow) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub WritesAndReadsXmlWithSchema()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Me.AddRow(data, "P-001", "Maria Santos", 29300)
        Dim stream As MemoryStream = New MemoryStream()
        ' The schema is written ahead of the data, and the position must be reset to 0 or ReadXml
        ' would start at the end of the stream.
        data.WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0

        Dim loaded As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        loaded.ReadXml(stream)

        Dim row As GenerallPayrollDataSet.GenPayFinalRow = loaded.GenPayFinal.FindByPlantID("P-001")
        Assert.Equal("Maria Santos", row.EmployeeName)
        Assert.Equal(29300, row.NetAmount)
        Assert.Equal(New Date(2026, 12, 15), row.DueDate)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializer()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Me.AddRow(data, "P-001", "Maria Santos", 29300)
        Dim serializer As XmlSerializer = New XmlSerializer(GetType(GenerallPayrollDataSet))
        Dim writer As StringWriter = New StringWriter()
        serializer.Serialize(writer, data)

        Dim loaded As GenerallPayrollDataSet = CType(serializer.Deserialize(New StringReader(writer.ToString())), GenerallPayrollDataSet)

        Assert.Equal(1, loaded.GenPayFinal.Count)
        Assert.Equal("Maria Santos", loaded.GenPayFinal.FindByPlantID("P-001").EmployeeName)
    End Sub

    <Fact>
    Public Sub ExportsTheSchemaOnce()
        Dim schemas As XmlSchemaSet = New XmlSchemaSet()
        ' Requesting the schema twice, and the table type afterwards, must still leave exactly one
        ' schema for the namespace.
        GenerallPayrollDataSet.GetTypedDataSetSchema(schemas)
        GenerallPayrollDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/GenerallPayrollDataSet.xsd").Count)

        Dim tableType As XmlSchemaComplexType = GenerallPayrollDataSet.GenPayFinalDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/GenerallPayrollDataSet.xsd").Count)
        Assert.Equal("GenPayFinalDataTable", CType(tableType.Attributes(1), XmlSchemaAttribute).FixedValue)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughBinaryFormatter()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Me.AddRow(data, "P-001", "Maria Santos", 29300)
        Dim formatter As BinaryFormatter = New BinaryFormatter()
        Dim stream As MemoryStream = New MemoryStream()
        formatter.Serialize(stream, data)
        stream.Position = 0

        Dim loaded As GenerallPayrollDataSet = CType(formatter.Deserialize(stream), GenerallPayrollDataSet)

        ' The typed property must be the same object as the deserialized table in Tables, not a
        ' separate empty one.
        Assert.Same(loaded.Tables("GenPayFinal"), loaded.GenPayFinal)
        Assert.Equal(29300, loaded.GenPayFinal.FindByPlantID("P-001").NetAmount)
    End Sub

    <Fact>
    Public Sub ClonesCopiesAndUnbindsRemovedTable()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Me.AddRow(data, "P-001", "Maria Santos", 29300)

        ' Clone copies structure only, so the bound table has no rows; Copy also brings the data
        ' across.
        Dim clone As GenerallPayrollDataSet = CType(data.Clone(), GenerallPayrollDataSet)
        Assert.Same(clone.Tables("GenPayFinal"), clone.GenPayFinal)
        Assert.Equal(0, clone.GenPayFinal.Count)

        Dim copy As GenerallPayrollDataSet = CType(data.Copy(), GenerallPayrollDataSet)
        Assert.Equal("Maria Santos", copy.GenPayFinal.FindByPlantID("P-001").EmployeeName)

        ' After removal the typed property reads Nothing, reflecting the collection rather than a
        ' stale table.
        data.Tables.Remove("GenPayFinal")
        Assert.Null(data.GenPayFinal)
    End Sub

    <Fact>
    Public Sub EnforcesPlantIDAndLengthRules()
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        Dim row As GenerallPayrollDataSet.GenPayFinalRow = Me.AddRow(data, "P-001", "Maria Santos", 29300)

        ' Duplicate and missing PlantID values are both rejected, so PlantID acts as a required
        ' unique key; a 256-character Address is too long for its column.
        Assert.Throws(Of ConstraintException)(Sub() Me.AddRow(data, "P-001", "Jose Reyes", 18250))

        Dim noPlant As GenerallPayrollDataSet.GenPayFinalRow = data.GenPayFinal.NewGenPayFinalRow()
        noPlant.EmployeeName = "Jose Reyes"
        Assert.Throws(Of NoNullAllowedException)(Sub() data.GenPayFinal.AddGenPayFinalRow(noPlant))

        Assert.Throws(Of ArgumentException)(Sub() row.Address = New String("x"c, 256))
        ' A count still at 1 shows no rejected add left a row behind.
        Assert.Equal(1, data.GenPayFinal.Count)
    End Sub
End Class
