''' <summary>Jobs 1 and 2: the start, and the Main window's buttons.</summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartFadesTheSplashInThenOpensMainAndRunsUntilMainCloses()
        ' A visible-form set is recorded only when it differs from the last one, so
        ' "SplashScreen1+Main" would appear if both were ever shown together at an idle moment.
        Dim seen As New List(Of String)
        Dim splashOpacity As Double = 0
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' The handler runs whenever the application's message loop goes idle, and it closes every
        ' open form after 30 seconds so a stuck start cannot hang the test.
        Dim idle As EventHandler =
            Sub()
                Dim open As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
                Dim names As String = String.Join("+", open.Select(Function(f) f.Name))
                If names <> "" AndAlso seen.LastOrDefault() <> names Then seen.Add(names)
                ' Only the highest opacity the splash reaches is kept; the check for 1.0 shows the
                ' fade-in finishes.
                splashOpacity = Math.Max(splashOpacity, open.Where(Function(f) f.Name = "SplashScreen1").Select(Function(f) f.Opacity).DefaultIfEmpty(0).Max())
                ' Main alone is open once the splash has closed; closing it must end the program.
                If names = "Main" OrElse watch.Elapsed.TotalSeconds > 30 Then open.ForEach(Sub(f) f.Close())
            End Sub
        AddHandler Application.Idle, idle
        Try
            ' Run returns only once Main closes, which the idle handler triggers.
            Call New Global.Viral.My.MyApplication().Run({})
        Finally
            ' The handler is removed even if Run throws, so it cannot close forms in later tests.
            RemoveHandler Application.Idle, idle
        End Try
        Assert.Equal({"SplashScreen1", "Main"}, seen)
        Assert.Equal(1.0, splashOpacity)
    End Sub

    <Fact>
    Public Sub MainButtonsOpenTheirFormsFilledWithNoChoice()
        Dim customer As Integer = Seed("CustomersTable", "Name", "Ann")
        Dim service As Integer = Seed("ServicesTable", "Cust_ID,Service,Total_Cost", customer, "Logo", 500D)
        Seed("ServiceCostTable", "Service_ID,Cost", service, 200D)
        Seed("FeesTable", "Employee_ID,Cost", Seed("EmployeesTable", "Name", "Bob"), 50D)
        ' Each Main button opens its form in turn, and none of them may show a message.
        For Each button In {"EmployeesButton", "CustomersButton", "ServicesButton", "ServicesFeesButton", "FeesButton"}
            ClickOnMain(button)
        Next
        Assert.Empty(Messages)
        Assert.Equal({"Bob"}, Shown(Forms.Employees.EmployeesTableDataGridView, "Name"))
        Assert.Equal({"Ann"}, Shown(Forms.Customers.CustomersTableDataGridView, "Name"))
        Assert.Equal({"Logo"}, Shown(Forms.CustomerServices.ServicesTableDataGridView, "Service"))
        Assert.Equal({"200"}, Shown(Forms.ServicesFees.ServiceCostTableDataGridView, "Cost"))
        Assert.Equal({"50"}, Shown(Forms.EmployeeFees.FeesTableDataGridView, "Cost"))
        ' Opened from Main, the three forms keep 0 as their chosen id, yet each grid still lists
        ' its seeded row.
        Assert.Equal({0, 0, 0}, {Forms.CustomerServices.custID, Forms.ServicesFees.serviceid, Forms.EmployeeFees.employeeid})
    End Sub
End Class
