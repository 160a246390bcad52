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
        Me.Table1DataGridView.AllowUserToAddRows = False ' Mono's grid, filled with its new-entry row on, adds a blank entry.
        Me.Table1TableAdapter.Fill(Me.ListViewDataSet.Table1)
        Me.Table1DataGridView.AllowUserToAddRows = True

    End Sub

    ' Runs before the navigator adds an entry: Mono would commit the entry being typed with a blank row.
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.Table1DataGridView.EndEdit()
    End Sub

    ' Once Mono's grid has taken one entry through its new-entry row, typing there makes no entry.
    Private Sub Table1DataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles Table1DataGridView.CellBeginEdit
        If e.RowIndex >= Me.Table1BindingSource.Count Then Me.Table1BindingSource.AddNew()
    End Sub

    ' Mono's grid cancels its new entry when a cell edit there ends, unless the entry is committed; and on the
    ' second ItemAdded that committing raises it adds a blank row, wanted only after its own new-entry row.
    Private Sub Table1DataGridView_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Table1DataGridView.CellEndEdit
        Me.Table1BindingSource.RaiseListChangedEvents = (e.RowIndex = Me.Table1DataGridView.NewRowIndex)
        Me.Table1BindingSource.EndEdit()
        Me.Table1BindingSource.RaiseListChangedEvents = True
    End Sub
End Class
