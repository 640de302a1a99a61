''' <summary>Jobs 6 to 8: the employees list, its quick search and an employee's payments.</summary>
Public Class EmployeesTests
    Inherits ProgramTest

    ''' <summary>
    ''' Three seeds give IDs 1 to 3. The deleted row is ID 2, and the added one is expected to be
    ''' stored as 4.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesTheGridsAddsEditsAndDeletesAndANewRowGetsItsID()
        For Each name In {"Ann", "Cy", "Dee"}
            Seed("EmployeesTable", "Name", name)
        Next
        ClickOnMain("EmployeesButton")
        Dim form As Global.Viral.Employees = Forms.Employees
        Dim grid As DataGridView = form.EmployeesTableDataGridView
        Assert.Equal({"Ann", "Cy", "Dee"}, Shown(grid, "Name"))
        Answering(Sub()
                      ' The address edit stays open in the cell until the current cell moves to
                      ' row 1, which commits it.
                      Edit(grid, 0, "Address", "Cairo")
                      SelectRow(grid, 1)
                      form.BindingNavigatorDeleteItem.PerformClick()
                      form.BindingNavigatorAddNewItem.PerformClick()
                      ' As the program's message loop would, after the click; then Bob is typed.
                      Application.DoEvents()
                      TypeIntoCurrentCell(grid, "Bob")
                      ' A click on another row's cell commits Bob, and that cell stays current.
                      ClickCell(grid, 0, "Notes")
                      Application.DoEvents()
                      ' This text is left in edit mode, so its presence in the stored row shows
                      ' that Save commits the pending edit first.
                      TypeIntoCurrentCell(grid, "w")
                      form.EmployeesTableBindingNavigatorSaveItem.PerformClick()
                  End Sub)
        Assert.Empty(Messages)
        Assert.Equal({"1|Ann|Cairo|w", "3|Dee||", "4|Bob||"}, Stored("SELECT ID, Name, Address, Notes FROM EmployeesTable ORDER BY ID"))
        ' No negative ID remains in the data set, because the insert handed the new row the
        ' database's ID back.
        Assert.Equal({"1", "3", "4"}, form.ViralDataSet.EmployeesTable.Rows.Cast(Of DataRow)().Select(Function(r) r("ID").ToString()))
    End Sub

    <Fact>
    Public Sub RowsAddedIntoAnEmptyListAndTheLastRowDeletedAreStoredWithNoBlankRow()
        ClickOnMain("EmployeesButton")
        Dim form As Global.Viral.Employees = Forms.Employees
        ' This is the same helper as for customers, run against the employees table and its
        ' navigator.
        AddTwoRowsThenDeleteTheLastOne(form.EmployeesTableDataGridView, form.EmployeesTableBindingNavigator, form.EmployeesTableBindingNavigatorSaveItem, "EmployeesTable")
    End Sub

    <Fact>
    Public Sub QuickSearchFiltersByTheChosenFieldAndEitherEmptyBoxShowsAll()
        Seed("EmployeesTable", "Name,National_ID", "O'Neil", "2990")
        Seed("EmployeesTable", "Name,National_ID", "Ann", "3010")
        ClickOnMain("EmployeesButton")
        Dim form As Global.Viral.Employees = Forms.Employees
        Dim grid As DataGridView = form.EmployeesTableDataGridView
        form.QuickSearchCombo.Text = "Name"
        ' The apostrophe leads the text here, and the match is case-insensitive, so it still finds
        ' only the first row.
        form.QuickSearchText.Text = "'ne"
        Assert.Equal({"O'Neil"}, Shown(grid, "Name"))
        ' The field box reads "National ID" with a space, yet the match on 301 shows that the
        ' filter runs on the National_ID column.
        form.QuickSearchCombo.Text = "National ID"
        form.QuickSearchText.Text = "301"
        Assert.Equal({"Ann"}, Shown(grid, "Name"))
        form.QuickSearchText.Text = "999"
        Assert.Empty(Shown(grid, "Name"))
        form.QuickSearchText.Text = ""
        Assert.Equal({"O'Neil", "Ann"}, Shown(grid, "Name"))
        form.QuickSearchText.Text = "301"
        ' Clearing the field box while a text is still typed shows every row.
        form.QuickSearchCombo.Text = ""
        Assert.Equal({"O'Neil", "Ann"}, Shown(grid, "Name"))
    End Sub

    <Fact>
    Public Sub PaymentsButtonOpensTheSelectedEmployeesFeesOnly()
        Dim ann As Integer = Seed("EmployeesTable", "Name", "Ann")
        Dim bob As Integer = Seed("EmployeesTable", "Name", "Bob")
        Seed("FeesTable", "Employee_ID,Tasks_Summary", ann, "Logo")
        Seed("FeesTable", "Employee_ID,Tasks_Summary", bob, "Site")
        ClickOnMain("EmployeesButton")
        Dim form As Global.Viral.Employees = Forms.Employees
        Dim grid As DataGridView = form.EmployeesTableDataGridView
        Answering(Sub()
                      ' Selecting through the row header, rather than a current cell, also tells
                      ' the Payments button which employee is chosen.
                      ClickRowHeader(grid, 1)
                      form.PaymentsButton.PerformClick()
                  End Sub)
        ' employeeid on the fees form takes the selected row's ID, and its grid keeps only that
        ' employee's one fee.
        Assert.Equal(bob, Forms.EmployeeFees.employeeid)
        Assert.Equal({"Site"}, Shown(Forms.EmployeeFees.FeesTableDataGridView, "Tasks_Summary"))
        Answering(Sub()
                      grid.ClearSelection()
                      form.PaymentsButton.PerformClick()
                  End Sub)
        ' A cleared selection opens nothing and gives only this message.
        Assert.Equal({"Missing selection: Please select one cell/row or more first!"}, Messages)
    End Sub
End Class
