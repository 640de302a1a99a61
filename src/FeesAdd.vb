''' <summary>
''' Form for adding one fee record for the employee currently selected on EmployeeFees. After the
''' user confirms, it inserts the entered fields through EmployeeFees' table adapter, reloads that
''' employee's rows into the shared FeesTable, then resets the inputs and closes.
''' </summary>
Public Class FeesAdd

    Private Sub PriceLimits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalCostText.KeyPress
        ' Any key outside the digits '0' to '9' is swallowed here, including control keys.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' Backspace (8) and '.' (46) are let through again, so "12.50" can be typed and edited.
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            e.Handled = False
        End If
    End Sub

    Private Sub Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click
        If MessageBox.Show("Are You Sure You Want to Add This Data?", "Add", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            Try
                Dim employeeid As Integer = EmployeeFees.employeeid

                ' An id of 0 means no employee is selected, so nothing is inserted.
                If employeeid = 0 Then
                    MsgBox("Invalid ID, please select a customer first", MsgBoxStyle.Critical, "Missing Customer ID")
                    Exit Sub
                End If

                ' If the cost text can't be parsed, Decimal.Parse throws before the insert, and
                ' Main.Errormsg handles it.
                EmployeeFees.FeesTableTableAdapter.Insert(employeeid, Me.DOPpicker.Value, Me.TasksSummaryText.Text, Decimal.Parse(Me.TotalCostText.Text), Me.TechniqueText.Text, Me.NotesText.Text)

                ' Reloading filtered by the same id makes EmployeeFees show the new row.
                EmployeeFees.FeesTableTableAdapter.FillByID(EmployeeFees.ViralDataSet.FeesTable, employeeid)
                clearall()
                Me.Close()
            Catch ex As Exception
                Main.Errormsg(ex, sender)
            End Try
        End If
    End Sub
    Private Sub clearall()
        Me.TechniqueText.Text = ""
        Me.TasksSummaryText.Text = ""
        Me.DOPpicker.Value = DateTime.Now
        Me.TotalCostText.Text = "0"
        Me.NotesText.Text = ""
    End Sub

End Class
