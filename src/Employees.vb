Public Class Employees

    Private Sub EmployeesTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeesTableBindingNavigatorSaveItem.Click
        Try
            ' Validate commits the cell still being edited and EndEdit pushes the current row into
            ' the dataset; without both, the last change is left out of UpdateAll.
            Me.Validate()
            ' Mono's Validate does nothing, so the grid ends its cell edit itself.
            Me.EmployeesTableDataGridView.EndEdit()
            Me.EmployeesTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ViralDataSet)
        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub Employees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.EmployeesTableTableAdapter.Fill(Me.ViralDataSet.EmployeesTable)
        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both controls, so changing the field re-runs the filter against the text already
    ''' typed.
    ''' </summary>
    Private Sub QuickSearchText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickSearchText.TextChanged, QuickSearchCombo.TextChanged
        Try
            If QuickSearchText.Text <> "" And QuickSearchCombo.Text <> "" Then 'makes sure it won't filter unless it has search phrase
                Dim searchstring = Replace(Replace(Replace(Replace(QuickSearchText.Text, "[", "[[]"), "*", "[*]"), "%", "[%]"), "'", "''") 'prevents errors destroying filter string terminator char
                If QuickSearchCombo.Text = "Name" Then
                    Me.EmployeesTableBindingSource.Filter = "Name like '%" & searchstring & "%'"
                ElseIf QuickSearchCombo.Text = "Mob Num" Then
                    Me.EmployeesTableBindingSource.Filter = "Mob_Num like '%" & searchstring & "%'"
                ElseIf QuickSearchCombo.Text = "Address" Then
                    Me.EmployeesTableBindingSource.Filter = "Address like '%" & searchstring & "%'"
                ElseIf QuickSearchCombo.Text = "National ID" Then
                    Me.EmployeesTableBindingSource.Filter = "National_ID like '%" & searchstring & "%'"
                ElseIf QuickSearchCombo.Text = "Notes" Then
                    Me.EmployeesTableBindingSource.Filter = "Notes like '%" & searchstring & "%'"
                End If
            Else
                Me.EmployeesTableBindingSource.RemoveFilter()
            End If
        Catch
            ' A filter expression that cannot be parsed lands here, and the full list is shown
            ' instead.
            Me.EmployeesTableBindingSource.RemoveFilter()
        End Try
    End Sub

    Private Sub PaymentsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentsButton.Click
        Try
            If EmployeesTableDataGridView.SelectedRows.Count > 0 Or EmployeesTableDataGridView.SelectedCells.Count > 0 Then
                ' Only the current row is used, even when several rows are selected. The hidden ID
                ' column is looked up by its Name, so renaming that column breaks this lookup.
                Dim selectedid As Integer = EmployeesTableDataGridView.CurrentRow.Cells(EmployeesIDColumn.Name).Value 'Gets the id of the selected employee
                EmployeeFees.Show()
                EmployeeFees.employeeid = selectedid
                EmployeeFees.FeesTableTableAdapter.FillByID(EmployeeFees.ViralDataSet.FeesTable, selectedid)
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
        EmployeesTableDataGridView.EndEdit()
    End Sub

    Private Sub EmployeesTableDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles EmployeesTableDataGridView.MouseDown
        ' Mono selects the row whose header is clicked but leaves the current row where it was.
        Dim hit As DataGridView.HitTestInfo = EmployeesTableDataGridView.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then EmployeesTableBindingSource.Position = hit.RowIndex
    End Sub

    Private Sub EmployeesTableBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles EmployeesTableBindingSource.ListChanged
        ' Mono announces a row added with Add new again when the row is committed, and its grid
        ' then shows a blank row past the list's end that takes typing into the row above it; the
        ' grid is laid anew from the list once the announcement has been handled, and the cell that
        ' was current, which that moves to the row's first column, is made current again.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' Mono's Add new leaves the current row where it was, so the row it adds, still new unlike
            ' at its second announcement, is made current.
            Dim added As Boolean = CType(EmployeesTableBindingSource(e.NewIndex), DataRowView).IsNew
            BeginInvoke(Sub()
                            If EmployeesTableDataGridView.RowCount > EmployeesTableBindingSource.Count Then
                                Dim current As Point = EmployeesTableDataGridView.CurrentCellAddress
                                EmployeesTableBindingSource.ResetBindings(False)
                                EmployeesTableDataGridView.CurrentCell = EmployeesTableDataGridView(current.X, current.Y)
                            End If
                            If added Then EmployeesTableBindingSource.Position = e.NewIndex
                        End Sub)
        End If
    End Sub
End Class
