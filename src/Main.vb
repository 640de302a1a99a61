' Shows a menu form whose buttons open the other forms, and records errors for the rest of the
' program. Errormsg alerts the user, calls errorcapture to save a JPEG of the screen area under
' this form into an Errors folder, then appends a line to Errors.txt beside the executable. The
' services, service fees and employee fees buttons also reset a field on the target form and
' reload its table.
Imports System.IO
Imports System.Drawing.Imaging
Public Class Main
    ''' <summary>
    ''' The sender is read late-bound through .name, so it must expose a Name member. MsgBox blocks
    ''' until dismissed, so the screenshot is taken only after the user closes the message.
    ''' </summary>
    Sub Errormsg(ByVal a As Exception, ByVal s As Object)
        MsgBox("There was an error occured" & vbCrLf & s.name & vbCrLf & a.Message, MsgBoxStyle.Critical)
        errorcapture()
        IO.File.AppendAllText(Application.StartupPath & "\Errors.txt", DateTime.Now.ToString("dd-MM-yyyy hh;mm;ss") & " : " & s.name & " --" & a.Message & vbCrLf)
    End Sub
    Sub errorcapture()
        Try

            ' Sized to the whole form, border included, to match the Bounds region copied below.
            Dim screenshot_image As New Bitmap(Me.Width, Me.Height, PixelFormat.Format32bppArgb)

            Dim g As Graphics = Graphics.FromImage(screenshot_image)

            g.CopyFromScreen(Me.Bounds.X, Me.Bounds.Y, 0, 0, Me.Bounds.Size, CopyPixelOperation.SourceCopy)
            g.Dispose()

            If Not My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Errors\") Then
                IO.Directory.CreateDirectory(Application.StartupPath & "\Errors\")
            End If

            ' Semicolons replace colons, which Windows file names reject. The log uses the same
            ' stamp, so each image can be matched to its log line.
            ' Native code saves the image, so the path takes the system's own separator.
            screenshot_image.Save(Path.Combine(Application.StartupPath, "Errors", DateTime.Now.ToString("dd-MM-yyyy hh;mm;ss") & ".jpeg"), ImageFormat.Jpeg)
            screenshot_image.Dispose()

        Catch ex As Exception

            ' A capture failure is logged without the sender name, and Errormsg still writes its
            ' own line afterwards.
            IO.File.AppendAllText(Application.StartupPath & "\Errors.txt", DateTime.Now.ToString("dd-MM-yyyy hh;mm;ss") & " : " & ex.Message & vbCrLf)

        End Try
    End Sub
    Private Sub EmployeesButton_Click(sender As Object, e As EventArgs) Handles EmployeesButton.Click
        Employees.Show()
    End Sub

    Private Sub CustomersButton_Click(sender As Object, e As EventArgs) Handles CustomersButton.Click
        Customers.Show()
    End Sub

    Private Sub ServicesButton_Click(sender As Object, e As EventArgs) Handles ServicesButton.Click
        CustomerServices.Show()

        ' Reset after Show and before Fill, so every click reloads the table even when the form is
        ' already open.
        CustomerServices.custID = 0
        CustomerServices.ServicesTableTableAdapter.Fill(CustomerServices.ViralDataSet.ServicesTable)
    End Sub

    Private Sub ServicesFeesButton_Click(sender As Object, e As EventArgs) Handles ServicesFeesButton.Click
        ServicesFees.Show()
        ServicesFees.serviceid = 0
        ServicesFees.totalcost = 0
        ServicesFees.ServiceCostTableTableAdapter.Fill(ServicesFees.ViralDataSet.ServiceCostTable)
    End Sub

    Private Sub FeesButton_Click(sender As Object, e As EventArgs) Handles FeesButton.Click
        EmployeeFees.Show()
        EmployeeFees.employeeid = 0
        EmployeeFees.FeesTableTableAdapter.Fill(EmployeeFees.ViralDataSet.FeesTable)
    End Sub
End Class
