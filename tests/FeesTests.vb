''' <summary>Jobs 14 to 16: the employee fees list, adding a fee and the error report.</summary>
Public Class FeesTests
    Inherits ProgramTest

    <Fact>
    Public Sub FeesShowTheirEmployeesNameSearchFiltersAndSaveWritesEditsAndDeletes()
        Dim ann As Integer = Seed("EmployeesTable", "Name", "Ann")
        Seed("FeesTable", "Employee_ID,Tasks_Summary,Cost", ann, "Logo", 50.5D)
        ' The inner Seed runs first, so the second fee takes the ID of an employee inserted on the
        ' same line.
        Seed("FeesTable", "Employee_ID,Tasks_Summary,Cost", Seed("EmployeesTable", "Name", "Bob"), "Site", 80D)
        ClickOnMain("FeesButton")
        Dim form As Global.Viral.EmployeeFees = Forms.EmployeeFees
        Dim grid As DataGridView = form.FeesTableDataGridView
        Assert.Equal({"Ann", "Bob"}, Shown(grid, "Name"))
        ' 50.5 plus 80 gives 130.5, which is shown with two decimals.
        Assert.Equal("Total Fees: 130.50", form.TotalCostLabel.Text)
        form.QuickSearchCombo.Text = "Tasks Summary"
        form.QuickSearchText.Text = "sit"
        Assert.Equal({"Bob"}, Shown(grid, "Name"))
        ' The total follows the filtered rows: only the 80 fee is left, so it reads 80.00.
        Assert.Equal("Total Fees: 80.00", form.TotalCostLabel.Text)
        form.QuickSearchText.Text = ""
        Answering(Sub()
                      Edit(grid, 1, "Tasks_Summary", "zz")
                      ' The fee edited just before is the one deleted, so its pending text is
                      ' never stored.
                      form.BindingNavigatorDeleteItem.PerformClick()
                      SelectRow(grid, 0)
                      Edit(grid, 0, "Technique", "Cash")
                      form.FeesTableBindingNavigatorSaveItem.PerformClick()
                  End Sub)
        Assert.Empty(Messages)
        ' Only the first fee remains, with the technique typed last, and its cost comes back as
        ' 50.5.
        Assert.Equal({ann & "|Logo|50.5|Cash"}, Stored("SELECT Employee_ID, Tasks_Summary, Cost, Technique FROM FeesTable"))
    End Sub

    <Fact>
    Public Sub AddStoresTheFeeForTheChosenEmployeeAndReloadsOrAsksForOne()
        Dim ann As Integer = Seed("EmployeesTable", "Name", "Ann")
        ClickOnMain("FeesButton")
        Answering(Sub() Forms.EmployeeFees.BindingNavigatorAddNewItem.PerformClick())
        ' No employee has been chosen yet, so Add opens no dialog and only this box shows.
        Assert.Equal({"Missing Customer: Please select an employee first"}, Messages)
        Messages.Clear()
        ' This opens the employees list, picks its first row and clicks Payments, which makes that
        ' employee the one the fees form adds for.
        Choose("EmployeesButton", Forms.Employees.EmployeesTableDataGridView, Forms.Employees.PaymentsButton)
        Dim dialog As Global.Viral.FeesAdd = Forms.FeesAdd
        ' Yes answers the confirmation box, and the dialog itself is handed to the lambda that
        ' fills it and clicks Add.
        Answering(Sub() Forms.EmployeeFees.BindingNavigatorAddNewItem.PerformClick(), DialogResult.Yes,
                  Sub()
                      dialog.DOPpicker.Value = New Date(2026, 6, 3)
                      dialog.TasksSummaryText.Text = "O'Neil's logo"
                      dialog.TotalCostText.Text = "75.25"
                      dialog.TechniqueText.Text = "Cash"
                      dialog.NotesText.Text = "June"
                      dialog.Add.PerformClick()
                  End Sub)
        Assert.Equal({"Add: Are You Sure You Want to Add This Data?"}, Messages)
        ' date() keeps only the day of the stored payment, so the time part of the picker's value
        ' does not matter. The apostrophe is stored as typed.
        Assert.Equal({ann & "|2026-06-03|O'Neil's logo|75.25|Cash|June"},
                     Stored("SELECT Employee_ID, date(Date_Of_Payment), Tasks_Summary, Cost, Technique, Notes FROM FeesTable"))
        ' The fees grid is reloaded and shows the one new fee.
        Assert.Equal({"O'Neil's logo"}, Shown(Forms.EmployeeFees.FeesTableDataGridView, "Tasks_Summary"))
        Assert.False(dialog.Visible)
        ' The dialog's summary box is emptied after the add.
        Assert.Equal("", dialog.TasksSummaryText.Text)
    End Sub

    <Fact>
    Public Sub ErrorReportNamesTheControlAndErrorSavesAScreenshotAndLogsALine()
        Seed("EmployeesTable", "Name", "Ann")
        Choose("EmployeesButton", Forms.Employees.EmployeesTableDataGridView, Forms.Employees.PaymentsButton)
        Dim dialog As Global.Viral.FeesAdd = Forms.FeesAdd
        Answering(Sub() Forms.EmployeeFees.BindingNavigatorAddNewItem.PerformClick(), DialogResult.Yes,
                  Sub()
                      ' An empty cost makes the add fail, and the error text is expected to
                      ' mention format.
                      dialog.TotalCostText.Text = ""
                      dialog.Add.PerformClick()
                  End Sub)
        ' Messages(0) is the confirmation. The second box is the error report, captioned Viral,
        ' naming the control on its second line and the error on its last.
        Assert.StartsWith("Viral: There was an error occured" & vbCrLf & "Add" & vbCrLf, Messages(1))
        Dim errorText As String = Messages(1).Split(CChar(vbLf)).Last()
        Assert.Contains("format", errorText)
        Dim line As String = NewErrorLines().Single()
        ' The log line holds a timestamp made of two-digit groups, with semicolons in the time,
        ' then the control name and the same error text as the box.
        Assert.Matches("^\d\d-\d\d-\d{4} \d\d;\d\d;\d\d : Add --" & errorText & "$", line)
        Using screenshot As Image = Image.FromFile(NewScreenshots().Single())
            ' The screenshot is taken at the main form's size.
            Assert.Equal(Forms.Main.Size, screenshot.Size)
        End Using
        ' The failed add leaves FeesTable empty.
        Assert.Empty(Stored("SELECT ID FROM FeesTable"))
    End Sub
End Class
