Public Class Form1

    Private Sub MainCodeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainCodeBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run first so an edit still held in a bound control reaches the
        ' row; otherwise Update does not save it.
        Me.Validate()
        Me.MainCodeBindingSource.EndEdit()

        Me.MainCodeTableAdapter.Update(Me.BradaTixDataSet.MainCode)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so this replaces any rows already in the table.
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
            Me.MainCodeBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub Language_CategoryComboBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language_CategoryComboBox.Click
        TimeLabel1.Text = Date.Now
    End Sub

    Private Sub Language_CategoryComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Language_CategoryComboBox.SelectedIndexChanged

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click

    End Sub
End Class
