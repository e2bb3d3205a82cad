Imports Mono.Data.Sqlite

Namespace EzWagezDataSetTableAdapters

    ''' <summary>
    ''' The work every TableAdapter shares: it reads and writes one table of a SQLite database through
    ''' a data adapter whose insert, update and delete commands a command builder makes, with
    ''' parameters, and whose updates find a row by its primary key.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Used both to build the SELECT text and, in Update(DataSet), to pick the table out of a
        ''' data set, so the database table and the DataTable must share this name.
        ''' </summary>
        Private ReadOnly TableName As String
        Private ReadOnly ConnectionString As String
        ''' <summary>
        ''' The command builder derives the insert, update and delete commands from the schema this
        ''' query returns, so it selects every column. The brackets quote the table name as an
        ''' identifier.
        ''' </summary>
        Private ReadOnly SelectAll As String

        ''' <summary>
        ''' Protected, so only a subclass can create an adapter. Each subclass fixes a table name
        ''' and one connection string from My.Settings.
        ''' </summary>
        Protected Sub New(ByVal TableName As String, ByVal ConnectionString As String)
            Me.TableName = TableName
            Me.ConnectionString = ConnectionString
            SelectAll = "SELECT * FROM [" & TableName & "]"
        End Sub

        ''' <summary>
        ''' When False, Fill keeps the rows already in the table and adds the rows it reads after
        ''' them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Reads the table's rows into a copy first and then loads them one by one, so that a form
        ''' bound to the table sees rows added, as Mono's binding handles them, and no reset.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            ' The table is cleared before the database is read. If opening or reading fails, the
            ' exception leaves it empty, not holding its old rows.
            If ClearBeforeFill Then dataTable.Clear()
            ' Clone copies the columns and constraints but no rows. The adapter therefore fills a
            ' detached table whose ItemArray order matches the target's columns.
            Dim Rows As DataTable = dataTable.Clone()
            ' Each call opens its own connection and holds none between calls. Fill opens the
            ' closed connection itself, and Using disposes the connection and the adapter even on
            ' failure.
            Using Connection As New SqliteConnection(ConnectionString), _
                  Adapter As New SqliteDataAdapter(SelectAll, Connection)
                Adapter.Fill(Rows)
            End Using
            For Each Row As DataRow In Rows.Rows
                ' Rows.Add puts the row in the Added state. AcceptChanges right away marks it
                ' Unchanged, so a later Update does not insert it again. Reading 3 rows raises 3
                ' row-added notifications and leaves no pending changes.
                dataTable.Rows.Add(Row.ItemArray).AcceptChanges()
            Next
            ' The count of rows read from the database. With ClearBeforeFill False, the target may
            ' hold more rows than this.
            Return Rows.Rows.Count
        End Function

        ''' <summary>
        ''' Sends the table's Added, Modified and Deleted rows through a fresh connection and
        ''' adapter. Returns the number of rows the adapter reports as updated.
        ''' </summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Using Connection As New SqliteConnection(ConnectionString), _
                  Adapter As New SqliteDataAdapter(SelectAll, Connection), _
                  Builder As New SqliteCommandBuilder(Adapter)
                ' OverwriteChanges makes the generated UPDATE and DELETE match a row on its key
                ' alone, not on every original column value. A row whose other columns changed in
                ' the database is still written.
                Builder.ConflictOption = ConflictOption.OverwriteChanges
                ' The handler is attached to an adapter that lives only for this call, so handlers
                ' do not pile up over repeated saves.
                AddHandler Adapter.RowUpdated, AddressOf KeepNewKey
                ' RowUpdated fires after each row's statement while this connection is still open,
                ' which KeepNewKey relies on. Returning inside Using still disposes the builder,
                ' the adapter and the connection.
                Return Adapter.Update(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Saves the changes of this adapter's own table in the data set.
        ''' </summary>
        Public Function Update(ByVal dataSet As DataSet) As Integer
            ' The table is looked up by the name given to the constructor, so the data set must
            ' hold a table of exactly that name.
            Return Update(dataSet.Tables(TableName))
        End Function

        ''' <summary>
        ''' A row just inserted takes the key that the database gave it, so that a later change
        ''' or delete of that row finds it.
        ''' </summary>
        Private Sub KeepNewKey(ByVal sender As Object, ByVal e As Common.RowUpdatedEventArgs)
            ' Only inserts that succeeded are handled. Updates, deletes and rows whose statement
            ' failed or was skipped keep their key as it is.
            If e.StatementType <> StatementType.Insert OrElse e.Status <> UpdateStatus.Continue Then Exit Sub
            Dim Key() As DataColumn = e.Row.Table.PrimaryKey
            ' Only a single-column auto-increment key is filled in. A composite key, or a key the
            ' caller supplies, is left alone.
            If Key.Length <> 1 OrElse Not Key(0).AutoIncrement Then Exit Sub
            ' In SQLite, last_insert_rowid belongs to a connection, so the query must run on the
            ' connection the insert used. If the insert got rowid 42, the row's key becomes 42.
            Using Command As New SqliteCommand("SELECT last_insert_rowid()", CType(e.Command.Connection, SqliteConnection))
                ' The key is set before the adapter accepts the row's changes. The new key
                ' therefore becomes the row's original value, which a later UPDATE or DELETE on
                ' that row matches on.
                e.Row(Key(0)) = Command.ExecuteScalar()
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' Each subclass in this namespace only pairs a table name with the EzWagez connection string.
    ''' All reading and writing is done by the base class.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AEICTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            ' The setting is read once, when the adapter is created. A connection string changed
            ' later does not affect an adapter that already exists.
            MyBase.New("AEIC", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AEICPercTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("AEICPerc", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AllowanceTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Allowance", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class EmployeesTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            ' Employees and Wages are adapted only in this namespace. The dbDataSet family has no
            ' adapters for them.
            MyBase.New("Employees", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Forms941TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Forms941", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedBiWeeklyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedBiWeekly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedDailyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedDaily", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedMonthlyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedMonthly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedSemiMonthlyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedSemiMonthly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedWeeklyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedWeekly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleBiWeeklyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleBiWeekly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleDailyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleDaily", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleMonthlyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleMonthly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleSemiMonthlyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleSemiMonthly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleWeeklyTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleWeekly", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TaxCodesTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("TaxCodes", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class WagesTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            ' Wages is read and saved through the same base class as the tax tables. Its inserted
            ' rows get their database key back only if its key is a single auto-increment column.
            MyBase.New("Wages", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class WHTablesTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("WHTables", My.Settings.EzWagezConnectionString)
        End Sub
    End Class

End Namespace

Namespace dbDataSetTableAdapters

    ''' <summary>
    ''' The same base class is reused here with the db connection string. Tables with the same name
    ''' in both namespaces are separate adapters and may reach separate databases.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AEICTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("AEIC", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AEICPercTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("AEICPerc", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AllowanceTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("Allowance", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class PIDTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            ' PID is adapted only through the db connection string. It has no counterpart among
            ' the EzWagez adapters.
            MyBase.New("PID", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedBiWeeklyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedBiWeekly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedDailyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedDaily", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedMonthlyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedMonthly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedSemiMonthlyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedSemiMonthly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class MarriedWeeklyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("MarriedWeekly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleBiWeeklyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleBiWeekly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleDailyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleDaily", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleMonthlyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleMonthly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleSemiMonthlyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            MyBase.New("SingleSemiMonthly", My.Settings.dbConnectionString)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SingleWeeklyTableAdapter
        Inherits EzWagezDataSetTableAdapters.SqliteTableAdapter
        Public Sub New()
            ' Like every subclass here, this adapter stores nothing of its own. Fill and Update
            ' come from the base class, keyed by the table name passed above.
            MyBase.New("SingleWeekly", My.Settings.dbConnectionString)
        End Sub
    End Class

End Namespace
