Namespace BradaTixDataSetTableAdapters

    '''<summary>
    '''Reads and writes the MainCode table of BradaTixDataSet in the database file BradaTix.db
    '''beside the program. SQLite, through Mono.Data.Sqlite, stands in for the SQL Server
    '''database that the dataset was made from.
    '''</summary>
    Public Class MainCodeTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The |DataDirectory| part expands to the AppDomain's DataDirectory setting, which
        ''' TestDatabase points at a folder of its own.
        ''' </summary>
        Private Const ConnectionString As String = "Data Source=|DataDirectory|BradaTix.db"

        ''' <summary>
        ''' Declaring Record Number as INTEGER PRIMARY KEY AUTOINCREMENT makes SQLite assign it on
        ''' insert. IF NOT EXISTS lets every Fill and Update run this whether or not the table is
        ''' already there.
        ''' </summary>
        Private Const CreateTableCommandText As String = "CREATE TABLE IF NOT EXISTS MainCode (""Record Number"" INTEGER PRIMARY KEY AUTOINCREMENT, " & _
            """Language Category"" TEXT, ""Code type Category"" TEXT, ""Timedate"" TEXT, ""Time"" TEXT, ""Code Snippet Name"" TEXT, ""Code Snippet"" TEXT, ""Notes"" TEXT)"

        ''' <summary>
        ''' The trailing SELECT runs on the same connection and returns the row just inserted, with
        ''' its new Record Number.
        ''' </summary>
        Private Const InsertCommandText As String = "INSERT INTO MainCode (""Language Category"", ""Code type Category"", ""Timedate"", ""Time"", ""Code Snippet Name"", ""Code Snippet"", ""Notes"") " & _
            "VALUES (@Language_Category, @Code_type_Category, @Timedate, @Time, @Code_Snippet_Name, @Code_Snippet, @Notes); " & _
            "SELECT * FROM MainCode WHERE ""Record Number"" = last_insert_rowid()"

        ''' <summary>
        ''' The row is matched by its original Record Number alone, and all seven value columns are
        ''' written from the row.
        ''' </summary>
        Private Const UpdateCommandText As String = "UPDATE MainCode SET ""Language Category"" = @Language_Category, ""Code type Category"" = @Code_type_Category, " & _
            """Timedate"" = @Timedate, ""Time"" = @Time, ""Code Snippet Name"" = @Code_Snippet_Name, ""Code Snippet"" = @Code_Snippet, ""Notes"" = @Notes " & _
            "WHERE ""Record Number"" = @Original_Record_Number"

        Private Const DeleteCommandText As String = "DELETE FROM MainCode WHERE ""Record Number"" = @Original_Record_Number"

        Private _clearBeforeFill As Boolean

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Function Fill(ByVal dataTable As BradaTixDataSet.MainCodeDataTable) As Integer
            ' While ClearBeforeFill is False, which it is until set, the rows read are added to
            ' whatever the table already holds (or merged into it, where the table has a primary
            ' key).
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' Each call opens and closes its own connection, so none stays open between calls.
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection(ConnectionString)
                Return Me.CreateAdapter(connection).Fill(dataTable)
            End Using
        End Function

        Public Function Update(ByVal dataTable As BradaTixDataSet.MainCodeDataTable) As Integer
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection(ConnectionString)
                ' Update sends an INSERT, UPDATE or DELETE for each Added, Modified or Deleted
                ' row, and returns how many rows changed.
                Return Me.CreateAdapter(connection).Update(dataTable)
            End Using
        End Function

        'Opens the connection, creates the MainCode table where it is missing, and gives an adapter
        'whose Insert hands the Record Number that the database gave back to the row.
        Private Function CreateAdapter(ByVal connection As Global.Mono.Data.Sqlite.SqliteConnection) As Global.Mono.Data.Sqlite.SqliteDataAdapter
            ' The connection is opened before the adapter gets it, so the adapter leaves it open
            ' across all its commands and the caller's Using closes it.
            connection.Open()
            Using createTable As New Global.Mono.Data.Sqlite.SqliteCommand(CreateTableCommandText, connection)
                createTable.ExecuteNonQuery()
            End Using
            Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM MainCode", connection)
            adapter.InsertCommand = CreateCommand(InsertCommandText, connection, True, False)
            ' FirstReturnedRecord copies that returned row into the DataRow. A snippet added and
            ' saved therefore gets its Record Number, and a later edit or delete in the same
            ' session can find it.
            adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            adapter.UpdateCommand = CreateCommand(UpdateCommandText, connection, True, True)
            adapter.DeleteCommand = CreateCommand(DeleteCommandText, connection, False, True)
            Return adapter
        End Function

        Private Shared Function CreateCommand(ByVal commandText As String, ByVal connection As Global.Mono.Data.Sqlite.SqliteConnection, ByVal withValues As Boolean, ByVal withKey As Boolean) As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(commandText, connection)
            If withValues Then
                ' Parameter names are the column names with spaces turned into underscores, e.g.
                ' Code Snippet Name becomes @Code_Snippet_Name, and each binds that column's
                ' current value.
                For Each column As String In New String() {"Language Category", "Code type Category", "Timedate", "Time", "Code Snippet Name", "Code Snippet", "Notes"}
                    command.Parameters.Add("@" & column.Replace(" ", "_"), Global.System.Data.DbType.String, 0, column)
                Next
            End If
            If withKey Then
                Dim key As Global.Mono.Data.Sqlite.SqliteParameter = command.Parameters.Add("@Original_Record_Number", Global.System.Data.DbType.Int64, 0, "Record Number")
                ' The key takes the row's Original version. An edited row is then found by the
                ' number it was loaded with, and a Deleted row, which has no Current version, can
                ' still supply it.
                key.SourceVersion = Global.System.Data.DataRowVersion.Original
            End If
            Return command
        End Function
    End Class
End Namespace
