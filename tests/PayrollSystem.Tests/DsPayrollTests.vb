''' <summary>
''' Tests the typed dsPayroll dataset with xUnit: its four tables, their keys, the typed add, find
''' and remove helpers, null flags, row events, cloning, serialization and schema providers. Shared
''' helpers build known rows and check them field by field. Filled puts two rows in each table, one
''' complete and one holding only its key and last name. AssertFilled checks exactly that content,
''' so each round-trip test can serialize Filled by its own route and compare the result with
''' AssertFilled. Employee and Employees take the same fields in different argument orders, and the
''' AddJuan/AssertJuan and AddMaria/AssertMaria pairs pin each order down.
''' </summary>
Public Class DsPayrollTests

    Private Shared ReadOnly JuanHired As New Date(2019, 6, 3)
    Private Shared ReadOnly MariaHired As New Date(2021, 1, 15)

    ''' <summary>
    ''' AddEmployeeRow's positional order is address, allowance, assign code, daily rate, date
    ''' hired, division, first name, incentives, last name, middle name, phone, title, SSS, status,
    ''' TIN, pay method; AssertJuan reads each value back by name to prove that mapping.
    ''' </summary>
    Private Shared Function AddJuan(table As EmployeeDataTable) As EmployeeRow
        Return table.AddEmployeeRow("12 Rizal St", 150.25D, "E-001", 610.5D, JuanHired, 1, "Juan", 75D, "Santos", "Reyes",
                                    "555-0101", "Clerk", "33-1234567-8", "Regular", "123-456-789", "Cash")
    End Function

    ''' <summary>
    ''' Strings and decimals are compared as arrays so that one assertion covers a whole group of
    ''' fields in a fixed order.
    ''' </summary>
    Private Shared Sub AssertJuan(row As EmployeeRow)
        Assert.Equal({"12 Rizal St", "E-001", "Juan", "Santos", "Reyes", "555-0101", "Clerk", "33-1234567-8", "Regular", "123-456-789", "Cash"},
                     {row.Address, row.AssignCode, row.FirstName, row.LastName, row.MiddleName, row.Phone, row.PositionTitle, row.SSS, row.Status, row.Tin, row.PayMethod})
        Assert.Equal({150.25D, 610.5D, 75D}, {row.Allowance, row.DailyRate, row.Incentives})
        Assert.Equal(JuanHired, row.DateHired)
        Assert.Equal(1, row.Division)
    End Sub

    ''' <summary>
    ''' The Employees table orders its arguments differently from Employee: assign code and names
    ''' first, then the contact and ID fields, rates, title, status, division, hire date and pay
    ''' method.
    ''' </summary>
    Private Shared Function AddMaria(table As EmployeesDataTable) As EmployeesRow
        Return table.AddEmployeesRow("E-101", "Garcia", "Maria", "Lopez", "7 Mabini Ave", "555-0202", "34-7654321-0", "987-654-321",
                                     720.75D, 210.5D, 95.25D, "Foreman", "Probation", 2, MariaHired, "Bank")
    End Function

    Private Shared Sub AssertMaria(row As EmployeesRow)
        Assert.Equal({"E-101", "Garcia", "Maria", "Lopez", "7 Mabini Ave", "555-0202", "34-7654321-0", "987-654-321", "Foreman", "Probation", "Bank"},
                     {row.AssignCode, row.LastName, row.FirstName, row.MiddleName, row.Address, row.Phone, row.SSS, row.Tin, row.PositionTitle, row.Status, row.PayMethod})
        Assert.Equal({720.75D, 210.5D, 95.25D}, {row.DailyRate, row.Allowance, row.Incentives})
        Assert.Equal(MariaHired, row.DateHired)
        Assert.Equal(2, row.Division)
    End Sub

    ' The typed tables enumerate their rows, so they are compared as objects, not as collections.
    Private Shared Sub AssertTablesAre(ds As dsPayroll, ParamArray typed() As DataTable)
        ' The reference comparer makes each typed table property match the very DataTable at the
        ' same position in ds.Tables, so both identity and order are checked.
        Assert.Equal(Of Object)(typed, ds.Tables.Cast(Of Object)(), ReferenceEqualityComparer.Instance)
    End Sub

    ''' <summary>
    ''' Division IDs 0 and 1 come from auto-increment, which is why AssertFilled looks them up by
    ''' those numbers.
    ''' </summary>
    Private Shared Function Filled() As dsPayroll
        Dim ds As New dsPayroll()
        ds.Company.AddCompanyRow("1 Ayala Ave", "ACME", "Acme Corp", "555-1000")
        ds.Company.AddCompanyRow("2 Taft Ave", "BETA", "Beta Inc", "555-2000")
        ds.Division.AddDivisionRow("Sales")
        ds.Division.AddDivisionRow("Plant")
        AddJuan(ds.Employee)
        ' Only the key and last name are set; the other columns stay null, which shows that only
        ' AssignCode refuses nulls.
        Dim pedro = ds.Employee.NewEmployeeRow()
        pedro.AssignCode = "E-002"
        pedro.LastName = "Cruz"
        ds.Employee.AddEmployeeRow(pedro)
        AddMaria(ds.Employees)
        Dim rosa = ds.Employees.NewEmployeesRow()
        rosa.AssignCode = "E-102"
        rosa.LastName = "Dizon"
        ds.Employees.AddEmployeesRow(rosa)
        Return ds
    End Function

    Private Shared Sub AssertFilled(ds As dsPayroll)
        AssertTablesAre(ds, ds.Employee, ds.Company, ds.Employees, ds.Division)
        Assert.Equal({2, 2, 2, 2}, {ds.Employee.Count, ds.Company.Count, ds.Employees.Count, ds.Division.Count})
        ' ItemArray follows column order, and filtering to strings drops the integer ID, leaving
        ' CompAdd, CompInit, CompName and CompTel in AddCompanyRow's argument order.
        Assert.Equal({"1 Ayala Ave", "ACME", "Acme Corp", "555-1000"}, ds.Company.FindByCompanyID(0).ItemArray.Where(Function(v) TypeOf v Is String))
        Assert.Equal("Beta Inc", ds.Company.FindByCompanyID(1).CompName)
        Assert.Equal({"Sales", "Plant"}, {ds.Division.FindByDivisionID(0).Division, ds.Division.FindByDivisionID(1).Division})
        AssertJuan(ds.Employee.FindByAssignCode("E-001"))
        Assert.Equal("Cruz", ds.Employee.FindByAssignCode("E-002").LastName)
        AssertMaria(ds.Employees.FindByAssignCode("E-101"))
        Assert.Equal("Dizon", ds.Employees.FindByAssignCode("E-102").LastName)
    End Sub

    <Fact>
    Public Sub NewDataSetHoldsTheFourTypedTables()
        Dim ds As New dsPayroll()
        Assert.Equal("dsPayroll", ds.DataSetName)
        Assert.Equal("http://www.tempuri.org/dsPayroll.xsd", ds.Namespace)
        AssertTablesAre(ds, ds.Employee, ds.Company, ds.Employees, ds.Division)
        Assert.Equal({"Employee", "Company", "Employees", "Division"}, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName))
        ' Employee and Employees each have 16 columns, Company has 5 (four strings plus the ID),
        ' and Division has 2.
        Assert.Equal({16, 5, 16, 2}, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.Columns.Count))
        Assert.Equal({ds.Employee.AssignCodeColumn}, ds.Employee.PrimaryKey)
        Assert.Equal({ds.Employees.AssignCodeColumn}, ds.Employees.PrimaryKey)
        Assert.Equal({ds.Company.CompanyIDColumn}, ds.Company.PrimaryKey)
        Assert.Equal({ds.Division.DivisionIDColumn}, ds.Division.PrimaryKey)
        Assert.True(ds.Company.CompanyIDColumn.AutoIncrement AndAlso ds.Division.DivisionIDColumn.AutoIncrement)

        ' Once the table is removed from Tables, the typed Company property returns Nothing
        ' instead of the removed table.
        ds.Tables.Remove("Company")
        Assert.Null(ds.Company)
        AssertTablesAre(ds, ds.Employee, ds.Employees, ds.Division)
    End Sub

    <Fact>
    Public Sub EmployeeRecordsAreAddedFoundChangedAndRemoved()
        Dim t = New dsPayroll().Employee
        AddJuan(t)
        Dim pedro = t.NewEmployeeRow()
        pedro.AssignCode = "E-002"
        pedro.LastName = "Cruz"
        t.AddEmployeeRow(pedro)

        AssertJuan(t.FindByAssignCode("E-001"))
        AssertJuan(t(0))
        Assert.Same(pedro, t.FindByAssignCode("E-002"))
        Assert.Equal("Cruz", t(1).LastName)
        t.FindByAssignCode("E-001").DailyRate = 700D
        Assert.Equal(700D, t(0).DailyRate)
        Assert.Null(t.FindByAssignCode("E-999"))

        Dim twin = t.NewEmployeeRow()
        twin.AssignCode = "E-002"
        ' A second row with key E-002 breaks the primary-key uniqueness constraint.
        Assert.Throws(Of ConstraintException)(Sub() t.AddEmployeeRow(twin))
        ' A fresh row has a null AssignCode, and primary-key columns reject nulls, so the add
        ' fails with NoNullAllowedException rather than a constraint error.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddEmployeeRow(t.NewEmployeeRow()))

        t.RemoveEmployeeRow(pedro)
        Assert.Null(t.FindByAssignCode("E-002"))
        ' Removing Pedro leaves only Juan, so the count drops from 2 to 1.
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub EmployeesRecordsLandInTheirOwnColumns()
        Dim t = New dsPayroll().Employees
        Dim maria = AddMaria(t)
        Dim rosa = t.NewEmployeesRow()
        rosa.AssignCode = "E-102"
        t.AddEmployeesRow(rosa)

        AssertMaria(t.FindByAssignCode("E-101"))
        ' Enumeration follows insertion order, so Maria comes before Rosa.
        Assert.Equal({"E-101", "E-102"}, t.Cast(Of EmployeesRow)().Select(Function(r) r.AssignCode))
        maria.Status = "Regular"
        Assert.Equal("Regular", t.FindByAssignCode("E-101").Status)
        Assert.Null(t.FindByAssignCode("E-999"))

        Dim twin = t.NewEmployeesRow()
        twin.AssignCode = "E-101"
        Assert.Throws(Of ConstraintException)(Sub() t.AddEmployeesRow(twin))

        t.RemoveEmployeesRow(maria)
        Assert.Equal({"E-102"}, t.Cast(Of EmployeesRow)().Select(Function(r) r.AssignCode))
    End Sub

    <Fact>
    Public Sub CompanyRecordsAreNumberedFoundAndRemoved()
        Dim t = New dsPayroll().Company
        Dim added = {t.AddCompanyRow("1 Ayala Ave", "ACME", "Acme Corp", "555-1000"),
                     t.AddCompanyRow("2 Taft Ave", "BETA", "Beta Inc", "555-2000"),
                     t.AddCompanyRow("3 Roxas Blvd", "GAMA", "Gama Co", "555-3000")}

        ' CompanyID auto-increments from 0 in steps of 1, so three adds get 0, 1 and 2.
        Assert.Equal({0, 1, 2}, added.Select(Function(r) r.CompanyID))
        Assert.Equal(added, {t.FindByCompanyID(0), t.FindByCompanyID(1), t.FindByCompanyID(2)})
        Dim beta = t.FindByCompanyID(1)
        Assert.Equal({"2 Taft Ave", "BETA", "Beta Inc", "555-2000"}, {beta.CompAdd, beta.CompInit, beta.CompName, beta.CompTel})

        ' Removing ID 1 leaves a gap; the rows with IDs 0 and 2 keep their numbers.
        t.RemoveCompanyRow(beta)
        Assert.Null(t.FindByCompanyID(1))
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub DivisionRecordsAreNumberedFoundAndRemoved()
        Dim t = New dsPayroll().Division
        Dim added = {t.AddDivisionRow("Sales"), t.AddDivisionRow("Plant"), t.AddDivisionRow("Audit")}

        Assert.Equal({0, 1, 2}, added.Select(Function(r) r.DivisionID))
        Assert.Equal(added, {t.FindByDivisionID(0), t.FindByDivisionID(1), t.FindByDivisionID(2)})
        Assert.Equal("Plant", t.FindByDivisionID(1).Division)

        t.RemoveDivisionRow(added(1))
        Assert.Null(t.FindByDivisionID(1))
        Assert.Equal(2, t.Count)
    End Sub

    ''' <summary>
    ''' Reading a null field through its typed property throws StrongTypingException, and the
    ''' message is returned so each caller can check the column and table it names.
    ''' </summary>
    Private Shared Function NullReadMessage(read As Func(Of Object)) As String
        Return Assert.Throws(Of StrongTypingException)(read).Message
    End Function

    <Fact>
    Public Sub NullFieldsAreFlaggedAndThrowOnRead()
        Dim ds = Filled()
        Dim juan = ds.Employee.FindByAssignCode("E-001")
        ' SetPhoneNull marks only Phone, so IsTinNull stays False on the same row.
        juan.SetPhoneNull()
        Assert.True(juan.IsPhoneNull())
        Assert.False(juan.IsTinNull())
        Assert.Contains("column 'Phone' in table 'Employee'", NullReadMessage(Function() juan.Phone))

        Dim maria = ds.Employees.FindByAssignCode("E-101")
        maria.SetDateHiredNull()
        Assert.True(maria.IsDateHiredNull())
        Assert.Contains("column 'DateHired' in table 'Employees'", NullReadMessage(Function() maria.DateHired))

        Dim company = ds.Company(0)
        company.SetCompTelNull()
        Assert.True(company.IsCompTelNull())
        Assert.Contains("column 'CompTel' in table 'Company'", NullReadMessage(Function() company.CompTel))

        Dim division = ds.Division(0)
        division.SetDivisionNull()
        Assert.True(division.IsDivisionNull())
        Assert.Contains("column 'Division' in table 'Division'", NullReadMessage(Function() division.Division))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim ds = Filled()
        Dim seen As New List(Of (String, EmployeeRow, DataRowAction))
        AddHandler ds.Employee.EmployeeRowChanging, Sub(s, e) seen.Add(("Changing", e.Row, e.Action))
        AddHandler ds.Employee.EmployeeRowChanged, Sub(s, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler ds.Employee.EmployeeRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler ds.Employee.EmployeeRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Row, e.Action))

        ' Adding raises Changing then Changed with Add, setting a field on the attached row raises
        ' the pair with Change, and RemoveEmployeeRow raises Deleting then Deleted with Delete.
        Dim ana = ds.Employee.NewEmployeeRow()
        ana.AssignCode = "E-003"
        ds.Employee.AddEmployeeRow(ana)
        ana.LastName = "Tan"
        ds.Employee.RemoveEmployeeRow(ana)
        Assert.Equal({("Changing", ana, DataRowAction.Add), ("Changed", ana, DataRowAction.Add),
                      ("Changing", ana, DataRowAction.Change), ("Changed", ana, DataRowAction.Change),
                      ("Deleting", ana, DataRowAction.Delete), ("Deleted", ana, DataRowAction.Delete)}, seen)

        Dim changed As New List(Of (DataRow, DataRowAction))
        AddHandler ds.Company.CompanyRowChanged, Sub(s, e) changed.Add((e.Row, e.Action))
        AddHandler ds.Employees.EmployeesRowChanged, Sub(s, e) changed.Add((e.Row, e.Action))
        AddHandler ds.Division.DivisionRowChanged, Sub(s, e) changed.Add((e.Row, e.Action))
        Dim company = ds.Company.AddCompanyRow("3 Roxas Blvd", "GAMA", "Gama Co", "555-3000")
        Dim rosa = ds.Employees.NewEmployeesRow()
        rosa.AssignCode = "E-103"
        ds.Employees.AddEmployeesRow(rosa)
        Dim division = ds.Division.AddDivisionRow("Audit")
        ' The company row is cast to DataRow so the expected tuples share the (DataRow,
        ' DataRowAction) type of the changed list.
        Assert.Equal({(CType(company, DataRow), DataRowAction.Add), (rosa, DataRowAction.Add), (division, DataRowAction.Add)}, changed)
    End Sub

    <Fact>
    Public Sub WriteXmlWithSchemaThenReadXmlGivesBackEveryTable()
        Dim writer As New StringWriter()
        ' WriteSchema puts the schema in the same XML as the data, so ReadXml on an empty
        ' dsPayroll gets both.
        Filled().WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim copy As New dsPayroll()
        copy.ReadXml(New StringReader(writer.ToString()))
        AssertFilled(copy)
    End Sub

    <Theory>
    <InlineData(Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(Data.SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripGivesBackEveryTable(mode As Data.SchemaSerializationMode)
        Dim ds = Filled()
        ' Both modes must round-trip; ExcludeSchema relies on the typed class to rebuild the
        ' tables.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(dsPayroll))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        AssertFilled(DirectCast(serializer.Deserialize(New StringReader(writer.ToString())), dsPayroll))
    End Sub

    <Theory>
    <InlineData(Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(Data.SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripGivesBackEveryTable(mode As Data.SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound after writing so Deserialize reads from the start.
        stream.Position = 0
        AssertFilled(DirectCast(formatter.Deserialize(stream), dsPayroll))
#Enable Warning SYSLIB0011
    End Sub

    <Fact>
    Public Sub CloneGivesAnEmptyTypedCopy()
        Dim ds = Filled()
        ds.SchemaSerializationMode = Data.SchemaSerializationMode.ExcludeSchema
        ' Clone copies the structure and SchemaSerializationMode but no rows, which the zero
        ' counts below confirm.
        Dim copy = DirectCast(ds.Clone(), dsPayroll)

        Assert.Equal(Data.SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        AssertTablesAre(copy, copy.Employee, copy.Company, copy.Employees, copy.Division)
        Assert.Equal({0, 0, 0, 0}, {copy.Employee.Count, copy.Company.Count, copy.Employees.Count, copy.Division.Count})
        Assert.Equal({copy.Employee.AssignCodeColumn}, copy.Employee.PrimaryKey)
        Assert.Equal({copy.Company.CompanyIDColumn}, copy.Company.PrimaryKey)
        ' Adding to the cloned table proves that its typed columns are in working order, not just
        ' present.
        AssertJuan(AddJuan(copy.Employee))

        ' A single table's Clone also returns the typed DivisionDataTable, with its add helper and
        ' key still working.
        Dim divisions = DirectCast(ds.Division.Clone(), DivisionDataTable)
        Assert.Equal("Audit", divisions.AddDivisionRow("Audit").Division)
        Assert.Equal({divisions.DivisionIDColumn}, divisions.PrimaryKey)
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheSchemaOnce()
        Dim xs As New XmlSchemaSet()
        Dim type = dsPayroll.GetTypedDataSetSchema(xs)
        ' The second call sees the schema already in the set and does not add it again, so the
        ' count stays 1.
        dsPayroll.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
        ' The dataset's complex type is a sequence whose first item is an xs:any in the dataset's
        ' namespace.
        Assert.Equal("http://www.tempuri.org/dsPayroll.xsd", DirectCast(DirectCast(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)

        Dim providers As New Dictionary(Of String, Func(Of XmlSchemaSet, XmlSchemaComplexType)) From {
            {"EmployeeDataTable", AddressOf EmployeeDataTable.GetTypedTableSchema},
            {"CompanyDataTable", AddressOf CompanyDataTable.GetTypedTableSchema},
            {"EmployeesDataTable", AddressOf EmployeesDataTable.GetTypedTableSchema},
            {"DivisionDataTable", AddressOf DivisionDataTable.GetTypedTableSchema}}
        For Each provider In providers
            Dim tableType = provider.Value(xs)
            ' Each table provider returns a type with a fixed tableTypeName attribute naming its
            ' table class.
            Assert.Equal(provider.Key, tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
        Next
        ' The table providers reuse the dataset schema already in the set, so none of them adds a
        ' second one.
        Assert.Equal(1, xs.Count)
    End Sub
End Class
