''' <summary>
''' Adds a service for the customer selected on the CustomerServices form, using that form's custID,
''' table adapter and dataset. After confirmation it inserts the fields, reloads that customer's
''' services into the shared ServicesTable, then resets and closes itself. The cost box accepts only
''' digits, backspace and periods.
''' </summary>
Public Class CustomerServicesAdd
    Private Sub Add_Click(sender As Object, e As EventArgs) Handles Add.Click
        Dim Confirmation As DialogResult = MessageBox.Show("Are You Sure You Want to Add This Data?", "Add", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Confirmation = Windows.Forms.DialogResult.Yes Then
            Try
                Dim CustomerID As Integer = CustomerServices.custID
                ' Zero means no customer is selected, so nothing is inserted.
                If CustomerID = 0 Then
                    MsgBox("Invalid ID, please select a customer first", MsgBoxStyle.Critical, "Missing Customer ID")
                    Exit Sub
                End If
                ' Decimal.Parse throws on an empty cost or one like "1.2.3", before Insert runs;
                ' the Catch then reports it and nothing is inserted.
                CustomerServices.ServicesTableTableAdapter.Insert(CustomerID,
                                                                ServiceText.Text,
                                                                DOSpicker.Value,
                                                                Deadlinepicker.Value,
                                                                DescriptionText.Text,
                                                                Decimal.Parse(TotalCostText.Text),
                                                                False,
                                                                NotesText.Text)
                CustomerServices.ServicesTableTableAdapter.FillByID(CustomerServices.ViralDataSet.ServicesTable, CustomerID)

                clearall()
                Me.Close()
            Catch ex As Exception
                Main.Errormsg(ex, sender)
            End Try
        End If
    End Sub
    Private Sub clearall()
        ServiceText.Text = ""
        DOSpicker.Value = DateTime.Now
        Deadlinepicker.Value = DateTime.Now
        DescriptionText.Text = ""
        TotalCostText.Text = "0"
        NotesText.Text = ""
    End Sub
    Private Sub PriceLimits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalCostText.KeyPress
        ' Codes 48 to 57 are the digits 0 to 9; all other keys are swallowed.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (8) and period (46) are then let through again.
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            e.Handled = False
        End If
    End Sub
End Class
