Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on a fresh database made from src/Viral.sql, with the program's default forms
''' made anew, and answers from the test the modal windows that the program opens.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>Each message box that was answered, as "caption: text".</summary>
    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly Started As Date = Date.Now
    Private Shared ReadOnly ErrorLog As String = Path.Combine(Application.StartupPath, "Errors.txt")
    Private Shared ReadOnly Screenshots As String = Path.Combine(Application.StartupPath, "Errors")
    Private ReadOnly LogBefore As String = If(File.Exists(ErrorLog), File.ReadAllText(ErrorLog), Nothing)

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Query(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Viral.sql")))
    End Sub

    Friend Shared ReadOnly Property Forms As Global.Viral.My.MyProject.MyForms
        Get
            Return Global.Viral.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs sql on the test's database, its values as @p0, @p1 ..., and returns what it reads.</summary>
    Protected Function Query(sql As String, ParamArray values As Object()) As DataTable
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "Viral.db"))
            Dim command As New SqliteCommand(sql, connection)
            For index As Integer = 0 To values.Length - 1
                command.Parameters.Add(New SqliteParameter("@p" & index, values(index)))
            Next
            Dim table As New DataTable()
            Call New SqliteDataAdapter(command).Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>Inserts a row and returns the ID that the database gave it.</summary>
    Protected Function Seed(table As String, columns As String, ParamArray values As Object()) As Integer
        Dim parameters = Enumerable.Range(0, values.Length).Select(Function(i) "@p" & i)
        Return CInt(Query("INSERT INTO " & table & " (" & columns & ") VALUES (" & String.Join(",", parameters) & "); SELECT last_insert_rowid()", values).Rows(0)(0))
    End Function

    ''' <summary>The rows that a query reads, each as its values joined by "|".</summary>
    Protected Function Stored(sql As String) As String()
        Return Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ''' <summary>
    ''' Runs action while a timer answers the modal windows that it opens: a message box is
    ''' recorded in Messages and gets answer; any other modal form is handed once to onDialog,
    ''' from the form's own message loop, and closed after it if still open.
    ''' </summary>
    Protected Sub Answering(action As Action, Optional answer As DialogResult = DialogResult.OK, Optional onDialog As Action(Of Form) = Nothing)
        Dim seen As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso seen.Add(f)).ToList()
                        If form.GetType().Name = "MessageBoxForm" Then
                            Messages.Add(form.Text & ": " & CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                            form.DialogResult = answer
                        Else
                            form.BeginInvoke(Sub()
                                                 onDialog(form)
                                                 If form.Visible Then form.Close()
                                             End Sub)
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>Shows Main and clicks one of its buttons, as a user opens a form.</summary>
    Protected Sub ClickOnMain(button As String)
        Forms.Main.Show()
        Answering(Sub() CType(Forms.Main.Controls(button), Button).PerformClick())
    End Sub

    ''' <summary>Opens a list from Main, selects its first row and clicks a button, as a user chooses a record.</summary>
    Protected Sub Choose(mainButton As String, grid As DataGridView, button As ToolStripItem)
        ClickOnMain(mainButton)
        Answering(Sub()
                      SelectRow(grid, 0)
                      button.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Adds Ann, then Bob, with the navigator's Add new into an open list that is empty, saving each,
    ''' then deletes Bob while his name is being typed, clicks Ann and saves; checks the grid and the
    ''' stored names on the way.
    ''' </summary>
    Protected Sub AddTwoRowsThenDeleteTheLastOne(grid As DataGridView, navigator As BindingNavigator, save As ToolStripItem, table As String)
        Answering(Sub()
                      For Each name In {"Ann", "Bob"}
                          navigator.AddNewItem.PerformClick()
                          Edit(grid, grid.Rows.Count - 1, "Name", name)
                          save.PerformClick()
                      Next
                  End Sub)
        Assert.Equal({"1|Ann", "2|Bob"}, Stored("SELECT ID, Name FROM " & table & " ORDER BY ID"))
        ' As the program's message loop would, after the Save click.
        Application.DoEvents()
        Assert.Equal({"Ann", "Bob"}, Shown(grid, "Name"))
        Answering(Sub()
                      Edit(grid, 1, "Name", "Bo")
                      navigator.DeleteItem.PerformClick()
                      SelectRow(grid, 0)
                      save.PerformClick()
                  End Sub)
        Assert.Empty(Messages)
        Assert.Equal({"1|Ann"}, Stored("SELECT ID, Name FROM " & table & " ORDER BY ID"))
    End Sub

    ''' <summary>Raises an event on a control as the keyboard would, through its On... method.</summary>
    Protected Shared Sub Raise(control As Control, onEvent As String, e As EventArgs)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Selects a grid's row as a click on one of its cells would.</summary>
    Protected Shared Sub SelectRow(grid As DataGridView, index As Integer)
        grid.CurrentCell = grid.Rows(index).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
    End Sub

    ''' <summary>What a grid shows in the column bound to a data column, row by row.</summary>
    Protected Shared Function Shown(grid As DataGridView, column As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Cell(r, column).Value.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Types a value into a grid cell and leaves the cell in edit mode, as a user who clicks Save
    ''' next would; a check box cell takes the value at once.
    ''' </summary>
    Protected Shared Sub Edit(grid As DataGridView, row As Integer, column As String, value As Object)
        grid.CurrentCell = Cell(grid.Rows(row), column)
        If TypeOf grid.CurrentCell Is DataGridViewCheckBoxCell Then
            grid.CurrentCell.Value = value
        Else
            TypeIntoCurrentCell(grid, value)
        End If
    End Sub

    ''' <summary>Types a value into the grid's current cell, as a user who clicks nowhere first would.</summary>
    Protected Shared Sub TypeIntoCurrentCell(grid As DataGridView, value As Object)
        grid.BeginEdit(True)
        grid.EditingControl.Text = CStr(value)
    End Sub

    ''' <summary>Clicks a grid row's header, through the grid's own mouse handling.</summary>
    Protected Shared Sub ClickRowHeader(grid As DataGridView, index As Integer)
        Dim row As Rectangle = grid.GetRowDisplayRectangle(index, False)
        ClickAt(grid, grid.RowHeadersWidth \ 2, row.Y + row.Height \ 2)
    End Sub

    ''' <summary>Clicks a grid cell, through the grid's own mouse handling.</summary>
    Protected Shared Sub ClickCell(grid As DataGridView, row As Integer, column As String)
        Dim bounds As Rectangle = grid.GetCellDisplayRectangle(Cell(grid.Rows(row), column).ColumnIndex, row, False)
        ClickAt(grid, bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2)
    End Sub

    Private Shared Sub ClickAt(grid As DataGridView, x As Integer, y As Integer)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        Raise(grid, "OnMouseDown", click)
        Raise(grid, "OnMouseUp", click)
    End Sub

    Private Shared Function Cell(row As DataGridViewRow, column As String) As DataGridViewCell
        Return row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.OwningColumn.DataPropertyName = column)
    End Function

    ''' <summary>The lines that the test added to Errors.txt beside the program.</summary>
    Protected Function NewErrorLines() As String()
        Return If(File.Exists(ErrorLog), File.ReadAllText(ErrorLog), "").Substring(If(LogBefore, "").Length).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>The screenshots that the test added to the Errors folder beside the program.</summary>
    Protected Function NewScreenshots() As String()
        Return If(Directory.Exists(Screenshots), Directory.GetFiles(Screenshots).Where(Function(f) File.GetLastWriteTime(f) >= Started).ToArray(), {})
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default instance to Nothing disposes it, so the next test gets a new one.
        For Each formProperty In GetType(Global.Viral.My.MyProject.MyForms).GetProperties().Where(Function(p) GetType(Form).IsAssignableFrom(p.PropertyType))
            formProperty.SetValue(Forms, Nothing)
        Next
        Directory.Delete(Folder, True)
        ' The error reports that the test made are taken out of the program's folder again.
        For Each shot In NewScreenshots()
            File.Delete(shot)
        Next
        If LogBefore IsNot Nothing Then
            File.WriteAllText(ErrorLog, LogBefore)
        ElseIf File.Exists(ErrorLog) Then
            File.Delete(ErrorLog)
        End If
    End Sub
End Class
