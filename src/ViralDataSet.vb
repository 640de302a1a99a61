Imports Mono.Data.Sqlite

''' <summary>
''' The data set that the forms bind: a table for each table of the database, under the names
''' that the binding sources use. A column has one type wherever its name stands; a column that
''' is not listed here holds text.
''' </summary>
Partial Public Class ViralDataSet
    Inherits DataSet

    Private Shared ReadOnly ColumnTypes As New Dictionary(Of String, Type) From {
        {"ID", GetType(Integer)}, {"Cust_ID", GetType(Integer)}, {"Service_ID", GetType(Integer)},
        {"Employee_ID", GetType(Integer)}, {"Date_Of_Service", GetType(Date)}, {"Deadline", GetType(Date)},
        {"Date_Of_Payment", GetType(Date)}, {"Total_Cost", GetType(Decimal)}, {"Cost", GetType(Decimal)},
        {"Finished", GetType(Boolean)}}

    Public ReadOnly Property CustomersTable As DataTable = NewTable("CustomersTable", "Name", "Mob_Num", "Address", "National_ID", "Notes")
    Public ReadOnly Property EmployeesTable As DataTable = NewTable("EmployeesTable", "Name", "Mob_Num", "Address", "National_ID", "Notes")
    Public ReadOnly Property ServicesTable As DataTable = NewTable("ServicesTable", "Cust_ID", "Name", "Service", "Date_Of_Service", "Deadline", "Description", "Total_Cost", "Finished", "Notes")
    Public ReadOnly Property ServiceCostTable As DataTable = NewTable("ServiceCostTable", "Service_ID", "Cust_ID", "Name", "Service", "Date_Of_Payment", "Technique", "Cost", "Notes")
    Public ReadOnly Property FeesTable As DataTable = NewTable("FeesTable", "Employee_ID", "Name", "Date_Of_Payment", "Tasks_Summary", "Cost", "Technique", "Notes")

    ''' <summary>
    ''' Adds a table keyed by ID. A row added in a grid counts its ID down from -1 until the
    ''' database gives it its own.
    ''' </summary>
    Private Function NewTable(name As String, ParamArray columns As String()) As DataTable
        Dim table As DataTable = Tables.Add(name)
        Dim id As DataColumn = table.Columns.Add("ID", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        table.PrimaryKey = {id}
        For Each column In columns
            table.Columns.Add(column, If(ColumnTypes.ContainsKey(column), ColumnTypes(column), GetType(String)))
        Next
        Return table
    End Function
End Class

Namespace ViralDataSetTableAdapters

    ''' <summary>
    ''' Reads a table of the data set from the database, through the connection string in
    ''' My.Settings, and writes its rows back. The select may join other tables for the names that
    ''' the grids show; only the table's own columns are written.
    ''' </summary>
    Public MustInherit Class TableAdapter
        Public Property ClearBeforeFill As Boolean = True
        Friend ReadOnly TableName As String
        Private ReadOnly SelectSql As String
        Private ReadOnly FilterColumn As String
        Private ReadOnly Adapter As New SqliteDataAdapter()

        ''' <param name="filterColumn">The column that FillByID matches against its id.</param>
        ''' <param name="ownColumns">The table's columns but ID, in the order that Insert takes them.</param>
        Protected Sub New(tableName As String, selectSql As String, filterColumn As String, ParamArray ownColumns As String())
            Me.TableName = tableName
            Me.SelectSql = selectSql
            Me.FilterColumn = filterColumn
            Dim connection As New SqliteConnection(My.Settings.ViralConnectionString)
            Adapter.SelectCommand = New SqliteCommand(selectSql, connection)
            ' The SELECT that follows the INSERT hands the new ID back to the row.
            Adapter.InsertCommand = NewCommand(connection, "INSERT INTO " & tableName & " (" & String.Join(", ", ownColumns) &
                                               ") VALUES (@" & String.Join(", @", ownColumns) & "); SELECT last_insert_rowid() AS ID", ownColumns)
            Adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            Adapter.UpdateCommand = NewCommand(connection, "UPDATE " & tableName & " SET " &
                                               String.Join(", ", ownColumns.Select(Function(c) c & " = @" & c)) & " WHERE ID = @Original_ID", ownColumns)
            Adapter.DeleteCommand = NewCommand(connection, "DELETE FROM " & tableName & " WHERE ID = @Original_ID")
        End Sub

        ''' <summary>
        ''' A command whose parameters take the row's values of columns; one that names
        ''' @Original_ID also takes the row's ID as it was read.
        ''' </summary>
        Private Shared Function NewCommand(connection As SqliteConnection, sql As String, ParamArray columns As String()) As SqliteCommand
            Dim command As New SqliteCommand(sql, connection)
            For Each column In columns
                command.Parameters.Add(New SqliteParameter("@" & column) With {.SourceColumn = column})
            Next
            If sql.Contains("@Original_ID") Then
                command.Parameters.Add(New SqliteParameter("@Original_ID") With {.SourceColumn = "ID", .SourceVersion = DataRowVersion.Original})
            End If
            Return command
        End Function

        ''' <summary>Fills table with every row.</summary>
        Public Function Fill(table As DataTable) As Integer
            Adapter.SelectCommand.CommandText = SelectSql
            Adapter.SelectCommand.Parameters.Clear()
            Return FillFromSelect(table)
        End Function

        ''' <summary>Fills table with the rows whose filter column is id.</summary>
        Public Function FillByID(table As DataTable, id As Integer) As Integer
            Adapter.SelectCommand.CommandText = SelectSql & " WHERE " & FilterColumn & " = @ID"
            Adapter.SelectCommand.Parameters.Clear()
            Adapter.SelectCommand.Parameters.Add(New SqliteParameter("@ID", id))
            Return FillFromSelect(table)
        End Function

        Private Function FillFromSelect(table As DataTable) As Integer
            If ClearBeforeFill Then
                table.Clear()
            End If
            Return Adapter.Fill(table)
        End Function

        ''' <summary>Stores one row with values for the table's own columns, in their order.</summary>
        Public Function Insert(ParamArray values As Object()) As Integer
            Dim command As SqliteCommand = Adapter.InsertCommand
            For index As Integer = 0 To values.Length - 1
                command.Parameters(index).Value = values(index)
            Next
            command.Connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                command.Connection.Close()
            End Try
        End Function

        ''' <summary>Writes the rows' changes: an added row is inserted, a modified one updated, a deleted one deleted.</summary>
        Friend Function Update(rows As DataRow()) As Integer
            Return Adapter.Update(rows)
        End Function
    End Class

    Public Class CustomersTableTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("CustomersTable", "SELECT ID, Name, Mob_Num, Address, National_ID, Notes FROM CustomersTable", Nothing,
                       "Name", "Mob_Num", "Address", "National_ID", "Notes")
        End Sub
    End Class

    Public Class EmployeesTableTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("EmployeesTable", "SELECT ID, Name, Mob_Num, Address, National_ID, Notes FROM EmployeesTable", Nothing,
                       "Name", "Mob_Num", "Address", "National_ID", "Notes")
        End Sub
    End Class

    ''' <summary>Services with their customer's name; FillByID takes a customer's ID.</summary>
    Public Class ServicesTableTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("ServicesTable", "SELECT s.ID, s.Cust_ID, c.Name, s.Service, s.Date_Of_Service, s.Deadline, s.Description, s.Total_Cost, s.Finished, s.Notes " &
                       "FROM ServicesTable s LEFT JOIN CustomersTable c ON c.ID = s.Cust_ID", "s.Cust_ID",
                       "Cust_ID", "Service", "Date_Of_Service", "Deadline", "Description", "Total_Cost", "Finished", "Notes")
        End Sub
    End Class

    ''' <summary>Service payments with their service and its customer; FillByID takes a service's ID.</summary>
    Public Class ServiceCostTableTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("ServiceCostTable", "SELECT p.ID, p.Service_ID, s.Cust_ID, c.Name, s.Service, p.Date_Of_Payment, p.Technique, p.Cost, p.Notes " &
                       "FROM ServiceCostTable p LEFT JOIN ServicesTable s ON s.ID = p.Service_ID LEFT JOIN CustomersTable c ON c.ID = s.Cust_ID", "p.Service_ID",
                       "Service_ID", "Date_Of_Payment", "Technique", "Cost", "Notes")
        End Sub
    End Class

    ''' <summary>Employee fees with the employee's name; FillByID takes an employee's ID.</summary>
    Public Class FeesTableTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("FeesTable", "SELECT f.ID, f.Employee_ID, e.Name, f.Date_Of_Payment, f.Tasks_Summary, f.Cost, f.Technique, f.Notes " &
                       "FROM FeesTable f LEFT JOIN EmployeesTable e ON e.ID = f.Employee_ID", "f.Employee_ID",
                       "Employee_ID", "Date_Of_Payment", "Tasks_Summary", "Cost", "Technique", "Notes")
        End Sub
    End Class

    ''' <summary>
    ''' Writes a data set's changes through the adapters that are set: inserts and updates with
    ''' parent tables first, then deletes with child tables first.
    ''' </summary>
    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        ''' <summary>The forms set it to False; no copy of the data set is kept.</summary>
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property CustomersTableTableAdapter As CustomersTableTableAdapter
        Public Property EmployeesTableTableAdapter As EmployeesTableTableAdapter
        Public Property ServicesTableTableAdapter As ServicesTableTableAdapter
        Public Property ServiceCostTableTableAdapter As ServiceCostTableTableAdapter
        Public Property FeesTableTableAdapter As FeesTableTableAdapter

        Public Function UpdateAll(dataSet As ViralDataSet) As Integer
            Dim adapters As TableAdapter() = New TableAdapter() {CustomersTableTableAdapter, EmployeesTableTableAdapter, ServicesTableTableAdapter,
                                                                ServiceCostTableTableAdapter, FeesTableTableAdapter}.Where(Function(a) a IsNot Nothing).ToArray()
            Dim states As DataViewRowState() = If(UpdateOrder = UpdateOrderOption.InsertUpdateDelete,
                {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted},
                {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted})
            Dim count As Integer = 0
            For Each state In states
                For Each adapter In If(state = DataViewRowState.Deleted, adapters.Reverse(), adapters)
                    count += adapter.Update(dataSet.Tables(adapter.TableName).Select("", "", state))
                Next
            Next
            Return count
        End Function
    End Class
End Namespace
