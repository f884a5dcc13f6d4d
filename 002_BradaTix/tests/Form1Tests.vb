''' <summary>
''' The jobs of the snippet window, run as a user runs them: the window is shown, its bound
''' controls are set and its navigator buttons clicked, then the database file is read.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' This is a field initializer, so the test's database folder is in place before any window is
    ''' created.
    ''' </summary>
    Private ReadOnly database As New TestDatabase
    Private form As Global.BradaTix.Form1

    ''' <summary>Opens the window as the program starts it, closing any opened before.</summary>
    Private Function Start() As Global.BradaTix.Form1
        If Me.form IsNot Nothing Then
            ' The earlier window is disposed, so a restart reads the database file again rather
            ' than showing data still held in memory, and no two windows stay open.
            Me.form.Dispose()
        End If
        Me.form = New Global.BradaTix.Form1
        Me.form.Show()
        Return Me.form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Me.form IsNot Nothing Then
            Me.form.Dispose()
        End If
        Me.database.Dispose()
    End Sub

    <Fact()> _
    Public Sub Start_ListsEverySavedSnippetAndShowsTheFirst()
        ' The window is started once before seeding and once after, so the second Start must also
        ' show rows written since the first.
        Assert.Equal("of 0", Me.Start().BindingNavigatorCountItem.Text)

        Me.database.Seed("Alpha", "Beta", "Gamma")
        Dim form As Global.BradaTix.Form1 = Me.Start()

        ' The list's items are DataRowView objects from the bound table, so the names are read
        ' through each row.
        Assert.Equal(New Object() {"Alpha", "Beta", "Gamma"}, form.ListBox1.Items.Cast(Of DataRowView)().Select(Function(row) row("Code Snippet Name")).ToArray())
        Assert.Equal("1", form.BindingNavigatorPositionItem.Text)
        Assert.Equal("of 3", form.BindingNavigatorCountItem.Text)
        Assert.Equal("Alpha", form.Code_Snippet_NameTextBox.Text)
        Assert.Equal("Source of Alpha", form.Code_SnippetRichTextBox.Text)
        Assert.Equal("Notes on Alpha", form.NotesRichTextBox.Text)
    End Sub

    <Fact()> _
    Public Sub Add_SavesTheNewSnippetAndARestartShowsIt()
        Me.database.Seed("Alpha")
        Dim form As Global.BradaTix.Form1 = Me.Start()

        form.BindingNavigatorAddNewItem.PerformClick()
        form.Language_CategoryComboBox.SelectedItem = "Java"
        form.Code_type_CategoryComboBox.SelectedItem = "Graphics"
        form.Code_Snippet_NameTextBox.Text = "Draw a line"
        form.Code_SnippetRichTextBox.Text = "g.drawLine(0, 0, 9, 9);"
        form.NotesRichTextBox.Text = "Java 2D"
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        Dim saved As DataRow = Me.database.Rows().Rows(1)
        Assert.Equal(New Object() {"Java", "Graphics", "Draw a line", "g.drawLine(0, 0, 9, 9);", "Java 2D"}, _
            New Object() {saved("Language Category"), saved("Code type Category"), saved("Code Snippet Name"), saved("Code Snippet"), saved("Notes")})
        ' The restart reloads from the file, so the new snippet shows here only if it was saved.
        form = Me.Start()
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("of 2", form.BindingNavigatorCountItem.Text)
        Assert.Equal("Draw a line", form.Code_Snippet_NameTextBox.Text)
    End Sub

    <Fact()> _
    Public Sub TimeStamp_ClickOnLanguageCategoryIsSavedAsTheTime()
        Dim form As Global.BradaTix.Form1 = Me.Start()
        form.BindingNavigatorAddNewItem.PerformClick()
        ' This is taken one second early, allowing for stamp text that keeps no fraction of a
        ' second.
        Dim before As Date = Date.Now.AddSeconds(-1)

        ' OnClick is Protected, so reflection is used to raise the combo's Click event as a mouse
        ' click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(form.Language_CategoryComboBox, New Object() {EventArgs.Empty})
        Dim stamp As String = form.TimeLabel1.Text
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        Assert.InRange(CDate(stamp), before, Date.Now)
        Assert.Equal(stamp, Me.database.Rows().Rows(0)("Time"))
        ' Start disposes this window and opens a new one, so the stamp must come back from the
        ' database.
        Assert.Equal(stamp, Me.Start().TimeLabel1.Text)
    End Sub

    <Fact()> _
    Public Sub MoveBeforeSave_KeepsEachSnippetsTimeStampAndNotes()
        MoveBeforeSave.Check(Me.Start(), Me.database)
    End Sub

    <Fact()> _
    Public Sub Browse_ListAndNavigatorShowTheChosenSnippet()
        Me.database.Seed("Alpha", "Beta", "Gamma")
        Dim form As Global.BradaTix.Form1 = Me.Start()
        Dim shows As Action(Of String, String) = Sub(name, position)
                                                     Assert.Equal(name, form.Code_Snippet_NameTextBox.Text)
                                                     Assert.Equal("Source of " & name, form.Code_SnippetRichTextBox.Text)
                                                     Assert.Equal(position, form.BindingNavigatorPositionItem.Text)
                                                 End Sub

        ' The list picks Gamma first; each navigator button then moves from the position the list
        ' set.
        form.ListBox1.SelectedIndex = 2
        shows("Gamma", "3")
        form.BindingNavigatorMoveFirstItem.PerformClick()
        shows("Alpha", "1")
        form.BindingNavigatorMoveNextItem.PerformClick()
        shows("Beta", "2")
        form.BindingNavigatorMoveLastItem.PerformClick()
        shows("Gamma", "3")
        form.BindingNavigatorMovePreviousItem.PerformClick()
        shows("Beta", "2")
    End Sub

    <Fact()> _
    Public Sub Edit_SavesTheChangeToThatSnippetOnly()
        Me.database.Seed("Alpha", "Beta")
        Dim form As Global.BradaTix.Form1 = Me.Start()

        ' Only Beta becomes Modified, so Update sends a single UPDATE and Alpha must come back
        ' unchanged.
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.Code_Snippet_NameTextBox.Text = "Beta 2"
        form.Code_SnippetRichTextBox.Text = "changed"
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        Dim rows As DataRowCollection = Me.database.Rows().Rows
        Assert.Equal(New Object() {"Alpha", "Source of Alpha", "Beta 2", "changed"}, _
            New Object() {rows(0)("Code Snippet Name"), rows(0)("Code Snippet"), rows(1)("Code Snippet Name"), rows(1)("Code Snippet")})
    End Sub

    <Fact()> _
    Public Sub Edit_OfASnippetAddedInTheSameSessionSavesAgain()
        Dim form As Global.BradaTix.Form1 = Me.Start()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.Code_Snippet_NameTextBox.Text = "First name"
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        ' The first Save must have copied back the Record Number; without it, this second UPDATE
        ' would match no row. Single fails if a second row was inserted instead.
        form.Code_Snippet_NameTextBox.Text = "Second name"
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        Assert.Equal("Second name", Me.database.Rows().Rows.Cast(Of DataRow)().Single()("Code Snippet Name"))
    End Sub

    <Fact()> _
    Public Sub Delete_RemovesTheSnippetFromTheDatabase()
        Me.database.Seed("Alpha", "Beta")
        Dim form As Global.BradaTix.Form1 = Me.Start()

        ' Delete removes the current row, Alpha, from the table in memory; the Save then sends the
        ' DELETE to the file.
        form.BindingNavigatorDeleteItem.PerformClick()
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        ' Single fails if Alpha is still in the file.
        Assert.Equal("Beta", Me.database.Rows().Rows.Cast(Of DataRow)().Single()("Code Snippet Name"))
    End Sub
End Class
