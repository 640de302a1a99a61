Public Class Customers

    Private Sub CustomersTableBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CustomersTableBindingNavigatorSaveItem.Click
        Try
            ' Commits the cell and row still being edited, or UpdateAll would not see them.
            Me.Validate()
            ' Mono's Validate does nothing, so the grid ends its cell edit itself.
            Me.CustomersTableDataGridView.EndEdit()
            Me.CustomersTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ViralDataSet)
        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub Customers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.CustomersTableTableAdapter.Fill(Me.ViralDataSet.CustomersTable)

        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub QuickSearchText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles QuickSearchText.TextChanged, QuickSearchCombo.TextChanged
        Try
            Dim Source As String
            ' Both boxes raise this handler, so changing the field re-filters at once; either box
            ' empty clears the filter.
            If Not QuickSearchText.Text = "" And Not QuickSearchCombo.Text = "" Then
                ' Single quotes are doubled so a quote typed in the search box stays inside the
                ' filter's string literal.
                ' [, * and % are bracketed so the like pattern takes them as typed.
                Source = Replace(Replace(Replace(Replace(QuickSearchText.Text, "[", "[[]"), "*", "[*]"), "%", "[%]"), "'", "''")
                If QuickSearchCombo.Text = "Name" Then
                    Me.CustomersTableBindingSource.Filter = "Name like '%" + Source + "%'"
                ElseIf QuickSearchCombo.Text = "Mob Num" Then
                    Me.CustomersTableBindingSource.Filter = "Mob_Num like '%" + Source + "%'"
                ElseIf QuickSearchCombo.Text = "Address" Then
                    Me.CustomersTableBindingSource.Filter = "Address like '%" + Source + "%'"
                ElseIf QuickSearchCombo.Text = "National ID" Then
                    Me.CustomersTableBindingSource.Filter = "National_ID like '%" + Source + "%'"
                ElseIf QuickSearchCombo.Text = "Notes" Then
                    Me.CustomersTableBindingSource.Filter = "Notes like '%" + Source + "%'"
                End If
            Else
                Me.CustomersTableBindingSource.RemoveFilter()
            End If
        Catch
            ' If the filter expression cannot be applied, all rows are shown again rather than an
            ' error.
            Me.CustomersTableBindingSource.RemoveFilter()
        End Try
    End Sub


    Private Sub ServicesButton_Click(sender As Object, e As EventArgs) Handles ServicesButton.Click
        Try
            If CustomersTableDataGridView.SelectedRows.Count > 0 Or CustomersTableDataGridView.SelectedCells.Count > 0 Then
                ' The ID comes from the hidden ID column, so that column must stay in the grid.
                Dim ID As Integer = CInt(CustomersTableDataGridView.CurrentRow.Cells(Me.CustomerIDColumn.Name).Value)
                CustomerServices.Show()
                CustomerServices.custID = ID
                CustomerServices.ServicesTableTableAdapter.FillByID(CustomerServices.ViralDataSet.ServicesTable, ID)
            Else
                MsgBox("Please select one cell/row or more first!", MsgBoxStyle.Critical, "Missing selection")
            End If
        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub CustomersTableDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles CustomersTableDataGridView.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 goes through the button so both share one path.
            ServicesButton.PerformClick()
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Runs before the navigator deletes the row: Mono's grid keeps its current cell on a last
        ' row deleted while a cell of it is edited, and fails on its next move.
        CustomersTableDataGridView.EndEdit()
    End Sub

    Private Sub CustomersTableDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles CustomersTableDataGridView.MouseDown
        ' Mono selects the row whose header is clicked but leaves the current row where it was.
        Dim hit As DataGridView.HitTestInfo = CustomersTableDataGridView.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then CustomersTableBindingSource.Position = hit.RowIndex
    End Sub

    Private Sub CustomersTableBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles CustomersTableBindingSource.ListChanged
        ' Mono announces a row added with Add new again when the row is committed, and its grid
        ' then shows a blank row past the list's end that takes typing into the row above it; the
        ' grid is laid anew from the list once the announcement has been handled, and the cell that
        ' was current, which that moves to the row's first column, is made current again.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' Mono's Add new leaves the current row where it was, so the row it adds, still new unlike
            ' at its second announcement, is made current.
            Dim added As Boolean = CType(CustomersTableBindingSource(e.NewIndex), DataRowView).IsNew
            BeginInvoke(Sub()
                            If CustomersTableDataGridView.RowCount > CustomersTableBindingSource.Count Then
                                Dim current As Point = CustomersTableDataGridView.CurrentCellAddress
                                CustomersTableBindingSource.ResetBindings(False)
                                CustomersTableDataGridView.CurrentCell = CustomersTableDataGridView(current.X, current.Y)
                            End If
                            If added Then CustomersTableBindingSource.Position = e.NewIndex
                        End Sub)
        End If
    End Sub

End Class
