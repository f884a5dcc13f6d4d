''' <summary>
''' Data-entry form for the MainCode table of BradaTixDataSet. On load the table adapter fills the
''' table, and every binding on the binding source's currency manager is set to write back as values
''' change. The navigator's save button commits the current edit and sends the table's changes back
''' through the same adapter. Other handlers stamp the current time into a label, open two modal
''' dialogs, or close the form.
''' </summary>
Public Class Form1

    Private Sub MainCodeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainCodeBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run before Update so the current row's pending edit is
        ' committed into the table; otherwise Update would not see it.
        Me.Validate()
        Me.MainCodeBindingSource.EndEdit()
        ' Update sends added, changed and deleted rows of MainCode back to the database through
        ' the adapter's commands.
        Me.MainCodeTableAdapter.Update(Me.BradaTixDataSet.MainCode)

    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainCodeTableAdapter.Fill(Me.BradaTixDataSet.MainCode)
        ' Mono writes no bound control into the row on a move, Validate or EndEdit, so each control,
        ' the Time label included, writes its value as it changes.
        For Each binding As Binding In Me.MainCodeBindingSource.CurrencyManager.Bindings
            binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        Next

    End Sub

    Private Sub MainCodeBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles MainCodeBindingSource.ListChanged
        ' Mono's BindingSource.AddNew leaves the position where it was: move to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' NewIndex is the added row's index, so after AddNew on a five-row list the position
            ' becomes 5, the new blank row.
            Me.MainCodeBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub Language_CategoryComboBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Language_CategoryComboBox.Click
        ' CStr formats the time with the current culture.
        TimeLabel1.Text = CStr(DateTime.Now)
    End Sub

    Private Sub Language_CategoryComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Language_CategoryComboBox.SelectedIndexChanged

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Cursor = Cursors.WaitCursor

        ' ShowDialog blocks until frmM1 closes, so the wait cursor stays until the dialog is
        ' dismissed.
        My.Forms.frmM1.ShowDialog()
        Button1.Cursor = Cursors.Hand

    End Sub

    Private Sub ExitToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripButton.Click
        ' Closing does not run the save handler, so unsaved edits are not written to the database
        ' here.
        Me.Close()
    End Sub

    Private Sub Code_SnippetRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Code_SnippetRichTextBox.TextChanged

    End Sub

    Private Sub InfoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripButton.Click
        My.Forms.AboutBox1.ShowDialog()
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    Private Sub MainCodeBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainCodeBindingNavigator.RefreshItems

    End Sub
End Class
