''' <summary>Jobs 3 to 5: the customers list, its quick search and a customer's services.</summary>
Public Class CustomersTests
    Inherits ProgramTest

    ''' <summary>
    ''' Seeds go into a fresh database, so the three rows get IDs 1, 2 and 3, and the row added in
    ''' the grid is expected to get 4, one past the highest rowid.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesTheGridsAddsEditsAndDeletesAndANewRowGetsItsID()
        For Each name In {"Ann", "Cy", "Dee"}
            Seed("CustomersTable", "Name", name)
        Next
        ClickOnMain("CustomersButton")
        Dim form As Global.Viral.Customers = Forms.Customers
        Dim grid As DataGridView = form.CustomersTableDataGridView
        Assert.Equal({"Ann", "Cy", "Dee"}, Shown(grid, "Name"))
        Answering(Sub()
                      ' Edit leaves the cell in edit mode; moving the current cell to row 1 next
                      ' is what commits this edit before the delete.
                      Edit(grid, 0, "Mob_Num", "0100")
                      SelectRow(grid, 1)
                      ' The delete acts on the current row, so the second seeded row, ID 2, is the
                      ' one removed.
                      form.BindingNavigatorDeleteItem.PerformClick()
                      form.BindingNavigatorAddNewItem.PerformClick()
                      ' As the program's message loop would, after the click; then Bob is typed.
                      Application.DoEvents()
                      TypeIntoCurrentCell(grid, "Bob")
                      ' A click on another row's cell commits Bob, and that cell stays current.
                      ClickCell(grid, 0, "Notes")
                      Application.DoEvents()
                      ' This text stays uncommitted in the cell, so finding "k" stored shows that
                      ' Save ends the pending edit before it writes.
                      TypeIntoCurrentCell(grid, "k")
                      form.CustomersTableBindingNavigatorSaveItem.PerformClick()
                  End Sub)
        Assert.Empty(Messages)
        ' Columns left empty come back as DBNull, which joins as nothing, hence the empty fields
        ' between the bars.
        Assert.Equal({"1|Ann|0100|k", "3|Dee||", "4|Bob||"}, Stored("SELECT ID, Name, Mob_Num, Notes FROM CustomersTable ORDER BY ID"))
        ' The added row held a negative ID in the data set, because the table counts down from -1.
        ' The insert's last_insert_rowid select writes 4 back into the row, and the deleted row is
        ' gone from the table.
        Assert.Equal({"1", "3", "4"}, form.ViralDataSet.CustomersTable.Rows.Cast(Of DataRow)().Select(Function(r) r("ID").ToString()))
    End Sub

    <Fact>
    Public Sub RowsAddedIntoAnEmptyListAndTheLastRowDeletedAreStoredWithNoBlankRow()
        ClickOnMain("CustomersButton")
        Dim form As Global.Viral.Customers = Forms.Customers
        ' Into an empty table, the two added rows are expected to be stored as IDs 1 and 2.
        AddTwoRowsThenDeleteTheLastOne(form.CustomersTableDataGridView, form.CustomersTableBindingNavigator, form.CustomersTableBindingNavigatorSaveItem, "CustomersTable")
    End Sub

    <Fact>
    Public Sub QuickSearchFiltersByTheChosenFieldAndEitherEmptyBoxShowsAll()
        Seed("CustomersTable", "Name,Address", "O'Neil", "Cairo")
        Seed("CustomersTable", "Name,Address", "Ann", "Giza")
        ClickOnMain("CustomersButton")
        Dim form As Global.Viral.Customers = Forms.Customers
        Dim grid As DataGridView = form.CustomersTableDataGridView
        form.QuickSearchCombo.Text = "Name"
        ' The text is in lower case and holds an apostrophe, so the match ignores case and takes
        ' the quote as a literal character.
        form.QuickSearchText.Text = "o'n"
        Assert.Equal({"O'Neil"}, Shown(grid, "Name"))
        form.QuickSearchCombo.Text = "Address"
        form.QuickSearchText.Text = "Giz"
        Assert.Equal({"Ann"}, Shown(grid, "Name"))
        form.QuickSearchText.Text = "Alex"
        Assert.Empty(Shown(grid, "Name"))
        ' An empty search box drops the filter, and the rows come back in their seeded order.
        form.QuickSearchText.Text = ""
        Assert.Equal({"O'Neil", "Ann"}, Shown(grid, "Name"))
        form.QuickSearchText.Text = "Giz"
        ' An empty field box also shows every row, even with text still in the search box.
        form.QuickSearchCombo.Text = ""
        Assert.Equal({"O'Neil", "Ann"}, Shown(grid, "Name"))
    End Sub

    <Fact>
    Public Sub QuickSearchMatchesABracketAsTyped()
        Seed("CustomersTable", "Name", "Ann")
        Seed("CustomersTable", "Name", "A[1]")
        ClickOnMain("CustomersButton")
        Dim form As Global.Viral.Customers = Forms.Customers
        form.QuickSearchCombo.Text = "Name"
        form.QuickSearchText.Text = "A"
        ' The filter changes from one text to the next. The bracket is matched as a plain
        ' character, so only the bracketed name remains.
        form.QuickSearchText.Text = "A["
        Assert.Equal({"A[1]"}, Shown(form.CustomersTableDataGridView, "Name"))
    End Sub

    <Fact>
    Public Sub ServicesButtonOrF1OpensTheSelectedCustomersServicesOnly()
        Dim ann As Integer = Seed("CustomersTable", "Name", "Ann")
        Dim bob As Integer = Seed("CustomersTable", "Name", "Bob")
        Seed("ServicesTable", "Cust_ID,Service", ann, "Logo")
        Seed("ServicesTable", "Cust_ID,Service", bob, "Site")
        Seed("ServicesTable", "Cust_ID,Service", bob, "Card")
        ClickOnMain("CustomersButton")
        Dim form As Global.Viral.Customers = Forms.Customers
        Dim grid As DataGridView = form.CustomersTableDataGridView
        Answering(Sub()
                      SelectRow(grid, 1)
                      ' custID on the services form is expected to be the ID of the selected row.
                      ' Its grid lists only that customer's services, in seeded order, with the
                      ' name taken from the join on CustomersTable.
                      form.ServicesButton.PerformClick()
                  End Sub)
        Assert.Equal(bob, Forms.CustomerServices.custID)
        Assert.Equal({"Bob|Site", "Bob|Card"}, Shown(Forms.CustomerServices.ServicesTableDataGridView, "Name").Zip(Shown(Forms.CustomerServices.ServicesTableDataGridView, "Service"), Function(n, s) n & "|" & s))
        Answering(Sub()
                      SelectRow(grid, 0)
                      ' F1 reaches the grid through its OnKeyDown. The same default services form
                      ' is filled again and now holds only the first customer's one service, not
                      ' the earlier two as well.
                      Raise(grid, "OnKeyDown", New KeyEventArgs(Keys.F1))
                  End Sub)
        Assert.Equal({"Logo"}, Shown(Forms.CustomerServices.ServicesTableDataGridView, "Service"))
        Answering(Sub()
                      grid.ClearSelection()
                      form.ServicesButton.PerformClick()
                  End Sub)
        ' With no cell selected, no form opens, and the one message box is recorded as caption and
        ' text.
        Assert.Equal({"Missing selection: Please select one cell/row or more first!"}, Messages)
    End Sub
End Class
