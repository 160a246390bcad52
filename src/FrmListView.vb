Public Class FrmListView

    Private Sub Table1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Table1BindingNavigatorSaveItem.Click
        ' Commit the open cell edit to the dataset first, or UpdateAll skips it.
        Me.Validate()
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ListViewDataSet)

    End Sub

    Private Sub FrmListView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so this replaces any existing rows.
        Me.Table1TableAdapter.Fill(Me.ListViewDataSet.Table1)

    End Sub
End Class
