Public Class FrmDayList

    Private Sub Table1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DayReportDataSet2)

    End Sub

    Private Sub Table1BindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Table1BindingNavigatorSaveItem.Click
        ' Validate pushes the focused box's unsaved text into the row first, or UpdateAll misses
        ' the last edit.
        Me.Validate()
        Me.ValidateChildren() ' Mono's ContainerControl.Validate is not implemented and pushes nothing.
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DayReportDataSet2)

    End Sub

    Private Sub FrmDayList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoNavigator.Mend(Me.Table1BindingNavigator)
        ' Mono's Binding parses an empty Date box through DateTimeConverter to 0001-01-01, where .NET stores no date.
        AddHandler Me.DateTextBox.DataBindings("Text").Parse, Sub(box As Object, parse As ConvertEventArgs) If String.Empty.Equals(parse.Value) Then parse.Value = DBNull.Value
        ' ClearBeforeFill is set, so this replaces any loaded rows.
        Me.Table1TableAdapter.Fill(Me.DayReportDataSet2.Table1)

    End Sub
End Class
