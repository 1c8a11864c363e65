''' <summary>
''' What the six table adapters share. The databases were Access files read through the Jet
''' provider; they are SQLite files now, read through Mono.Data.Sqlite. Each adapter reads and
''' writes one table of the database that its My.Settings connection string names.
''' </summary>
Public MustInherit Class SqliteTableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Comes from My.Settings through each subclass; each Fill and Update opens a new connection
    ''' from it.
    ''' </summary>
    Private ReadOnly connectionString As String
    ''' <summary>
    ''' Names the database table in the SELECT and, in UpdateAll, the DataTable of the dataset, so
    ''' both must have the same name.
    ''' </summary>
    Friend ReadOnly TableName As String

    ''' <summary>
    ''' When True, the default, Fill empties the DataTable first, so filling again replaces the rows
    ''' instead of adding to them.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    Protected Sub New(ByVal connectionString As String, ByVal tableName As String)
        Me.connectionString = connectionString
        Me.TableName = tableName
    End Sub

    ''' <summary>
    ''' Returns the count of rows the data adapter loaded; the adapter is disposed when Fill ends.
    ''' </summary>
    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Using adapter = CreateAdapter()
            Return adapter.Fill(dataTable)
        End Using
    End Function

    ''' <summary>
    ''' Picks only added, changed and deleted rows, in table order; an unchanged table sends
    ''' nothing.
    ''' </summary>
    Public Function Update(ByVal dataTable As DataTable) As Integer
        Return Update(dataTable.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
    End Function

    ''' <summary>
    ''' Builds new insert, update and delete commands on each call from the schema of Fill's SELECT,
    ''' saves the rows in array order and returns how many were saved.
    ''' </summary>
    Friend Function Update(ByVal rows() As DataRow) As Integer
        Using adapter = CreateAdapter(), builder As New SqliteCommandBuilder(adapter)
            adapter.UpdateCommand = builder.GetUpdateCommand()
            adapter.DeleteCommand = builder.GetDeleteCommand()
            adapter.InsertCommand = builder.GetInsertCommand()
            ' The database assigns the ID; the saved row takes it back in place of its negative one.
            AddHandler adapter.RowUpdated, Sub(sender, e)
                                               If e.StatementType = StatementType.Insert Then
                                                   ' last_insert_rowid is kept per connection, so it is
                                                   ' read on the connection that ran the insert: a row
                                                   ' saved as -1 that SQLite stores as 42 ends up with
                                                   ' ID 42.
                                                   e.Row("ID") = New SqliteCommand("SELECT last_insert_rowid()", e.Command.Connection).ExecuteScalar()
                                               End If
                                           End Sub
            ' Once saved, added and changed rows become unchanged and deleted rows leave the
            ' table.
            Return adapter.Update(rows)
        End Using
    End Function

    Private Function CreateAdapter() As SqliteDataAdapter
        ' The brackets let SQLite accept a table name that holds a space or is a keyword.
        Return New SqliteDataAdapter("SELECT * FROM [" & TableName & "]", connectionString)
    End Function
End Class

''' <summary>
''' What the six table adapter managers share: UpdateAll saves the changes of the one table of
''' the dataset that the manager's adapter serves: its inserts, updates and deletes, the one order
''' that the designers set.
''' </summary>
Public MustInherit Class SqliteTableAdapterManager
    Inherits System.ComponentModel.Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
    End Enum

    Public Property UpdateOrder As UpdateOrderOption

    Public Property BackupDataSetBeforeUpdate As Boolean

    ''' <summary>
    ''' Set through each subclass's typed property; this must happen before UpdateAll, which reads
    ''' the field without a check.
    ''' </summary>
    Protected Adapter As SqliteTableAdapter

    Public Function UpdateAll(ByVal dataSet As DataSet) As Integer
        ' Finds the table by the adapter's table name; a dataset without that table yields
        ' Nothing, and the Select below fails.
        Dim table As DataTable = dataSet.Tables(Adapter.TableName)
        Dim order() As DataViewRowState = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
        ' Each state is selected on its own and the arrays are joined, so inserts go before
        ' updates and updates before deletes: a deleted row that stands before an added one is
        ' sent after it, unlike in Update(DataTable).
        Return Adapter.Update(order.SelectMany(Function(state) table.Select("", "", state)).ToArray())
    End Function
End Class

Namespace CadatabaseDataSet1TableAdapters
    ''' <summary>
    ''' Each adapter here only ties one My.Settings connection string to one table name.
    ''' </summary>
    Public Class FOODCATableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.CadatabaseConnectionString1, "FOODCA")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager
        ''' <summary>
        ''' The getter returns the base-typed field as this type, which holds as long as only this
        ''' setter stores it.
        ''' </summary>
        Public Property FOODCATableAdapter As FOODCATableAdapter
            Get
                Return Adapter
            End Get
            Set(ByVal value As FOODCATableAdapter)
                Adapter = value
            End Set
        End Property
    End Class
End Namespace

Namespace FaiCaDataSetTableAdapters
    Public Class Tab1TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.FaiCaConnectionString, "Tab1")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager
        Public Property Tab1TableAdapter As Tab1TableAdapter
            Get
                Return Adapter
            End Get
            Set(ByVal value As Tab1TableAdapter)
                Adapter = value
            End Set
        End Property
    End Class
End Namespace

Namespace ProfileDataSetTableAdapters
    Public Class profileTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.ProfileConnectionString, "profile")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager
        Public Property profileTableAdapter As profileTableAdapter
            Get
                Return Adapter
            End Get
            Set(ByVal value As profileTableAdapter)
                Adapter = value
            End Set
        End Property
    End Class
End Namespace

Namespace mysystemDataSetTableAdapters
    Public Class mssystemTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.mysystemConnectionString, "mssystem")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager
        Public Property mssystemTableAdapter As mssystemTableAdapter
            Get
                Return Adapter
            End Get
            Set(ByVal value As mssystemTableAdapter)
                Adapter = value
            End Set
        End Property
    End Class
End Namespace

Namespace FoodsDataSet1TableAdapters
    Public Class FoodsTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.FoodsConnectionString, "Foods")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager
        Public Property FoodsTableAdapter As FoodsTableAdapter
            Get
                Return Adapter
            End Get
            Set(ByVal value As FoodsTableAdapter)
                Adapter = value
            End Set
        End Property
    End Class
End Namespace

Namespace IsorNoDataSetTableAdapters
    Public Class num1TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.IsorNoConnectionString, "num1")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager
        Public Property num1TableAdapter As num1TableAdapter
            Get
                Return Adapter
            End Get
            Set(ByVal value As num1TableAdapter)
                Adapter = value
            End Set
        End Property
    End Class
End Namespace
