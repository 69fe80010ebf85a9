''' <summary>
''' The DVD collection: the DVDs table of the database named by My.Settings.Connection.
''' </summary>
Partial Public Class DVDCollectionDataSet
    Inherits DataSet

    ''' <summary>
    ''' Builds the schema in code rather than reading it from the database: an auto-increment Long
    ''' ID as the primary key, then six string columns.
    ''' </summary>
    Public Sub New()
        Me.DataSetName = "DVDCollectionDataSet"
        Dim table As DataTable = Me.Tables.Add("DVDs")
        Dim id As DataColumn = table.Columns.Add("ID", GetType(Long))
        ' New rows added to the table in memory get a local ID; rows loaded by Fill keep the
        ' database's own IDs.
        id.AutoIncrement = True
        table.PrimaryKey = New DataColumn() {id}
        ' These names must match the columns of the SELECT in Fill, since the adapter maps result
        ' columns to table columns by name; their order is also the order ListDetails prints the
        ' details in.
        For Each name As String In New String() {"ASIN", "Title", "Director", "Actors", "Studio", "ReleaseDate"}
            table.Columns.Add(name, GetType(String))
        Next
    End Sub

    Public ReadOnly Property DVDs() As DataTable
        Get
            Return Me.Tables("DVDs")
        End Get
    End Property
End Class

Namespace DVDCollectionDataSetTableAdapters

    ''' <summary>
    ''' Reads and adds rows of the DVDs table.
    ''' </summary>
    Partial Public Class DVDsTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' With the default True, Fill replaces the table's rows; with False it keeps them, and
        ''' because of the primary key a row whose ID is already present is refreshed in place
        ''' rather than added twice.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' Opens a connection from the connection string for the call only; returns the number
            ' of rows loaded.
            Using adapter As New SqliteDataAdapter("SELECT ID, ASIN, Title, Director, Actors, Studio, ReleaseDate FROM DVDs", My.Settings.Connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Insert(ByVal ASIN As String, ByVal Title As String, ByVal Director As String, ByVal Actors As String, ByVal Studio As String, ByVal ReleaseDate As String) As Integer
            ' A fresh connection for each insert. The parameters carry the values, so quotes in a
            ' title cannot break the SQL; ID is left out so the database assigns it. Returns the
            ' rows affected, 1 on success.
            Using connection As New SqliteConnection(My.Settings.Connection), command As SqliteCommand = connection.CreateCommand()
                command.CommandText = "INSERT INTO DVDs (ASIN, Title, Director, Actors, Studio, ReleaseDate) VALUES (@ASIN, @Title, @Director, @Actors, @Studio, @ReleaseDate)"
                command.Parameters.AddWithValue("@ASIN", ASIN)
                command.Parameters.AddWithValue("@Title", Title)
                command.Parameters.AddWithValue("@Director", Director)
                command.Parameters.AddWithValue("@Actors", Actors)
                command.Parameters.AddWithValue("@Studio", Studio)
                command.Parameters.AddWithValue("@ReleaseDate", ReleaseDate)
                connection.Open()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class
End Namespace
