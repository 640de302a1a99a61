''' <summary>Jobs 12 and 13: the service payments list and adding a payment.</summary>
Public Class PaymentsTests
    Inherits ProgramTest

    <Fact>
    Public Sub PaymentsShowTheirCustomerAndServiceSearchMovesTheTotalAndSaveWritesEditsAndDeletes()
        ' The inner Seeds make a customer and then its service. logo is that service's ID, and
        ' both payments share it.
        Dim logo As Integer = Seed("ServicesTable", "Cust_ID,Service", Seed("CustomersTable", "Name", "Ann"), "Logo")
        Seed("ServiceCostTable", "Service_ID,Technique,Cost", logo, "Cash", 200D)
        Seed("ServiceCostTable", "Service_ID,Technique,Cost", logo, "Card", 150D)
        ClickOnMain("ServicesFeesButton")
        Dim form As Global.Viral.ServicesFees = Forms.ServicesFees
        Dim grid As DataGridView = form.ServiceCostTableDataGridView
        ' Each payment shows the customer and service names, reached through its service by two
        ' joins.
        Assert.Equal({"Ann|Logo", "Ann|Logo"}, Shown(grid, "Name").Zip(Shown(grid, "Service"), Function(n, s) n & "|" & s))
        form.QuickSearchCombo.Text = "Technique"
        form.QuickSearchText.Text = "car"
        Assert.Equal({"150"}, Shown(grid, "Cost"))
        ' Only the 150 payment matches "car", so the total is that cost alone.
        Assert.Equal("Total Cost: 150.00", form.TotalCostLabel.Text)
        form.QuickSearchText.Text = ""
        ' With the filter cleared, 200 plus 150 gives 350.00.
        Assert.Equal("Total Cost: 350.00", form.TotalCostLabel.Text)
        Answering(Sub()
                      Edit(grid, 1, "Notes", "zz")
                      ' The edited row 1 is the one deleted, so only the first payment, with its
                      ' new note, is stored.
                      form.BindingNavigatorDeleteItem.PerformClick()
                      SelectRow(grid, 0)
                      Edit(grid, 0, "Notes", "Late")
                      form.ServiceCostTableBindingNavigatorSaveItem.PerformClick()
                  End Sub)
        Assert.Empty(Messages)
        Assert.Equal({logo & "|Cash|200|Late"}, Stored("SELECT Service_ID, Technique, Cost, Notes FROM ServiceCostTable"))
    End Sub

    <Fact>
    Public Sub AddStoresThePaymentForTheChosenServiceAndReloadsOrAsksForAService()
        ' The service costs 500 and already has one payment of 200.
        Dim logo As Integer = Seed("ServicesTable", "Cust_ID,Service,Total_Cost", Seed("CustomersTable", "Name", "Ann"), "Logo", 500D)
        Seed("ServiceCostTable", "Service_ID,Cost", logo, 200D)
        ClickOnMain("ServicesFeesButton")
        Answering(Sub() Forms.ServicesFees.BindingNavigatorAddNewItem.PerformClick())
        Assert.Equal({"Missing Customer: Please select a service first"}, Messages)
        Messages.Clear()
        ' The first service is chosen, and its Payments button opens the payments form for it.
        Choose("ServicesButton", Forms.CustomerServices.ServicesTableDataGridView, Forms.CustomerServices.PaymentsButton)
        Dim form As Global.Viral.ServicesFees = Forms.ServicesFees
        Dim dialog As Global.Viral.ServicesFeesAdd = Forms.ServicesFeesAdd
        Answering(Sub() form.BindingNavigatorAddNewItem.PerformClick(), DialogResult.Yes,
                  Sub()
                      dialog.DOPpicker.Value = New Date(2026, 5, 2)
                      dialog.TechniqueText.Text = "Bank's transfer"
                      dialog.TotalCostText.Text = "150"
                      dialog.NotesText.Text = "Second"
                      dialog.Add.PerformClick()
                  End Sub)
        Assert.Equal({"Add: Are You Sure You Want to Add This Data?"}, Messages)
        Assert.Equal({logo & "|2026-05-02|Bank's transfer|150|Second"},
                     Stored("SELECT Service_ID, date(Date_Of_Payment), Technique, Cost, Notes FROM ServiceCostTable WHERE Cost = 150"))
        ' The grid is refilled with both payments of the service, the earlier one first.
        Assert.Equal({"200", "150"}, Shown(form.ServiceCostTableDataGridView, "Cost"))
        Assert.Equal("Total Cost: 350.00", form.TotalCostLabel.Text)
        ' What is left is the service's 500 less the 350 paid: 150.00.
        Assert.Equal("Cost Left: 150.00", form.CostLeftLabel.Text)
        Assert.False(dialog.Visible)
        ' The dialog is reset after the add, with its cost box set to 0 and the other boxes empty.
        Assert.Equal({"", "0", ""}, {dialog.TechniqueText.Text, dialog.TotalCostText.Text, dialog.NotesText.Text})
    End Sub
End Class
