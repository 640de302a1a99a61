''' <summary>
''' Takes a date, technique, cost and notes for the service chosen on the ServicesFees form and,
''' after a Yes confirmation, inserts them through that form's table adapter. On success it
''' refreshes that form's payment rows, resets the fields and closes.
''' </summary>
Public Class ServicesFeesAdd
    ''' <summary>
    ''' Every key outside 0-9 is blocked first, then backspace (8) and the period (46) are let
    ''' through again.
    ''' </summary>
    Private Sub PriceLimits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalCostText.KeyPress
        ' Allow only Integers 
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True

        ' Allow Backspace & Decimal 
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then e.Handled = False
    End Sub

    Private Sub Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click
        Dim ask As DialogResult = MessageBox.Show("Are You Sure You Want to Add This Data?", "Add", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If ask = DialogResult.Yes Then
            Try
                Dim ServiceID As Integer = ServicesFees.serviceid 'service's id
                Select Case ServiceID
                    ' Zero means no service is selected, so nothing is saved.
                    Case 0
                        MsgBox("Invalid ID, please select a customer first", MsgBoxStyle.Critical, "Missing Customer ID")
                    Case Else
                        ' Decimal.Parse throws on an empty box or a second period, so nothing is
                        ' inserted and the Catch passes the error to Main.Errormsg.
                        ServicesFees.ServiceCostTableTableAdapter.Insert(ServiceID, DOPpicker.Value, TechniqueText.Text, Decimal.Parse(TotalCostText.Text), NotesText.Text)
                        ' Refills only this service's payment rows so the list shows the new entry.
                        ServicesFees.ServiceCostTableTableAdapter.FillByID(ServicesFees.ViralDataSet.ServiceCostTable, ServiceID)
                        Me.clearall()
                        Me.Close() 'closes the form
                End Select
            Catch ex As Exception
                Main.Errormsg(ex, sender)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Resets the fields to defaults, with today's date and a cost of "0".
    ''' </summary>
    Private Sub clearall()
        Me.TechniqueText.Text = ""
        Me.DOPpicker.Value = Date.Now
        Me.TotalCostText.Text = "0"
        Me.NotesText.Text = ""
    End Sub
End Class
