''' <summary>
''' Builds a small payroll in memory, saves it as XML with its schema, reloads it into a fresh
''' dsPayroll, and prints each employee with their division's name. Divisions are added before
''' employees because each employee stores the DivisionID that AddDivisionRow returned, and the
''' loaded copy turns that ID back into a division row.
''' </summary>
Module Program

    ' Fills a payroll, saves it with its schema to the XML file named by the one argument,
    ' loads that file into a new dsPayroll and lists its employees.
    Function Main(args As String()) As Integer
        ' Only a single argument, the output path, is accepted; any other count prints usage and
        ' exits with 1 before anything is written.
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: PayrollExample <file.xml>")
            Return 1
        End If

        Dim payroll As New dsPayroll()
        payroll.Company.AddCompanyRow("1 Ayala Ave, Makati", "ACME", "Acme Corporation", "555-1000")
        Dim sales = payroll.Division.AddDivisionRow("Sales")
        Dim plant = payroll.Division.AddDivisionRow("Plant")
        payroll.Employee.AddEmployeeRow("12 Rizal St", 150D, "E-001", 610D, New Date(2019, 6, 3), sales.DivisionID, "Juan", 75D,
                                        "Santos", "Reyes", "555-0101", "Sales Clerk", "33-1234567-8", "Regular", "123-456-789", "Cash")
        payroll.Employee.AddEmployeeRow("7 Mabini Ave", 120D, "E-002", 580D, New Date(2021, 1, 15), plant.DivisionID, "Maria", 50D,
                                        "Garcia", "Lopez", "555-0202", "Operator", "34-7654321-0", "Probation", "987-654-321", "Bank")
        payroll.Employee.AddEmployeeRow("3 Luna St", 200D, "E-003", 720D, New Date(2016, 9, 1), plant.DivisionID, "Pedro", 90D,
                                        "Cruz", "Bautista", "555-0303", "Foreman", "35-1111111-2", "Regular", "111-222-333", "Bank")

        ' The rename happens before WriteXml, so both the file and the reloaded copy carry
        ' Garcia-Lim.
        payroll.Employee.FindByAssignCode("E-002").LastName = "Garcia-Lim"

        payroll.WriteXml(args(0), XmlWriteMode.WriteSchema)

        Dim loaded As New dsPayroll()
        loaded.ReadXml(args(0))
        For Each employee As dsPayroll.EmployeeRow In loaded.Employee
            Dim division = loaded.Division.FindByDivisionID(employee.Division)
            Console.WriteLine("{0}  {1}, {2}  ({3})", employee.AssignCode, employee.LastName, employee.FirstName, division.Division)
        Next
        Return 0
    End Function
End Module
