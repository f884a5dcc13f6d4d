''' <summary>
''' A job that both programs' Form1 run alike: two snippets added and time-stamped before one Save,
''' then an edit to each with a move between them before the next Save. The database holds it all.
''' </summary>
Friend Module MoveBeforeSave

    Public Sub Check(ByVal form As Global.BradaTix.Form1, ByVal database As TestDatabase)
        Dim stamps As New List(Of String)
        For Each name As String In New String() {"First", "Second"}
            form.BindingNavigatorAddNewItem.PerformClick()
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                .Invoke(form.Language_CategoryComboBox, New Object() {EventArgs.Empty})
            stamps.Add(form.TimeLabel1.Text)
            form.NotesRichTextBox.Text = name
        Next
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        form.BindingNavigatorMoveFirstItem.PerformClick()
        form.NotesRichTextBox.Text &= " edited"
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.NotesRichTextBox.Text &= " edited"
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        Dim rows As DataRowCollection = database.Rows().Rows
        Assert.Equal(New Object() {stamps(0), "First edited", stamps(1), "Second edited"}, _
            New Object() {rows(0)("Time"), rows(0)("Notes"), rows(1)("Time"), rows(1)("Notes")})
    End Sub
End Module
