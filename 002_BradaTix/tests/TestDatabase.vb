''' <summary>
''' Gives a test a database file of its own: the adapter's |DataDirectory| points at a new
''' folder, so the user's BradaTix.db is never touched.
''' </summary>
Friend NotInheritable Class TestDatabase
    Implements IDisposable

    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(Me.folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Me.folder)
    End Sub

    ''' <summary>Saves one snippet for each name, in that order, through the program's adapter.</summary>
    Public Sub Seed(ByVal ParamArray names() As String)
        Dim table As New Global.BradaTix.BradaTixDataSet.MainCodeDataTable
        For Each name As String In names
            table.AddMainCodeRow("Visual Basic .NET", "String Code", Nothing, "1/1/2026", name, "Source of " & name, "Notes on " & name)
        Next
        Call New Global.BradaTix.BradaTixDataSetTableAdapters.MainCodeTableAdapter().Update(table)
    End Sub

    ''' <summary>The MainCode table as the database file holds it, in Record Number order.</summary>
    Public Function Rows() As DataTable
        Dim table As New DataTable
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Me.folder, "BradaTix.db"))
            Call New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM MainCode ORDER BY ""Record Number""", connection).Fill(table)
        End Using
        Return table
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(Me.folder, True)
    End Sub
End Class
