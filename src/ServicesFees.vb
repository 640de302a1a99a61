Public Class ServicesFees

    Public serviceid As Integer = 0
    Public totalcost As Decimal = 0

    Private Sub ServiceCostTableBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ServiceCostTableBindingNavigatorSaveItem.Click
        Try
            ' Commits any cell still being edited so UpdateAll saves it.
            Me.Validate()
            ' Mono's Validate does nothing, so the grid ends its cell edit itself.
            Me.ServiceCostTableDataGridView.EndEdit()
            Me.ServiceCostTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ViralDataSet)

        Catch ex As Exception
            Main.Errormsg(ex, sender)
        End Try
    End Sub

    Private Sub QuickSearchText_TextChanged(sender As System.Object, e As System.EventArgs) Handles QuickSearchText.TextChanged, QuickSearchCombo.TextChanged
        Try
            If QuickSearchText.Text <> "" And QuickSearchCombo.Text <> "" Then
                ' Doubling single quotes keeps the typed text inside the quoted filter literal;
                ' the % on both sides matches it anywhere in the field.
                ' [, * and % are bracketed so the like pattern takes them as typed.
                Dim safesearchtext As String = Replace(Replace(Replace(Replace(QuickSearchText.Text, "[", "[[]"), "*", "[*]"), "%", "[%]"), "'", "''")
                If QuickSearchCombo.Text = "Technique" Then
                    ServiceCostTableBindingSource.Filter = "Technique like '%" & safesearchtext & "%'"
                ElseIf QuickSearchCombo.Text = "Notes" Then
                    ServiceCostTableBindingSource.Filter = "Notes like '%" & safesearchtext & "%'"
                End If
            Else
                ServiceCostTableBindingSource.RemoveFilter()
            End If

        Catch
            ServiceCostTableBindingSource.RemoveFilter()
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' A serviceid of 0 means no service was chosen.
        If serviceid = 0 Then
            MsgBox("Please select a service first", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Missing Customer")
            Exit Sub
        End If
        ServicesFeesAdd.ShowDialog()

    End Sub

    Private Sub ServiceCostTableBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles ServiceCostTableBindingSource.ListChanged
        Try
            Dim cost As Decimal = 0

            ' Sums the grid's rows, so an active search filter also narrows the total. A blank
            ' Cost gives Val 0.
            For index As Integer = 0 To ServiceCostTableDataGridView.Rows.Count - 1 Step 1
                cost += Val(ServiceCostTableDataGridView.Rows(index).Cells(ServiceCostCostColumn.Name).Value.ToString)
            Next

            TotalCostLabel.Text = "Total Cost: " & cost.ToString("N2")
            ' A totalcost of 0 leaves Cost Left unchanged. With 500 agreed and payments of 200 and
            ' 150, it shows 150.00.
            If totalcost <> 0 Then
                CostLeftLabel.Text = "Cost Left: " & (totalcost - cost).ToString("N2")
            End If
        Catch ex As Exception
            TotalCostLabel.Text = "Total Cost: 0"
            CostLeftLabel.Text = "Cost Left: 0"

        End Try
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Runs before the navigator deletes the row: Mono's grid keeps its current cell on a last
        ' row deleted while a cell of it is edited, and fails on its next move.
        ServiceCostTableDataGridView.EndEdit()
    End Sub

    Private Sub ServiceCostTableDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles ServiceCostTableDataGridView.MouseDown
        ' Mono selects the row whose header is clicked but leaves the current row where it was.
        Dim hit As DataGridView.HitTestInfo = ServiceCostTableDataGridView.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then ServiceCostTableBindingSource.Position = hit.RowIndex
    End Sub

End Class
