''' <summary>Jobs 9 to 11: the services list, adding a service and a service's payments.</summary>
Public Class ServicesTests
    Inherits ProgramTest

    <Fact>
    Public Sub ServicesShowTheirCustomersNameAndSaveWritesEditsAndDeletes()
        ' Ann's id is kept because the final stored row must carry it as Cust_ID, while Bob's id
        ' is only passed straight into his service row.
        Dim ann As Integer = Seed("CustomersTable", "Name", "Ann")
        Seed("ServicesTable", "Cust_ID,Service,Description", ann, "Logo", "Red")
        Seed("ServicesTable", "Cust_ID,Service,Description", Seed("CustomersTable", "Name", "Bob"), "Site", "Blue")
        ClickOnMain("ServicesButton")
        Dim form As Global.Viral.CustomerServices = Forms.CustomerServices
        Dim grid As DataGridView = form.ServicesTableDataGridView
        ' The grid lists the customer's name for each service rather than its Cust_ID, in the
        ' order Ann, Bob.
        Assert.Equal({"Ann", "Bob"}, Shown(grid, "Name"))
        form.QuickSearchCombo.Text = "Description"
        ' Searching the Description column for "blu" leaves only Bob's "Blue" service, so matching
        ' ignores case and accepts part of a word.
        form.QuickSearchText.Text = "blu"
        Assert.Equal({"Site"}, Shown(grid, "Service"))
        ' Clearing the search brings both rows back, so row 0 is Ann's service and row 1 is Bob's
        ' in the steps below.
        form.QuickSearchText.Text = ""
        ' Messages stays empty after this block, so none of the edits, the delete or the save
        ' shows a prompt.
        Answering(Sub()
                      ' Bob's row is edited and then deleted, so the pending edit must not reach
                      ' the table.
                      Edit(grid, 1, "Description", "zz")
                      form.BindingNavigatorDeleteItem.PerformClick()
                      SelectRow(grid, 0)
                      ' Ann's row gets Finished and a new name before a single save; the stored
                      ' row shows both changes, the same Cust_ID, and Bob's row gone.
                      Edit(grid, 0, "Finished", True)
                      Edit(grid, 0, "Service", "Web site")
                      form.ServicesTableBindingNavigatorSaveItem.PerformClick()
                  End Sub)
        Assert.Empty(Messages)
        Assert.Equal({ann & "|Web site|True"}, Stored("SELECT Cust_ID, Service, Finished FROM ServicesTable"))
    End Sub

    <Fact>
    Public Sub AddStoresTheServiceAsTypedForTheChosenCustomerOrAsksForOne()
        Dim ann As Integer = Seed("CustomersTable", "Name", "Ann")
        ClickOnMain("ServicesButton")
        Dim form As Global.Viral.CustomerServices = Forms.CustomerServices
        ' The services form was opened from Main with no customer chosen, so Add refuses and
        ' reports it.
        Answering(Sub() form.BindingNavigatorAddNewItem.PerformClick())
        Assert.Equal({"Missing Customer: Please select a customer first"}, Messages)
        Messages.Clear()
        ' Opening services through the Customers form's Services button gives a chosen customer,
        ' so Add now asks for confirmation and opens the dialog.
        Choose("CustomersButton", Forms.Customers.CustomersTableDataGridView, Forms.Customers.ServicesButton)
        Dim dialog As Global.Viral.CustomerServicesAdd = Forms.CustomerServicesAdd
        Answering(Sub() form.BindingNavigatorAddNewItem.PerformClick(), DialogResult.Yes,
                  Sub()
                      ' The apostrophes check that the name is stored exactly as typed.
                      dialog.ServiceText.Text = "O'Neil's logo"
                      dialog.DOSpicker.Value = New Date(2026, 3, 1)
                      dialog.Deadlinepicker.Value = New Date(2026, 4, 1)
                      dialog.DescriptionText.Text = "Red"
                      dialog.TotalCostText.Text = "500.5"
                      dialog.NotesText.Text = "Paid half"
                      dialog.Add.PerformClick()
                  End Sub)
        Assert.Equal({"Add: Are You Sure You Want to Add This Data?"}, Messages)
        ' Finished comes back False although the dialog never sets it, and the cost keeps its
        ' fraction.
        Assert.Equal({ann & "|O'Neil's logo|2026-03-01|2026-04-01|Red|500.5|False|Paid half"},
                     Stored("SELECT Cust_ID, Service, date(Date_Of_Service), date(Deadline), Description, Total_Cost, Finished, Notes FROM ServicesTable"))
        Assert.Equal({"O'Neil's logo"}, Shown(form.ServicesTableDataGridView, "Service"))
        ' After a successful add the dialog hides and clears its boxes, resetting the cost box to
        ' "0".
        Assert.False(dialog.Visible)
        Assert.Equal({"", "", "0", ""}, {dialog.ServiceText.Text, dialog.DescriptionText.Text, dialog.TotalCostText.Text, dialog.NotesText.Text})
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyOrMalformedCostReportsItStoresNothingAndKeepsTheInput()
        ' The existing Logo row is the only one expected at the end, so neither failed add may
        ' insert a row.
        Seed("ServicesTable", "Cust_ID,Service", Seed("CustomersTable", "Name", "Ann"), "Logo")
        Choose("CustomersButton", Forms.Customers.CustomersTableDataGridView, Forms.Customers.ServicesButton)
        Dim dialog As Global.Viral.CustomerServicesAdd = Forms.CustomerServicesAdd
        Dim stillOpen As New List(Of String)
        ' Two bad costs are tried: an empty box and a number with two points.
        For Each cost In {"", "1.2.3"}
            Answering(Sub() Forms.CustomerServices.BindingNavigatorAddNewItem.PerformClick(), DialogResult.Yes,
                      Sub()
                          dialog.ServiceText.Text = "Site"
                          dialog.TotalCostText.Text = cost
                          dialog.Add.PerformClick()
                          ' Text is recorded only while the dialog is still shown, so each
                          ' expected entry proves it stayed open with the input intact.
                          If dialog.Visible Then stillOpen.Add(dialog.ServiceText.Text & "|" & dialog.TotalCostText.Text)
                      End Sub)
        Next
        Assert.Equal({"Site|", "Site|1.2.3"}, stillOpen)
        ' Each attempt gives a confirmation and then an error: messages 0 and 1 come from the
        ' empty cost, 2 and 3 from "1.2.3".
        Assert.Equal(4, Messages.Count)
        Assert.StartsWith("Viral: There was an error occured" & vbCrLf & "Add" & vbCrLf, Messages(1))
        Assert.Equal({"Logo"}, Stored("SELECT Service FROM ServicesTable"))
    End Sub

    <Fact>
    Public Sub CostBoxesTakeOnlyDigitsPointAndBackspace()
        ' The same key filter is checked on the cost box of three different dialogs.
        For Each box As TextBox In {Forms.CustomerServicesAdd.TotalCostText, Forms.ServicesFeesAdd.TotalCostText, Forms.FeesAdd.TotalCostText}
            ' The keys tried are 5, point, a, minus, backspace and space; a key counts as taken
            ' when the handler leaves Handled False.
            Dim taken = ("5.a-" & ChrW(8) & " ").Where(Function(key)
                                                          Dim e As New KeyPressEventArgs(key)
                                                          Raise(box, "OnKeyPress", e)
                                                          Return Not e.Handled
                                                      End Function)
            ' The letter, minus and space are refused.
            Assert.Equal("5." & ChrW(8), String.Concat(taken))
        Next
    End Sub

    <Fact>
    Public Sub PaymentsShowTheSelectedServicesPaymentsTheirTotalAndTheCostLeft()
        Dim ann As Integer = Seed("CustomersTable", "Name", "Ann")
        ' Logo costs 500 and has payments of 200 and 150, so the total is 350 and 150 is left;
        ' Site's 300 must not be counted.
        Dim logo As Integer = Seed("ServicesTable", "Cust_ID,Service,Total_Cost", ann, "Logo", 500D)
        Dim site As Integer = Seed("ServicesTable", "Cust_ID,Service,Total_Cost", ann, "Site", 900D)
        Seed("ServiceCostTable", "Service_ID,Cost", logo, 200D)
        Seed("ServiceCostTable", "Service_ID,Cost", logo, 150D)
        Seed("ServiceCostTable", "Service_ID,Cost", site, 300D)
        Dim form As Global.Viral.CustomerServices = Forms.CustomerServices
        ' Logo is the row chosen here, as the serviceid check below confirms.
        Choose("ServicesButton", form.ServicesTableDataGridView, form.PaymentsButton)
        Dim payments As Global.Viral.ServicesFees = Forms.ServicesFees
        Assert.Equal(logo, payments.serviceid)
        Assert.Equal({"200", "150"}, Shown(payments.ServiceCostTableDataGridView, "Cost"))
        Assert.Equal("Total Cost: 350.00", payments.TotalCostLabel.Text)
        Assert.Equal("Cost Left: 150.00", payments.CostLeftLabel.Text)
        Answering(Sub()
                      ' With nothing selected, Payments reports the missing selection instead of
                      ' opening.
                      form.ServicesTableDataGridView.ClearSelection()
                      form.PaymentsButton.PerformClick()
                  End Sub)
        Assert.Equal({"Missing selection: Please select one cell/row or more first!"}, Messages)
    End Sub
End Class
