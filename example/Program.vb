Module Program

    ' Reads the payroll XML file named on the command line and prints each employee with its advances.
    Sub Main(ByVal args As String())
        Dim ds As New PayrollManagerDBDataSet()
        ds.ReadXml(args(0))
        For Each employee As DataRow In ds.EmployeeRegistration.Rows
            Console.WriteLine($"Employee {employee(ds.EmployeeRegistration.EmployeeIDColumn)}")
            For Each advance As DataRow In employee.GetChildRows("EmployeeRegistrationAdvanceEntry")
                Console.WriteLine($"  {advance(ds.AdvanceEntry.WorkingDateColumn):yyyy-MM-dd}  amount {advance(ds.AdvanceEntry.AmountColumn)}  deduction {advance(ds.AdvanceEntry.DeductionColumn)}")
            Next
        Next
    End Sub

End Module
