Public Class FrmListView

    Private Sub Table1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Table1BindingNavigatorSaveItem.Click
        ' Commit the open cell edit to the dataset first, or UpdateAll skips it.
        Me.Validate()
        Me.Table1DataGridView.EndEdit() ' Mono's ContainerControl.Validate is not implemented and commits nothing.
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ListViewDataSet)

    End Sub

    Private Sub FrmListView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoNavigator.Mend(Me.Table1BindingNavigator)
        ' ClearBeforeFill is set, so this replaces any existing rows.
        Me.Table1DataGridView.AllowUserToAddRows = False ' Mono's grid makes blank entries of its own through its new-entry row: the navigator's Add new adds.
        Me.Table1TableAdapter.Fill(Me.ListViewDataSet.Table1)

    End Sub

    ' Mono's grid adds a blank row for the ItemAdded that committing a new entry raises, though the list has not grown.
    Private Sub Table1BindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Table1BindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Me.Table1DataGridView.Rows.Count > Me.Table1BindingSource.Count Then Me.Table1DataGridView.Rows.RemoveAt(Me.Table1BindingSource.Count)
    End Sub

    ' Mono's grid parses an emptied Date cell through DateTimeConverter to 0001-01-01, where .NET stores no date.
    Private Sub Table1DataGridView_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Table1DataGridView.CellValueChanged
        Dim cell As DataGridViewCell = Me.Table1DataGridView(e.ColumnIndex, e.RowIndex)
        If String.Empty.Equals(cell.EditedFormattedValue) AndAlso Date.MinValue.Equals(cell.Value) Then cell.Value = DBNull.Value
    End Sub

    ' Runs before the navigator deletes: Mono's grid, left in edit in the deleted entry, keeps a current cell that no longer exists.
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Me.Table1DataGridView.EndEdit()
    End Sub
End Class
