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

    End Sub

    Private Sub Language_CategoryComboBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language_CategoryComboBox.Click
        TimeLabel1.Text = Date.Now
    End Sub

    Private Sub Language_CategoryComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Language_CategoryComboBox.SelectedIndexChanged

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click

    End Sub
End Class
