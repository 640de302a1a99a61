Public Class EmployeeFees
    Public employeeid As Integer = 0
    Private Sub FeesTableBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles FeesTableBindingNavigatorSaveItem.Click
        Try
            ' Validate and EndEdit push the cell still being edited into the dataset first;
            ' without them UpdateAll would miss it.
            Me.Validate()
            ' Mono's Validate does nothing, so the grid ends its cell edit itself.
            Me.FeesTableDataGridView.EndEdit()
            Me.FeesTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ViralDataSet)

        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub QuickSearchText_TextChanged(sender As Object, e As EventArgs) Handles QuickSearchText.TextChanged, QuickSearchCombo.TextChanged
        Try
            If QuickSearchText.Text <> "" And QuickSearchCombo.Text <> "" Then
                ' Apostrophes are doubled so typed text can't close the quoted literal inside the
                ' filter expression.
                ' [, * and % are bracketed so the like pattern takes them as typed.
                Dim st As String = Replace(Replace(Replace(Replace(QuickSearchText.Text, "[", "[[]"), "*", "[*]"), "%", "[%]"), "'", "''")
                If QuickSearchCombo.Text = "Name" Then
                    FeesTableBindingSource.Filter = "Name like '%" + st + "%'"
                ElseIf QuickSearchCombo.Text = "Tasks Summary" Then
                    FeesTableBindingSource.Filter = "Tasks_Summary like '%" + st + "%'"
                ElseIf QuickSearchCombo.Text = "Technique" Then
                    FeesTableBindingSource.Filter = "Technique like '%" + st + "%'"
                ElseIf QuickSearchCombo.Text = "Notes" Then
                    FeesTableBindingSource.Filter = "Notes like '%" + st + "%'"
                End If

            Else
                FeesTableBindingSource.RemoveFilter()
            End If
        Catch es As Exception
            ' If the filter expression is rejected, every row is shown instead.
            FeesTableBindingSource.RemoveFilter()
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Zero means no employee has been chosen yet.
        If employeeid = 0 Then
            MsgBox("Please select an employee first", MsgBoxStyle.Critical, "Missing Customer")
        Else
            FeesAdd.ShowDialog()
        End If

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Runs before the navigator deletes the row: Mono's grid keeps its current cell on a last
        ' row deleted while a cell of it is edited, and fails on its next move.
        FeesTableDataGridView.EndEdit()
    End Sub

    Private Sub FeesTableDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles FeesTableDataGridView.MouseDown
        ' Mono selects the row whose header is clicked but leaves the current row where it was.
        Dim hit As DataGridView.HitTestInfo = FeesTableDataGridView.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then FeesTableBindingSource.Position = hit.RowIndex
    End Sub

    Private Sub FeesTableBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles FeesTableBindingSource.ListChanged
        Try
            Dim cost As Decimal = 0

            ' Sums the grid's rows, so an active search filter also narrows the total. A blank
            ' Cost gives Val 0.
            For index As Integer = 0 To FeesTableDataGridView.Rows.Count - 1 Step 1
                cost += Val(FeesTableDataGridView.Rows(index).Cells(FeesCostColumn.Name).Value.ToString)
            Next

            TotalCostLabel.Text = "Total Fees: " & cost.ToString("N2")
        Catch ex As Exception
            TotalCostLabel.Text = "Total Fees: 0"
        End Try
    End Sub

End Class
