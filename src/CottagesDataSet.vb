Imports Mono.Data.Sqlite

''' <summary>
''' Typed DataSet over the Cottages database: Rooms, Guests and the relation Guests_FK00 between them.
''' </summary>
Public Class CottagesDataSet
    Inherits DataSet

    Public Sub New()
        Me.DataSetName = "CottagesDataSet"
        ' The constructor builds the schema in code, so a new instance holds both tables empty
        ' with the relation in place. Column order matters because rows added by position, as the
        ' tests do, take their values in this order.
        Dim roomsTable As DataTable = Me.Tables.Add("Rooms")
        ' Column names must match the adapters' SELECT lists, including the space in "Private
        ' Access". A data adapter fills columns by name, so a mismatch would add a new column
        ' instead of filling this one.
        roomsTable.Columns.Add("Room", GetType(String))
        roomsTable.Columns.Add("BedCode", GetType(String))
        roomsTable.Columns.Add("Jacuzzi", GetType(Boolean))
        roomsTable.Columns.Add("Private Access", GetType(Boolean))
        roomsTable.Columns.Add("Fireplace", GetType(Boolean))
        Dim guestsTable As DataTable = Me.Tables.Add("Guests")
        ' All five Guests columns are strings, and Room is the value matched against Rooms.Room.
        For Each name As String In New String() {"Last Name", "First Name", "State", "email", "Room"}
            guestsTable.Columns.Add(name, GetType(String))
        Next
        ' A relation only: Guests is filled before Rooms, so no foreign-key constraint.
        Me.Relations.Add("Guests_FK00", roomsTable.Columns("Room"), guestsTable.Columns("Room"), False)
    End Sub

    ''' <summary>
    ''' Rooms and Guests look their tables up by name, so they return the tables the constructor
    ''' added. Renaming a table there without changing it here makes them return Nothing.
    ''' </summary>
    Public ReadOnly Property Rooms() As DataTable
        Get
            Return Me.Tables("Rooms")
        End Get
    End Property

    Public ReadOnly Property Guests() As DataTable
        Get
            Return Me.Tables("Guests")
        End Get
    End Property
End Class

Namespace CottagesDataSetTableAdapters

    ''' <summary>
    ''' Fills a table with the rows that its query reads from the database in My.Settings.CottagesConnectionString.
    ''' </summary>
    Public MustInherit Class CottagesTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' True by default, so each Fill replaces the rows. With False, rows are appended, and
        ''' because neither table has a primary key, refilling duplicates them.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        ''' <summary>
        ''' Each subclass supplies its query, with square brackets around column names that contain
        ''' spaces.
        ''' </summary>
        Protected MustOverride ReadOnly Property SelectCommandText() As String

        ''' <summary>
        ''' Returns the count the data adapter reports for the rows it added. For example, with
        ''' ClearBeforeFill False, a table of 4 rows ends with 7 after a query that reads 3.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' Each call uses a new connection, disposed on exit. DbDataAdapter.Fill opens a closed
            ' connection itself and closes it afterwards.
            Using connection As New SqliteConnection(My.Settings.CottagesConnectionString)
                Using adapter As New SqliteDataAdapter(Me.SelectCommandText, connection)
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function
    End Class

    Public Class RoomsTableAdapter
        Inherits CottagesTableAdapter

        Protected Overrides ReadOnly Property SelectCommandText() As String
            Get
                Return "SELECT Room, BedCode, Jacuzzi, [Private Access], Fireplace FROM Rooms"
            End Get
        End Property
    End Class

    Public Class GuestsTableAdapter
        Inherits CottagesTableAdapter

        Protected Overrides ReadOnly Property SelectCommandText() As String
            Get
                Return "SELECT [Last Name], [First Name], State, email, Room FROM Guests"
            End Get
        End Property
    End Class

End Namespace
