Public Class Form1
    Private Sub StuBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StuBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Pending grid edits are committed to the data set first, or UpdateAll would skip the row
        ' still being edited.
        Me.StuBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DBPresentationDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the stu table when the form opens, so the bound controls have rows to show.
        Me.StuTableAdapter.Fill(Me.DBPresentationDataSet.stu)

    End Sub
End Class
