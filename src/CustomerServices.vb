Public Class CustomerServices

    'ID of customer selected
    Public custID As Integer = 0

    'Save data
    Private Sub ServicesTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicesTableBindingNavigatorSaveItem.Click
        Try
            ' Commits the cell still being edited, so UpdateAll saves it too.
            Me.Validate()
            ' Mono's Validate does nothing, so the grid ends its cell edit itself.
            Me.ServicesTableDataGridView.EndEdit()
            Me.ServicesTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ViralDataSet)
        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub


    'Add new item
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' A custID of 0 means no customer is selected.
        If custID = 0 Then
            MsgBox("Please select a customer first", MsgBoxStyle.Critical, "Missing Customer")
        Else
            CustomerServicesAdd.ShowDialog()
        End If
    End Sub


    'Quick Search
    Private Sub QuickSearchText_TextChanged(sender As Object, e As EventArgs) Handles QuickSearchCombo.TextChanged, QuickSearchText.TextChanged
        Try
            ' Clearing either the text or the field shows all rows.
            If QuickSearchText.Text <> "" And QuickSearchCombo.Text <> "" Then

                ' Single quotes are doubled so a quote in the search text stays inside the
                ' filter's string literal, e.g. O'Neil becomes O''Neil.
                ' [, * and % are bracketed so the like pattern takes them as typed.
                Dim quicksearchfix As String = Replace(Replace(Replace(Replace(QuickSearchText.Text, "[", "[[]"), "*", "[*]"), "%", "[%]"), "'", "''")

                If QuickSearchCombo.Text = "Name" Then
                    ServicesTableBindingSource.Filter = "Name like '%" & quicksearchfix & "%'"
                ElseIf QuickSearchCombo.Text = "Service" Then
                    ServicesTableBindingSource.Filter = "Service like '%" & quicksearchfix & "%'"
                ElseIf QuickSearchCombo.Text = "Description" Then
                    ServicesTableBindingSource.Filter = "Description like '%" & quicksearchfix & "%'"
                ElseIf QuickSearchCombo.Text = "Notes" Then
                    ServicesTableBindingSource.Filter = "Notes like '%" & quicksearchfix & "%'"
                End If

            Else
                ServicesTableBindingSource.RemoveFilter()
            End If

        Catch
            ' A filter the DataView cannot parse throws, so every row is shown again instead.
            ServicesTableBindingSource.RemoveFilter()
        End Try

    End Sub

    'Payments button
    Private Sub PaymentsButton_Click(sender As Object, e As EventArgs) Handles PaymentsButton.Click
        Try
            If ServicesTableDataGridView.SelectedRows.Count > 0 Or ServicesTableDataGridView.SelectedCells.Count > 0 Then

                Dim serviceidtemp As Integer = ServicesTableDataGridView.CurrentRow.Cells(CustomerServiceIDColumn.Name).Value
                ' A blank Total Cost cell fails here and is reported through Main.Errormsg.
                Dim totalcost As Decimal = Decimal.Parse(ServicesTableDataGridView.CurrentRow.Cells(CustomerServiceTotalCostColumn.Name).Value)

                ' The form is shown before serviceid and totalcost are set, so its first Load runs
                ' without them.
                ServicesFees.Show()
                ServicesFees.serviceid = serviceidtemp
                ServicesFees.totalcost = totalcost
                ServicesFees.ServiceCostTableTableAdapter.FillByID(ServicesFees.ViralDataSet.ServiceCostTable, serviceidtemp)

            Else
                MsgBox("Please select one cell/row or more first!", MsgBoxStyle.Critical, "Missing selection")
            End If
        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Runs before the navigator deletes the row: Mono's grid keeps its current cell on a last
        ' row deleted while a cell of it is edited, and fails on its next move.
        ServicesTableDataGridView.EndEdit()
    End Sub

    Private Sub ServicesTableDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles ServicesTableDataGridView.MouseDown
        ' Mono selects the row whose header is clicked but leaves the current row where it was.
        Dim hit As DataGridView.HitTestInfo = ServicesTableDataGridView.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then ServicesTableBindingSource.Position = hit.RowIndex
    End Sub

End Class
